<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default instances, as My.Application does when it starts.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' A fresh Form1, shown so that its Load has run and its buttons can be clicked.
    ''' </summary>
    Friend Shared Function startForm() As Form1
        My.Forms.Form1 = Nothing
        My.Forms.Form1.Show()
        Return My.Forms.Form1
    End Function

    <Fact>
    Public Sub startShowsSevenPagesAndTheListsGrid()
        Dim form = startForm()
        Assert.Equal({"Levels", "Days", "Money", "Pokémon", "Items", "Map", "Lists"},
                     form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Dim lists = form.TabControl1.TabPages(6)
        For i As Integer = 10 To 213
            Assert.IsType(Of PictureBox)(lists.Controls("PictureBox" & i))
        Next
        Assert.Equal(204, lists.Controls.OfType(Of PictureBox).Count())
    End Sub

End Class
