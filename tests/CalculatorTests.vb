''' <summary>
''' Clicks the Levels, Days and Money pages of a freshly started Form1 and checks the label text,
''' then calls the shared calculators directly. Each page test gets its form from
''' FormTests.startForm, so Form1_Load has run, then selects the page's tab and fills the boxes
''' before PerformClick, because the handlers read the controls at click time. The direct checks pin
''' the ends of both experience curves, Equate's truncation toward zero and how getFormula handles
''' unit pairs.
''' </summary>
Public Class CalculatorTests

    Private Shared Function levelsPage(ByVal pokemon As Boolean) As Form1
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 0
        ' CheckBox1 is set before any click because Button4, Button5 and Button6 each read it when
        ' clicked.
        form.CheckBox1.Checked = pokemon
        Return form
    End Function

    <Fact>
    Public Sub levelsPageGivesExperienceLevelAndTheWayBetween()
        Dim form = levelsPage(False)
        form.TextBox5.Text = "10"
        form.Button4.PerformClick()
        Assert.Equal("9300", form.Label9.Text)
        form.TextBox6.Text = "9300"
        form.Button5.PerformClick()
        ' 9300 is exactly level 10's experience, so the inverse lands on 10, while one point less
        ' gives 9.
        Assert.Equal("10", form.Label11.Text)
        form.TextBox7.Text = "1"
        form.TextBox8.Text = "10"
        ' The way equals experience(to) minus experience(from): 9300 − 0 = 9300, since level 1
        ' needs 0.
        form.Button6.PerformClick()
        Assert.Equal("Experience: 9300" & vbCrLf & "Price: 49610" & vbCrLf & "Days: 0" & vbCrLf &
                     "Hours: 10" & vbCrLf & "Minutes: 620", form.Label14.Text)
    End Sub

    <Fact>
    Public Sub levelsPageUsesThePokemonCurveWhenChecked()
        Dim form = levelsPage(True)
        form.TextBox5.Text = "10"
        form.Button4.PerformClick()
        Assert.Equal("4650", form.Label9.Text)
        form.TextBox6.Text = "4649"
        form.Button5.PerformClick()
        Assert.Equal("9", form.Label11.Text)
        form.TextBox7.Text = "2"
        form.TextBox8.Text = "3"
        form.Button6.PerformClick()
        ' On the Pokémon curve level 2 needs 50, so a gap of 50 means level 3 needs 100.
        Assert.StartsWith("Experience: 50" & vbCrLf, form.Label14.Text)
    End Sub

    <Fact>
    Public Sub daysPageGivesExperienceAndCents()
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 1
        form.TextBox9.Text = "2"
        form.Button7.PerformClick()
        Assert.Equal("Experience: 43200" & vbCrLf & "Cents: 230410", form.Label16.Text)
    End Sub

    <Fact>
    Public Sub moneyPageConvertsBetweenUnits()
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 2
        form.TextBox10.Text = "250"
        form.ComboBox1.Text = "Cents"
        form.ComboBox2.Text = "Dollar"
        form.Button8.PerformClick()
        Assert.Equal("2.5 Dollar", form.Label20.Text)
    End Sub

    <Fact>
    Public Sub curvesStartAtLevelOneAndTheirInversesStopBelowTheNextLevel()
        Assert.Equal("0", getExperienceForLevel("1"))
        Assert.Equal("50", getPokemonExperienceForLevel("2"))
        Assert.Equal("200", getExperienceForLevel("3"))
        Assert.Equal("9", getLevelByExperience(9299))
        Assert.Equal("0", getPokemonLevelByExperience(-1))
        ' Experience past the curve's end reports 999, and negative experience reports 0.
        Assert.Equal("999", getLevelByExperience(Double.MaxValue))
    End Sub

    <Fact>
    Public Sub equateTruncatesAndTheTemplatesTakeOnlyIntegers()
        Assert.Equal("3", Equate("7 / 2"))
        Assert.Equal("-3", Equate("-7 / 2"))
        Assert.Equal("1610", Equate(String.Format(price_fromto, 300L)))
        Assert.Throws(Of FormatException)(Function() String.Format(price_fromto, 300.0))
    End Sub

    <Fact>
    Public Sub getFormulaKeepsAPairToItselfAndConvertsUpAndDown()
        Assert.Equal("7", getFormula("7", "Dollar", "Dollar"))
        Assert.Equal("300000", getFormula("3", "K (10x Ten Thousand Dollar)", "Dollar"))
        Assert.Equal("0.03", getFormula("3", "Dollar", "Hundred Dollar"))
        ' A unit the converter doesn't know gives 0, not an error.
        Assert.Equal("0", getFormula("3", "Dollar", "Euro"))
    End Sub

End Class
