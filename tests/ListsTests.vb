''' <summary>
''' Drives the lists tab of the form through its two combo boxes and checks which picture boxes end
''' up holding an image. The helper filled gathers the names of image-bearing picture boxes on
''' TabPage7, and each test starts a fresh form from FormTests.startForm, switches to tab index 6
''' and selects items before asserting on filled, box, egg or cleanBoxes.
''' </summary>
Public Class ListsTests

    Private Shared Function filled(ByVal form As Form1) As String()
        ' Only direct children of TabPage7 are searched, and names come back in control-collection
        ' order, which the ordered sequence comparisons below rely on.
        Return form.TabPage7.Controls.OfType(Of PictureBox).Where(Function(p) p.Image IsNot Nothing).Select(Function(p) p.Name).ToArray()
    End Function

    <Fact>
    Public Sub listsPageShowsTheChosenBoxThenTheChosenEgg()
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 6
        form.ComboBox4.SelectedItem = "box2"
        Assert.Equal(51, filled(form).Length)
        form.ComboBox4.SelectedItem = "box1"
        ' Selecting box1 after box2 must replace the earlier 51 images with exactly PictureBox10
        ' through PictureBox29, twenty names.
        Assert.Equal(Enumerable.Range(10, 20).Select(Function(i) "PictureBox" & i), filled(form))
        Assert.Equal(0, box)
        form.ComboBox3.SelectedItem = "Vulpix"
        ' Picking an entry in ComboBox3 narrows the page to the single first slot.
        Assert.Equal({"PictureBox10"}, filled(form))
        Assert.Equal(19, egg)
    End Sub

    <Fact>
    Public Sub cleanBoxesEmptiesEveryPictureBox()
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 6
        form.ComboBox4.SelectedItem = "box2"
        ' cleanBoxes is called directly, not through a control.
        cleanBoxes()
        Assert.Empty(filled(form))
    End Sub

End Class
