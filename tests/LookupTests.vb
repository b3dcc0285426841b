''' <summary>
''' Exercises the Pokémon and map lookup pages by typing a name into a text box, clicking that
''' page's button and reading the result label. searchPokemon and searchCity each open a fresh form
''' through FormTests.startForm and select the tab (3 or 5) before entering text. The Pokémon tests
''' split the multi-line result on CRLF and check each field line, including fields shown empty and
''' whether the portrait image is set. getPokemonByName is also called directly to pin down how
''' names are matched.
''' </summary>
Public Class LookupTests

    Private Shared Function searchPokemon(ByVal name As String) As Form1
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 3
        form.TextBox3.Text = name
        form.Button2.PerformClick()
        Return form
    End Function

    Private Shared Function searchCity(ByVal name As String) As String
        Dim form = FormTests.startForm()
        form.TabControl1.SelectedIndex = 5
        form.TextBox4.Text = name
        form.Button3.PerformClick()
        Return form.Label7.Text
    End Function

    <Fact>
    Public Sub pokemonPageShowsTheEntryAndItsPortrait()
        Dim form = searchPokemon("bulbasaur")
        Dim lines = form.Label5.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Name: Bulbasaur", lines(0))
        Assert.Equal("Type: Grass", lines(1))
        Assert.Equal("Evolutions: Ivysaur-40", lines(3))
        Assert.StartsWith("Moves: Quick Attack-10, ", lines(4))
        ' Nine comma-separated pieces means nine moves listed, the first being Quick Attack-10.
        Assert.Equal(9, lines(4).Split(","c).Length)
        Assert.Equal("Abilities: Cut, Harvest", lines(5))
        Assert.Equal("Positions: 400-650, 575-650, 475-750, 675-863, 1600-940", lines(6))
        Assert.NotNull(form.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub pokemonPageShowsFieldsLeftNothingOrEmptyAsEmpty()
        Dim venusaur = searchPokemon("Venusaur").Label5.Text
        ' Venusaur's entry has evolutions and abilities with nothing after the label, while
        ' Raticate shows every field empty and no portrait.
        Assert.Contains("Evolutions: " & vbCrLf, venusaur)
        Assert.Contains("Abilities: " & vbCrLf, venusaur)
        Dim form = searchPokemon("Raticate")
        Assert.Equal("Name: Raticate" & vbCrLf & "Type: " & vbCrLf & "Description: " & vbCrLf & "Evolutions: " & vbCrLf &
                     "Moves: " & vbCrLf & "Abilities: " & vbCrLf & "Positions: ", form.Label5.Text)
        Assert.Null(form.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub pokemonPageFindsWholeNamesOnly()
        ' A partial name and an empty name both fall through to the not-found text rather than
        ' matching the first entry.
        Assert.Equal("No Pokémon found.", searchPokemon("pika").Label5.Text)
        Assert.Equal("No Pokémon found.", searchPokemon("").Label5.Text)
        ' Matching ignores case but not trailing spaces, and a Nothing name yields Nothing instead
        ' of throwing.
        Assert.Equal("Pikachu", getPokemonByName("PIKACHU").name)
        Assert.Null(getPokemonByName("pikachu "))
        Assert.Null(getPokemonByName(Nothing))
    End Sub

    <Fact>
    Public Sub mapPageShowsTheCityPosition()
        Assert.Equal("Pewter: 800, 700", searchCity("pewter"))
        Assert.Equal("No city found.", searchCity("Indigo"))
        ' City lookup also needs the whole name, while its case is ignored as with Pewter above.
        Assert.Equal("No city found.", searchCity("Pew"))
    End Sub

End Class
