''' <summary>
''' Builds a fixed in-memory table of creature records once and lets callers look up a record by
''' name. PokemonList creates one PokemonData per entry, fills its fields from literal values, adds
''' them in a set order and returns the list. The module field pokemons holds that list, so every
''' reader shares the same record instances. getPokemonByName walks that shared list in insertion
''' order and returns the first record whose name matches regardless of case, or Nothing. Only
''' Bulbasaur and Ivysaur fill every field; Venusaur leaves abilities unset, and every later entry
''' sets just name and pos.
''' </summary>
Module Pokemon
    ''' <summary>
    ''' A plain record of public fields with no constructor logic, so a new instance has every field
    ''' Nothing until assigned. Most entries assign only name and pos, so any reader of the other
    ''' fields must handle Nothing.
    ''' </summary>
    Class PokemonData
        Public name As String
        Public type As String
        Public description As String
        ''' <summary>
        ''' Each element joins a name and a number with a hyphen, as in "Ivysaur-40". Nothing in
        ''' this module splits or checks them. Venusaur stores a one-element array holding an empty
        ''' string rather than an empty array, so its Length is 1, not 0.
        ''' </summary>
        Public evolutions() As String
        ''' <summary>
        ''' Same text-hyphen-number shape as evolutions, for example "Solar Beam-35". Split on "-"
        ''' this gives "Solar Beam" and "35". Move names can contain spaces, so only the hyphen
        ''' separates the parts. The number stays inside the string and is never parsed here.
        ''' </summary>
        Public moves() As String
        ''' <summary>
        ''' Plain names with no hyphen or number, unlike evolutions and moves.
        ''' </summary>
        Public abilities() As String
        ''' <summary>
        ''' Each element is two integers joined by a hyphen, so "400-650" split on "-" gives "400"
        ''' and "650". Several entries hold {""} instead. Splitting "" gives a single empty part, so
        ''' a reader expecting two parts must test for it. Parts vary in width, as in "81-1525", so
        ''' they can't be read at fixed offsets.
        ''' </summary>
        Public pos() As String
        ''' <summary>
        ''' Only the first three entries assign an image, taken from the project's My.Resources.
        ''' Every other entry leaves it Nothing.
        ''' </summary>
        Public portrait As Image
    End Class

    ''' <summary>
    ''' Declared without an As clause, so under Option Strict Off this is Object and member access
    ''' on it is late-bound. It holds the list returned by PokemonList, built when the module is
    ''' first used. Every caller therefore shares the same record instances, and changing a field
    ''' through a reference from getPokemonByName changes what later lookups see.
    ''' </summary>
    Public pokemons = PokemonList()

    ''' <summary>
    ''' Has no As clause, so it returns Object, but the value is always a new List(Of PokemonData).
    ''' Each call builds a fresh, independent set of records, separate from the shared pokemons
    ''' list. The order of the Add calls below fixes the list order that getPokemonByName scans.
    ''' </summary>
    Public Function PokemonList()
        ' Built up entry by entry, then returned whole at the end. No entry is removed or
        ' reordered after it is added.
        Dim returnData As New List(Of PokemonData)
        ' One variable is reused for every entry. The list stores references, so each block must
        ' assign New PokemonData() before setting fields. Without that, the assignments would
        ' overwrite the record already added, and the list would hold the same object many times.
        Dim p As PokemonData
        ' Each block follows the same steps: make a new record, set its fields, then add it.
        p = New PokemonData()
        p.name = "Bulbasaur"
        p.type = "Grass"
        ' Free text shown as is. Only the first three entries set a description; the rest leave it
        ' Nothing.
        p.description = "A strange seed was planted on its back at birth. The plant sprouts and grows with this Pokemon."
        p.evolutions = New String() {"Ivysaur-40"}
        ' Nine moves, each with a number after the last hyphen. Ivysaur and Venusaur list more,
        ' and only those three entries set moves at all.
        p.moves = New String() {"Quick Attack-10", "Razor Leaf-15", "Vine Whip-2", "Headbutt-10", "Lech Seed-15", "Solar Beam-35", "Sleep Powder-20", "Stun Spore-18", "Poison Powder-13"}
        p.abilities = New String() {"Cut", "Harvest"}
        ' Five position strings. Their order is kept as written, since an array literal keeps
        ' element order.
        p.pos = New String() {"400-650", "575-650", "475-750", "675-863", "1600-940"}
        ' Read from the generated My.Resources accessor while the list is being built.
        p.portrait = My.Resources.bulbasaur_portrait
        ' Add stores the reference. Because p is given a new object in the next block, this record
        ' is not touched again here.
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Ivysaur"
        p.type = "Grass"
        p.description = "When the bud on its back starts swelling, a sweet aroma wafts to indicate the flower's coming bloom."
        p.evolutions = New String() {"Venusaur-80"}
        p.moves = New String() {"Quick Attack-40", "Razor Leaf-40", "Vine Whip-40", "Headbutt-40", "Lech Seed-40", "Bullet Seed-45", "Solar Beam-40", "Sleep Powder-40", "Stun Spore-40", "Poison Powder-40"}
        p.abilities = New String() {"Cut", "Harvest"}
        ' Three positions. The first two are the same strings as Bulbasaur's first two, but they
        ' are separate array elements, so changing one record's array does not affect the other.
        p.pos = New String() {"400-650", "575-650", "475-650"}
        p.portrait = My.Resources.ivysaur_portrait
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Venusaur"
        p.type = "Grass"
        p.description = "There is a large flower on Venusaur's back. The flower is said to take on vivid colors if it gets plenty of nutrition and sunlight. The flower's aroma soothes the emotions of people."
        ' A one-element array holding an empty string, not an empty array. Code that loops over
        ' evolutions sees one empty entry rather than none.
        p.evolutions = New String() {""}
        ' Eleven moves, the longest list in the table.
        p.moves = New String() {"Quick Attack-80", "Razor Leaf-80", "Vine Whip-80", "Headbutt-80", "Lech Seed-80", "Bullet Seed-80", "Solar Beam-80", "Sleep Powder-80", "Stun Spore-80", "Poison Powder-80", "Leaf Storm-90"}
        ' No abilities line follows, so unlike the two entries before it, Venusaur's abilities
        ' field stays Nothing.
        p.pos = New String() {"400-650"}
        p.portrait = My.Resources.venusaur_portrait
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Charmander"
        ' From here to the end, each entry assigns only name and pos. Type, description,
        ' evolutions, moves, abilities and portrait all remain Nothing.
        p.pos = New String() {"1000-1375", "1525-1850", "1550-890"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Charmeleon"
        ' Seven positions, the last being "81-1525". Its first part has two digits while the
        ' others have three or four, so parsing must split on the hyphen rather than on a fixed
        ' width.
        p.pos = New String() {"925-1500", "900-1300", "1050-1475", "1025-1375", "1525-1775", "1550-890", "81-1525"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Charizard"
        p.pos = New String() {"1000-1375", "1525-1775", "350-1575", "1550-890", "81-1525"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Squirtle"
        p.pos = New String() {"900-875", "1975-950"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Wartortle"
        p.pos = New String() {"1875-750", "2025-1225"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Blastoise"
        p.pos = New String() {"900-875", "1900-775"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Caterpie"
        ' Eleven positions, the longest pos array here. Caterpie's first eight positions equal all
        ' eight of Metapod's below, but each entry holds its own array.
        p.pos = New String() {"800-875", "1000-675", "825-850", "875-1050", "1300-1075", "1150-850", "1225-750", "1125-675", "400-650", "575-650", "425-650"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Metapod"
        p.pos = New String() {"800-875", "1000-675", "825-850", "875-1050", "1300-1075", "1150-850", "1225-750", "1125-675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Butterfree"
        p.pos = New String() {"650-825", "1350-1075"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Weedle"
        p.pos = New String() {"800-875", "1000-675", "825-850", "875-1050", "1300-1075", "1150-850", "1225-750", "1125-675", "400-650", "575-650", "475-650"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kakuna"
        p.pos = New String() {"1200-900", "1000-675", "1125-650", "800-900", "775-875", "825-850"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Beedrill"
        p.pos = New String() {"825-850", "850-850", "850-925", "1150-900"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Pidgey"
        p.pos = New String() {"1250-325", "1525-300", "775-775", "1125-650", "2206-1575"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Pidgeotto"
        p.pos = New String() {"1250-325", "1525-300", "1175-875", "1150-700", "1250-700", "1225-1225"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Pidgeot"
        p.pos = New String() {"1250-325", "1525-300", "1300-690"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Rattata"
        p.pos = New String() {"775-750"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Raticate"
        ' The pattern {""} recurs for many entries. It yields Length 1 with an empty element,
        ' never an empty array or Nothing.
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Spearow"
        p.pos = New String() {"775-750", "1500-325", "1250-325", "1274-840", "812-1064"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Fearow"
        p.pos = New String() {"1500-325", "1250-325", "2261-1537"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Ekans"
        p.pos = New String() {"950-800", "1000-875", "1350-1150"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Arbok"
        p.pos = New String() {"1350-1150", "925-750"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Pikachu"
        p.pos = New String() {"1390-725", "1390-1700"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Raichu"
        p.pos = New String() {"1390-725", "1390-1700"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Sandshrew"
        p.pos = New String() {"1310-610", "1365-600", "1375-550"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Sandslash"
        p.pos = New String() {"1375-550", "1270-1220", "1600-1190", "1600-1280"}
        returnData.Add(p)

        p = New PokemonData()
        ' Lookups must use this exact spelling, case aside, because getPokemonByName compares
        ' whole names.
        p.name = "Nidoranfe"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Nidorina"
        p.pos = New String() {"1175-900", "1125-1110"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Nidoqueen"
        p.pos = New String() {"1125-1110"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Nidoranma"
        p.pos = New String() {"1300-1050"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Nidorino"
        p.pos = New String() {"1125-1110"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Nidoking"
        p.pos = New String() {"1152-1115"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Clefairy"
        p.pos = New String() {"1000-750"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Clefable"
        p.pos = New String() {"1000-750"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Vulpix"
        p.pos = New String() {"1000-1350", "950-1453"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Ninetales"
        p.pos = New String() {"1010-1368"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Jigglypuff"
        p.pos = New String() {"1000-740"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Wigglytuff"
        p.pos = New String() {"1000-740"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Zubat"
        p.pos = New String() {"890-660", "1195-572"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Golbat"
        p.pos = New String() {"890-660", "970-765"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Oddish"
        p.pos = New String() {"1244-749", "812-1080"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Gloom"
        p.pos = New String() {"400-650", "575-650", "460-785", "808-905", "650-846"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Vileplume"
        p.pos = New String() {"400-650", "475-650"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Paras"
        p.pos = New String() {"1028-876"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Parasect"
        p.pos = New String() {"1250-557", "1037-894"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Venonat"
        p.pos = New String() {"933-829"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Venomoth"
        p.pos = New String() {"907-793", "1197-1215", "1050-850"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Diglett"
        p.pos = New String() {"1263-626", "1349-675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dugtrio"
        p.pos = New String() {"1263-644"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Meowth"
        p.pos = New String() {"1595-1182", "1711-1253"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Persian"
        p.pos = New String() {"1679-1216", "1711-1266"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Psyduck"
        p.pos = New String() {"1875-875", "1960-873", "2043-847"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Golduck"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Mankey"
        p.pos = New String() {"648-945", "897-1019", "1243-1282"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Primeape"
        p.pos = New String() {"648-961", "897-1036", "1243-1307"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Growlithe"
        p.pos = New String() {"929-1416"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Arcanine"
        p.pos = New String() {"929-1416", "968-1441"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Poliwag"
        p.pos = New String() {"2113-1187"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Poliwhirl"
        p.pos = New String() {"519-1077", "537-1179", "380-1223", "490-1265", "375-1275", "2113-1204"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Poliwhrath"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Abra"
        p.pos = New String() {"1165-1093", "1595-1185", "1648-1146", "1742-1184"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kadabra"
        p.pos = New String() {"1165-1093", "1595-1185", "1648-1146", "1743-1197"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Alakazam"
        p.pos = New String() {"1165-1093", "1648-1146", "1743-1197"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Machop"
        p.pos = New String() {"1350-925", "1425-750", "2050-1500", "975-775"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Machoke"
        ' Four real positions followed by an empty string, so Length is 5 but only four elements
        ' hold numbers. A reader that splits each element must skip the last one here.
        p.pos = New String() {"700-800", "1450-775", "975-800", "2050-1525", ""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Machamp"
        p.pos = New String() {"2050-1525", "1025-550"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Bellsprout"
        p.pos = New String() {"1281-713", "856-1038", "1231-738"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Weepinbell"
        p.pos = New String() {"1281-713"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Victreebell"
        p.pos = New String() {"481-763", "406-663"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Tentacool"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Tentacruel"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Geodude"
        p.pos = New String() {"696-778", "1121-593", "1421-668", "1386-748", "1266-878"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Graveler"
        p.pos = New String() {"696-778", "1121-593", "1280-947", "842-1101", "2261-1537"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Golem"
        p.pos = New String() {"700-775", "1345-963"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Ponyta"
        p.pos = New String() {"772-1420", "910-1292"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Rapidash"
        p.pos = New String() {"777-1432", "910-1292"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Slowpoke"
        p.pos = New String() {"1002-1007"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Slowbro"
        p.pos = New String() {"1002-1007", "2117-1140"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Magnemite"
        ' Magnemite, Magneton, Voltorb and Electrode each get an array with the same three
        ' strings. Each New String() makes a distinct array, so editing one entry's positions
        ' leaves the others unchanged.
        p.pos = New String() {"1006-1113", "1380-725", "1380-1700"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Magneton"
        p.pos = New String() {"1006-1113", "1380-725", "1380-1700"}
        returnData.Add(p)

        p = New PokemonData()
        ' The apostrophe is part of the stored name, so a lookup for "farfetchd" finds nothing
        ' while "FARFETCH'D" matches.
        p.name = "Farfetch'd"
        p.pos = New String() {"1248-1059", "1148-1165"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Doduo"
        p.pos = New String() {"890-975", "1265-1190"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dodrio"
        p.pos = New String() {"890-975", "1265-1190"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Seel"
        p.pos = New String() {"588-1106", "534-1192", "375-1238", "370-1295", "441-1367", "1574-1625"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dewgong"
        p.pos = New String() {"672-1183", "1574-1650"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Grimer"
        p.pos = New String() {"911-780", "948-800", "965-847", "1340-1165"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Muk"
        p.pos = New String() {"911-760", "905-815"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Shellder"
        p.pos = New String() {"638-1181", "313-1481", "1842-915"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Cloyster"
        p.pos = New String() {"513-1100", "618-1172", "668-1197", "485-1297", "350-1411", "318-1507"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Gastly"
        p.pos = New String() {"1075-725", "1325-1000", "1375-1425", "1525-950", "2040-1100"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Haunter"
        p.pos = New String() {"1075-725", "1325-1000", "1375-1425", "2040-1100"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Gengar"
        p.pos = New String() {"1325-1000", "1375-1425"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Onix"
        p.pos = New String() {"696-778", "2061-1537"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Drowzee"
        p.pos = New String() {"1525-825", "1165-1093", "1640-1143", "1740-1193", "1595-1260"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Hypno"
        p.pos = New String() {"1640-1143", "1740-1193", "1595-1260"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Krabby"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kingler"
        p.pos = New String() {"900-885", "2125-1135", "2125-1235"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Voltorb"
        p.pos = New String() {"1006-1113", "1380-725", "1380-1700"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Electrode"
        p.pos = New String() {"1006-1113", "1380-725", "1380-1700"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Exeggcute"
        p.pos = New String() {"550-675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Exeggutor"
        p.pos = New String() {"340-675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Cubone"
        p.pos = New String() {"1056-688", "1292-605", "1299-585"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Marowak"
        p.pos = New String() {"1056-688", "1292-605", "1299-585"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Hitmonlee"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Hitmonchan"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Lickitung"
        p.pos = New String() {"1125-1200"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Koffing"
        p.pos = New String() {"899-820"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Weezing"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Rhyhorn"
        p.pos = New String() {"1428-788", "1303-1113"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Rhydon"
        p.pos = New String() {"703-770", "2261-1537"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Chansey"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Tangela"
        p.pos = New String() {"1178-720", "1153-790", "1294-759", "469-759"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kangaskhan"
        p.pos = New String() {"1125-1200"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Horsey"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Seadra"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Goldeen"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Seaking"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Staryu"
        p.pos = New String() {"894-898"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Starmie"
        p.pos = New String() {"2119-1123"}
        returnData.Add(p)

        p = New PokemonData()
        ' Matching is on the whole string, so the period and the space must be given. "mr. mime"
        ' matches this entry, while "mr mime" returns Nothing.
        p.name = "Mr. Mime"
        p.pos = New String() {"1150-1157"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Scyther"
        p.pos = New String() {"1100-1125"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Jynx"
        p.pos = New String() {"618-1156", "482-1281", "320-1260", "352-1393"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Electabuzz"
        p.pos = New String() {"1377-725"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Magmar"
        p.pos = New String() {"1556-888", "81-1535", "1056-1438"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Pinsir"
        p.pos = New String() {"1256-563", "1206-1205"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Tauros"
        p.pos = New String() {"770-1188"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Magikarp"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Gyarados"
        p.pos = New String() {"2065-877"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Lapras"
        p.pos = New String() {"513-1081", "488-1298", "302-1326", "1685-1631"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Ditto"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Eevee"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Vaporeon"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Jolteon"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Flareon"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Porygon"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Omanyte"
        ' Omanyte, Omastar, Kabuto and Kabutops each hold a one-element array with the same
        ' string, again as separate arrays.
        p.pos = New String() {"1825-1675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Omastar"
        p.pos = New String() {"1825-1675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kabuto"
        p.pos = New String() {"1825-1675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Kabutops"
        p.pos = New String() {"1825-1675"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Aerodactyl"
        p.pos = New String() {"2261-1537"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Snorlax"
        p.pos = New String() {"665-1040", "1300-800"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Articuno"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Zapdos"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Moltres"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dratini"
        p.pos = New String() {"670-1181", "320-1531", "1685-1631"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dragonair"
        p.pos = New String() {"320-1531", "1685-1631"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Dragonite"
        p.pos = New String() {"320-1531", "1685-1631"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Mew"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Mewtwo"
        p.pos = New String() {""}
        returnData.Add(p)

        p = New PokemonData()
        ' Names can contain spaces. Because matching is exact, a lookup for "charizard" returns
        ' the earlier Charizard entry, never this one.
        p.name = "Elder Charizard"
        p.pos = New String() {"81-1538"}
        returnData.Add(p)

        p = New PokemonData()
        p.name = "Crystal Onix"
        p.pos = New String() {""}
        returnData.Add(p)

        ' The caller receives the list typed as Object. Reading its members relies on late binding
        ' under Option Strict Off.
        Return returnData
    End Function

    ''' <summary>
    ''' Returns Object: either the shared PokemonData instance from pokemons, not a copy, or
    ''' Nothing. Takes a name and compares it to each entry's name field.
    ''' </summary>
    Public Function getPokemonByName(ByVal name As String)
        ' In Visual Basic, string comparison with <> treats Nothing as equal to "". So both a
        ' Nothing and an empty name skip the scan and return Nothing. A name of only spaces is not
        ' empty, so it is scanned and simply finds no match.
        If name <> "" Then
            ' Late-bound loop over the shared list in the order PokemonList added the entries. The
            ' first matching entry wins, and the scan stops there.
            For Each p In pokemons
                ' Both sides are lowercased with the current culture before comparing. For
                ' example, "BULBASAUR", "bulbasaur" and "Bulbasaur" all match the first entry.
                ' Every entry sets name, so ToLower is always called on a value.
                If p.name.ToLower = name.ToLower Then
                    ' Returns the stored instance itself, so field changes the caller makes
                    ' persist for every later caller.
                    Return p
                End If
            Next
        End If
        ' Reached for an empty or Nothing name and for a name that matches no entry. Callers must
        ' test for Nothing before reading any field.
        Return Nothing
    End Function
End Module
