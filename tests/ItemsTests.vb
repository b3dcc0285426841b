''' <summary>
''' Drives the Items page through a fresh Form1, then checks getItemInfo directly. In these cases a
''' non-empty id decides alone: a matching id beats any name, and an unknown id gives Nothing even
''' with a valid name.
''' </summary>
Public Class ItemsTests

    Private Shared Function search(ByVal id As String, ByVal name As String) As Form1
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 4
        form.TextBox1.Text = id
        form.TextBox2.Text = name
        form.Button1.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub searchByIdShowsNameSpriteAndTraders()
        Dim form = search("8878", "")
        Assert.Equal("Big mushroom" & vbCrLf & "Buy from:" & vbCrLf & "Sell to: Gaby 6000", form.Label3.Text)
        Assert.NotNull(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub traderLinesUseEachTradersSlotAndCaseBlindNames()
        ' Juanito comes before Gaby because traderLine walks its fixed trader order.
        Assert.EndsWith("Sell to: Juanito 2500 Gaby 1535", search("", "bat wing").Label3.Text)
        Assert.Equal("Casino coin" & vbCrLf & "Buy from: Maria 500" & vbCrLf & "Sell to: Maria 500",
                     search("", "Casino coin").Label3.Text)
        Assert.EndsWith("Sell to: Gaby 5000", search("", "amethyst pendant").Label3.Text)
    End Sub

    <Fact>
    Public Sub searchWithNothingFoundSaysSoAndClearsTheSprite()
        ' This earlier hit leaves a sprite, so the failed search must clear it.
        search("8878", "")
        Dim form = search("", "no such item")
        Assert.Equal("No item found.", form.Label3.Text)
        Assert.Null(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub getItemInfoRules()
        Assert.Equal("Big mushroom", getItemInfo("8878", "bat wing").name)
        Assert.Equal("Squirtle Hull", getItemInfo("10251").name)
        Assert.Equal("Bat wing", getItemInfo("", "BAT WING").name)
        Assert.Null(getItemInfo("", ""))
        Assert.Null(getItemInfo("99999", "bat wing"))
        For Each entry In Items.items
            ' Each positive id must return that very entry, so no two such entries share an id.
            If entry.id > 0 Then Assert.Same(entry, getItemInfo(CStr(entry.id)))
        Next
    End Sub

End Class
