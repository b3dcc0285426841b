Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        Me.Size = New Size(lastX, lastY)

        ' The Lists page's grid, PictureBox10 to PictureBox213 in rows of 17, which cleanBoxes empties.
        For i As Integer = 10 To 213
            Dim pb As New PictureBox
            pb.Name = "PictureBox" & i
            pb.Location = New Point(10 + ((i - 10) Mod 17) * 60, 50 + ((i - 10) \ 17) * 60)
            pb.Size = New Size(50, 50)
            pb.SizeMode = PictureBoxSizeMode.CenterImage
            TabPage7.Controls.Add(pb)
        Next
        ComboBox3.Items.AddRange(eggs)
        ComboBox4.Items.AddRange(boxes)

        ' Asks the update server (My.Settings.updateUrl) for the newest version and tells of a
        ' newer one. When the server can't be reached, the program starts with no notice.
        Try
            Dim newest As New Version(New Net.WebClient().DownloadString(My.Settings.updateUrl).Trim())
            If newest > My.Application.Info.Version Then
                callUpdate(My.Application.Info.Version.ToString(), newest.ToString())
            End If
        Catch ex As Net.WebException
        End Try
    End Sub

    ''' <summary>
    ''' Items page: looks the item up by id or by name and shows its sprite and its traders.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim item = getItemInfo(TextBox1.Text, TextBox2.Text)
        If item Is Nothing Then
            Label3.Text = "No item found."
            PictureBox1.Image = Nothing
        Else
            Label3.Text = item.name & vbCrLf &
                "Buy from:" & traderLine(item.buyableNPC, item.buyablePrice) & vbCrLf &
                "Sell to:" & traderLine(item.sellableNPC, item.sellablePrice)
            PictureBox1.Image = item.sprite
        End If
    End Sub

    ''' <summary>
    ''' Each trader that the list names, with the price in that trader's fixed slot: Juanito 0,
    ''' Gaby 1, Flint 2 and Maria 3. A list of {""} names no trader and gives "".
    ''' </summary>
    Private Function traderLine(ByVal npcs As String(), ByVal prices As String())
        Dim traders() As String = {"Juanito", "Gaby", "Flint", "Maria"}
        Dim line As String = ""
        For i As Integer = 0 To traders.Length - 1
            If isInArray(npcs, traders(i)) Then line = line & " " & traders(i) & " " & prices(i)
        Next
        Return line
    End Function

    ''' <summary>
    ''' Pokémon page: shows the entry of that name. Most entries set only name and pos, so the
    ''' other fields show empty.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim p = getPokemonByName(TextBox3.Text)
        If p Is Nothing Then
            Label5.Text = "No Pokémon found."
            PictureBox2.Image = Nothing
        Else
            Label5.Text = "Name: " & p.name & vbCrLf &
                "Type: " & p.type & vbCrLf &
                "Description: " & p.description & vbCrLf &
                "Evolutions: " & joinList(p.evolutions) & vbCrLf &
                "Moves: " & joinList(p.moves) & vbCrLf &
                "Abilities: " & joinList(p.abilities) & vbCrLf &
                "Positions: " & joinList(p.pos)
            PictureBox2.Image = p.portrait
        End If
    End Sub

    ''' <summary>
    ''' Joins the entries that are not empty, so Nothing and {""} both give "".
    ''' </summary>
    Private Function joinList(ByVal list As String())
        If list Is Nothing Then Return ""
        Return String.Join(", ", list.Where(Function(s) s <> ""))
    End Function

    ''' <summary>
    ''' Map page: shows the city's map position.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim city = getCityByName(TextBox4.Text)
        If city Is Nothing Then
            Label7.Text = "No city found."
        Else
            Label7.Text = city.name & ": " & city.posX & ", " & city.posY
        End If
    End Sub

    ''' <summary>
    ''' Levels page: the experience for a level, on the Pokémon curve when CheckBox1 is checked.
    ''' </summary>
    Private Function experienceForLevel(ByVal lv As String)
        If CheckBox1.Checked Then Return getPokemonExperienceForLevel(lv)
        Return getExperienceForLevel(lv)
    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label9.Text = experienceForLevel(TextBox5.Text)
    End Sub

    ''' <summary>
    ''' Levels page: the level that an experience reaches.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If CheckBox1.Checked Then
            Label11.Text = getPokemonLevelByExperience(TextBox6.Text)
        Else
            Label11.Text = getLevelByExperience(TextBox6.Text)
        End If
    End Sub

    ''' <summary>
    ''' Levels page: the experience from one level to another, its price and its time. The
    ''' templates' {0:D} takes only an integer type, so the experience is a Long.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim exp As Long = experienceForLevel(TextBox8.Text) - experienceForLevel(TextBox7.Text)
        Label14.Text = "Experience: " & exp & vbCrLf &
            "Price: " & Equate(String.Format(price_fromto, exp)) & vbCrLf &
            "Days: " & Equate(String.Format(time_fromto_day, exp)) & vbCrLf &
            "Hours: " & Equate(String.Format(time_fromto_hour, exp)) & vbCrLf &
            "Minutes: " & Equate(String.Format(time_fromto_min, exp))
    End Sub

    ''' <summary>
    ''' Days page: the experience and the cents that a number of days brings.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim days As Integer = TextBox9.Text
        Label16.Text = "Experience: " & Equate(String.Format(exp_byday, days)) & vbCrLf &
            "Cents: " & Equate(String.Format(cents_byday, days))
    End Sub

    ''' <summary>
    ''' Money page: the value from one unit to another.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Label20.Text = getFormula(TextBox10.Text, ComboBox1.Text, ComboBox2.Text) & " " & ComboBox2.Text
    End Sub

    ''' <summary>
    ''' Lists page: shows the chosen egg's sprite in PictureBox10.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        egg = ComboBox3.SelectedIndex
        cleanBoxes()
        DirectCast(TabPage7.Controls("PictureBox10"), PictureBox).Image = My.Resources.getImage(eggs(egg).ToLower)
    End Sub

    ''' <summary>
    ''' Lists page: shows the sprites of the chosen box's list in PictureBox10, PictureBox11, … in
    ''' list order.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        box = ComboBox4.SelectedIndex
        cleanBoxes()
        Dim lists()() As String = {box1, box2, box3, box4}
        For i As Integer = 0 To lists(box).Length - 1
            DirectCast(TabPage7.Controls("PictureBox" & (10 + i)), PictureBox).Image = My.Resources.getImage(lists(box)(i))
        Next
    End Sub

End Class
