' Shared state and helper functions for a calculator form. It holds the window size values, the
' selected egg and box indexes, arithmetic formula templates and name lists. It also provides
' helpers for currency unit conversion, evaluating arithmetic strings, level and experience
' curves, string lookups and clearing picture boxes. Equate evaluates text through
' DataTable.Compute, so formula strings filled with String.Format can be passed to it. Each
' level-by-experience function calls its matching experience-for-level function once per level, so
' every pair must share the same curve. cleanBoxes reaches directly into Form1's seventh tab, so
' it depends on that form's control names.
Imports System.Data
Module variables

    Public appName = "PA Calculator"
    ' Window Resize
    Public lastX As Integer = 1100
    Public lastY As Integer = 900
    ''' <summary>
    ''' Module fields initialize in declaration order, so x and y start as copies of lastX and lastY
    ''' (1100 and 900) only because those are declared above them.
    ''' </summary>
    Public x As Integer = lastX
    Public y As Integer = lastY
    Public change As Integer = 25

    ' All lists
    Public egg As Integer = 0 ' Currently Slectet Eggset
    Public box As Integer = 0 ' Currently Slectet Boxset

    Public updateInterval As Integer

    ''' <summary>
    ''' The {0:D} specifier accepts only integer arguments; formatting a fractional number with it
    ''' throws a FormatException. For example, time_fromto_hour_ with 3000 gives "(3000 / 15) / 60",
    ''' which Equate turns into "3".
    ''' </summary>
    Public price_fromto_ As String = "({0:D} * (16 / 3)) + 10"
    Public time_fromto_day_ As String = "({0:D} / 15) / 1440"
    Public time_fromto_hour_ As String = "({0:D} / 15) / 60"
    Public time_fromto_min_ As String = "({0:D} / 15) / 1"

    Public exp_byday_ As String = "21600 * {0:D}"
    Public cents_byday_ As String = "115200 * ({0:D}) + 10"

    ''' <summary>
    ''' These copies start with the same text as the underscore-suffixed templates, which keep the
    ''' initial formulas.
    ''' </summary>
    Public price_fromto As String = price_fromto_
    Public time_fromto_day As String = time_fromto_day_
    Public time_fromto_hour As String = time_fromto_hour_
    Public time_fromto_min As String = time_fromto_min_

    Public exp_byday As String = exp_byday_
    Public cents_byday As String = cents_byday_

    Public eggs() As String =
       {"Bulbasaur", "Caterpie", "Charmander", "Clefairy", "Eevee", "Ekans", "Exeggcute", "Goldeen", "Horsea",
       "Kabuto", "Krabby", "Magikarp", "Oddish", "Pidgey", "Poliwag", "Psyduck", "Shellder", "Spearow", "Squirtle",
       "Vulpix", "Weedle"}
    ''' <summary>
    ''' The entries are the names of the four arrays declared below.
    ''' </summary>
    Public boxes() As String = {"box1", "box2", "box3", "box4"}

    Public box1() As String = {"caterpie", "weedle", "pidgey", "rattatta", "metapod", "kakuna", "spearow", "diglett",
                               "zubat", "paras", "oddish", "poliwag", "bellsprout", "magnemite", "shellder", "krabby",
                                "exeggcute", "horsea", "goldeen", "magikarp"}
       Public box2() As String = {"bulbasaur", "charmander", "squirtle", "pidgeotto", "raticate", "pikachu",
                               "butterfree", "beedrill", "ekans", "arbok", "gloom", "nidoranma", "nidorina",
                               "nidoranfe", "nidorino", "golbat", "jigglypuff", "clefairy", "venonat", "sandshrew",
                               "vulpix", "meowth", "persian", "psyduck", "mankey", "growlithe", "poliwhirl", "abra",
                               "machop", "weepinbell", "tentacool", "geodude", "ponyta", "doduo", "slowpoke", "seel",
                               "muk", "grimer", "gastly", "drowzee", "voltorb", "cubone", "koffing", "weezing",
                               "rhyhorn", "seaking", "staryu", "eevee", "omanyte", "kabuto", "dratini"}
       Public box3() As String = {"ivysaur", "charmeleon", "wartortle", "raichu", "fearow", "vileplume",
                               "venomoth", "parasect", "clefable", "wigglytuff", "sandslash", "dugtrio", "golduck",
                               "primeape", "kadabra", "machoke", "victreebel", "graveler", "rapidash", "slowbro",
                               "magneton", "farfetch", "dodrio", "cloyster", "haunter", "hypno", "kingler",
                               "electrode", "exeggutor", "marowak", "hitmonlee", "hitmonchan", "lickitung", "chansey",
                               "tangela", "kangaskhan", "seadra", "starmie", "mrmime", "pinsir", "tauros", "ditto",
                               "vaporeon", "jolteon", "flareon", "porygon", "onix"}
       Public box4() As String = {"venusaur", "charizard", "blastoise", "pidgeot", "nidoking", "nidoqueen",
                               "ninetales", "arcanine", "poliwrath", "alakazam", "machamp", "tentacruel", "golem",
                               "dewgong", "gengar", "rhydon", "scyther", "jynx", "electabuzz", "magmar", "gyarados",
                               "lapras", "omastar", "kabutops", "aerodactyl", "snorlax", "dragonair", "dragonite"}

    Public picture As Integer = 13

    ' Updates
    Function callUpdate(byVal oldVersion As String, byVal newVersion As String)
        ' Each call appends the versions to whatever text the labels already hold, so a second
        ' call on the same form repeats them. The function always returns True.
        newupdate.Show()
        newupdate.Label2.Text = newupdate.Label2.Text + " " + oldVersion
        newupdate.Label3.Text = newupdate.Label3.Text + " " + newVersion
        Return True
    End Function
    ' End Updates

    Function getFormula(byVal value As String, _from As String, _to As String)
        ' The result is String, so the initial 0 becomes "0". That is what any unit pair not
        ' listed below returns, including a misspelled name. The value parameter is converted
        ' implicitly for arithmetic, so non-numeric text fails at runtime. For example, "Cents" to
        ' "Dollar" with "250" yields "2.5".
        Dim returnValue As String = 0
        ' In VB, And binds tighter than Or, so each From/To pair is tested as a unit, and
        ' identical units return the input text unchanged. The scale is 100 cents to a Dollar, 100
        ' Dollars to a Hundred, 100 Hundreds to a Ten Thousand, and 10 Ten Thousands to a K.
        If _from = "Cents" And _to = "Cents" Or _from = "Dollar" And _to = "Dollar" Or
           _from = "Hundred Dollar" And _to = "Hundred Dollar" Or
           _from = "Ten Thousand Dollar" And _to = "Ten Thousand Dollar" Or
           _from = "K (10x Ten Thousand Dollar)" And _to = "K (10x Ten Thousand Dollar)" Then
            returnValue = value
        ElseIf _from = "Cents" And _to = "Dollar" Then
            returnValue = value / 100
        ElseIf _from = "Cents" And _to = "Hundred Dollar" Then
            returnValue = value / 10000
        ElseIf _from = "Cents" And _to = "Ten Thousand Dollar" Then
            returnValue = value / 1000000
        ElseIf _from = "Cents" And _to = "K (10x Ten Thousand Dollar)" Then
            returnValue = value / 10000000

        ElseIf _from = "Dollar" And _to = "Cents" Then
            returnValue = value * 100
        ElseIf _from = "Dollar" And _to = "Hundred Dollar" Then
            returnValue = value / 100
        ElseIf _from = "Dollar" And _to = "Ten Thousand Dollar" Then
            returnValue = value / 10000
        ElseIf _from = "Dollar" And _to = "K (10x Ten Thousand Dollar)" Then
            returnValue = value / 100000

        ElseIf _from = "Hundred Dollar" And _to = "Cents" Then
            returnValue = value * 10000
        ElseIf _from = "Hundred Dollar" And _to = "Dollar" Then
            returnValue = value * 100
        ElseIf _from = "Hundred Dollar" And _to = "Ten Thousand Dollar" Then
            returnValue = value / 100
        ElseIf _from = "Hundred Dollar" And _to = "K (10x Ten Thousand Dollar)" Then
            returnValue = value / 1000

        ElseIf _from = "Ten Thousand Dollar" And _to = "Cents" Then
            returnValue = value * 1000000
        ElseIf _from = "Ten Thousand Dollar" And _to = "Dollar" Then
            returnValue = value * 10000
        ElseIf _from = "Ten Thousand Dollar" And _to = "Hundred Dollar" Then
            returnValue = value * 100
        ElseIf _from = "Ten Thousand Dollar" And _to = "K (10x Ten Thousand Dollar)" Then
            returnValue = value / 10

        ElseIf _from = "K (10x Ten Thousand Dollar)" And _to = "Cents" Then
            returnValue = value * 10000000
        ElseIf _from = "K (10x Ten Thousand Dollar)" And _to = "Dollar" Then
            returnValue = value * 100000
        ElseIf _from = "K (10x Ten Thousand Dollar)" And _to = "Hundred Dollar" Then
            returnValue = value * 1000
        ElseIf _from = "K (10x Ten Thousand Dollar)" And _to = "Ten Thousand Dollar" Then
            returnValue = value * 10
        End If
        Return returnValue
    End Function

    Function Equate(ByVal str As String)
        ' Compute evaluates the parenthesised expression with an empty filter. Fix truncates
        ' toward zero, so 3.33 becomes 3 and -2.7 becomes -2, before the result is converted to
        ' Int64 and returned as text. A malformed expression makes Compute throw.
        Dim expression As String = String.Format("({0})", str)
        Return Convert.ToInt64(Fix(New DataTable().Compute(expression, ""))).ToString()
    End Function

    Function getPokemonExperienceForLevel(ByVal lv As String)
        ' Experience for a level uses n = level - 1 in the formula (50n³ - 150n² + 400n) / 6.
        ' Level 1 needs 0, level 2 needs 300/6 = 50, and level 3 needs 600/6 = 100.
        lv = lv - 1
        Dim exp As String = ((50 * lv * lv * lv) - (150 * lv * lv) + (400 * lv)) / 6
        Return exp
    End Function

    Function getPokemonLevelByExperience(ByVal exp As Double)
        Dim lv As String = 0
        ' The curve rises at every level, so the loop can stop at the first level not reached and
        ' keep the previous one. For example, exp 75 gives level 2, because 50 ≤ 75 < 100. A
        ' negative exp returns 0, and the result never exceeds 999.
        For i As Integer = 1 To 999 Step 1
            If exp >= getPokemonExperienceForLevel(i) Then
                lv = i
            Else
                Exit For
            End If
        Next
        Return lv
    End Function

    Function getExperienceForLevel(ByVal lv As String)
        lv = lv - 1
        ' This is the same cubic divided by 3 instead of 6, so each threshold is doubled: level 2
        ' needs 100 and level 3 needs 200.
        Dim exp As String = ((50 * lv * lv * lv) - (150 * lv * lv) + (400 * lv)) / 3
        Return exp
    End Function

    Function getLevelByExperience(ByVal exp As Double)
        Dim lv As String = 0
        For i As Integer = 1 To 999 Step 1
            ' For example, exp 150 gives level 2, because 100 ≤ 150 < 200.
            If exp >= getExperienceForLevel(i) Then
                lv = i
            Else
                Exit For
            End If
        Next
        Return lv
    End Function

    Function isInArray2(ByVal s As String(), ByVal value As String, Optional ByVal separator As String = "")
        For Each ss As String In s
            ' With a separator, only the text before its first occurrence is compared, so
            ' "pikachu:25" with ":" matches "pikachu". Reassigning ss changes only the loop
            ' variable, not the array. The comparison is case-sensitive, unlike isInArray.
            If Not separator = "" Then
                Dim parts As String() = Split(ss, separator)
                ss = parts(0)
            End If
            If ss = value Then Return True
        Next
        Return False
    End Function

    Function isInArray(ByVal array As String(), ByVal value As String)
        ' A Nothing array returns False instead of failing. Matching ignores case by lowering both
        ' sides.
        If array Is Nothing Then Return False
        For Each strval As String In array
            If strval.ToLower = value.ToLower Then Return True
        Next
        Return False
    End Function

    Function cleanBoxes()
        ' The loop clears PictureBox10 through PictureBox213 on tab index 6. Each of those names
        ' must exist there as a PictureBox, or the cast or the Image access fails.
        For i As Integer = 10 To 213
            Dim pb = Form1.TabControl1.TabPages(6).Controls("PictureBox" & i)
            If Not DirectCast(pb, PictureBox).Image Is Nothing Then
                DirectCast(pb, PictureBox).Image = Nothing
            End If
        Next
        Return True
    End Function

End Module
