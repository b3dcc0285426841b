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

End Class
