''' <summary>
''' The items field below is built once, the first time any member of this module is used. Every
''' item and every sprite resource is loaded at that point, not when a lookup needs it.
''' </summary>
Module Items

    ''' <summary>
    ''' Plain data holder with public fields and no validation. Any consumer can change an entry in
    ''' place, and every later lookup will see the change.
    ''' </summary>
    Public Class Item

        ''' <summary>
        ''' This is the key for the name branch of getItemInfo, which compares the whole string
        ''' after lowercasing both sides. For every entry whose id is 0, this field is the only way
        ''' to find the entry, so renaming such an entry changes what callers must pass. Two entries
        ''' whose names differ only in letter case would collide, and the one added earlier would
        ''' always win.
        ''' </summary>
        Public name As String
        ''' <summary>
        ''' This is compared against the id argument of getItemInfo as a number, not as text. A
        ''' positive id that no entry carries, such as 1, makes the lookup return Nothing without
        ''' ever trying the name argument. Changing an id here silently breaks any caller that still
        ''' passes the old value.
        ''' </summary>
        Public id As Integer
        ''' <summary>
        ''' Declared as String(), so the numeric array literals assigned to it are converted element
        ''' by element into text such as "500". Readers must convert back to a number before doing
        ''' arithmetic. A 0 in a slot means no price there.
        ''' </summary>
        Public buyablePrice() As String
        ''' <summary>
        ''' Same layout as buyablePrice. Apart from the casino coin entry, slot 0 holds Juanito's
        ''' amount, slot 1 Gaby's and slot 2 Flint's. For example, {2500, 1535, 0} means 2500 from
        ''' Juanito and 1535 from Gaby.
        ''' </summary>
        Public sellablePrice() As String
        ''' <summary>
        ''' The names here are listed in their own order and do not line up with the price slots.
        ''' {"Juanito", "Gaby"} is paired with slots 0 and 1 only because those are the fixed slots
        ''' for those traders.
        ''' </summary>
        Public buyableNPC() As String
        ''' <summary>
        ''' "No trader" is written as {""}, a one-element array holding an empty string, not as an
        ''' empty array. Code that loops over these names will see one blank entry.
        ''' </summary>
        Public sellableNPC() As String
        ''' <summary>
        ''' This holds the Image obtained from the generated resource property when the list was
        ''' built. Item is a class and getItemInfo returns the stored object itself, so every caller
        ''' that looks up the same entry gets this same Image instance. Disposing it or drawing onto
        ''' it from one caller affects every later user of that entry.
        ''' </summary>
        Public sprite As Drawing.Image

    End Class

    ''' <summary>
    ''' Declared without an As clause, so the field is typed Object even though it holds a List(Of
    ''' Item). Member access on it and on its elements is late-bound, and a misspelled member fails
    ''' only at run time.
    ''' </summary>
    Public items = Itemsinfo()

    ''' <summary>
    ''' Each call builds a brand-new list with new Item objects. The order of the Add calls is the
    ''' order lookups scan, so it decides which entry is returned when an id or a name appears more
    ''' than once. The return type is Object, for the same reason as the field above.
    ''' </summary>
    Public Function Itemsinfo()
        ' One variable is reused for the whole build. Each New Item points it at a fresh object,
        ' while the list keeps the references already added, so later With blocks cannot alter
        ' earlier entries.
        Dim entry As Item
        ' The list is typed List(Of Item) here, so Add is early-bound and checked at compile time
        ' inside this function. Once it leaves through the Object return type, callers lose that
        ' typing unless they cast it back, for example with DirectCast(items, List(Of Item)),
        ' which also turns the later member accesses into compile-time checked ones.
        Dim itemList As New List(Of Item)

        ' A fresh Item must be created before each With block. Reusing one instance would make
        ' every element of the list the same object, and all of them would show the last values
        ' written.
        entry = New Item
        ' With evaluates entry once, and every dotted assignment up to End With writes to that one
        ' object. Assigning an array literal of Integers to a String() field compiles only with
        ' Option Strict Off. That is the same setting the late-bound lookups in getItemInfo depend
        ' on, so turning Option Strict On would break both places.
        With entry
            .name = "Casino coin"
            ' An id of 0 is never searched by getItemInfo, which only matches ids above zero.
            ' Entries left at 0, like this one, can be reached only by name.
            .id = 0
            ' This is the only entry with a fourth slot. Price arrays are not a fixed length, so
            ' reading index 3 on any other entry throws IndexOutOfRangeException.
            .buyablePrice = {0, 0, 0, 500}
            ' Only one trader name is listed, while both price arrays here have four slots. The
            ' 500 sits in slot 3, beyond the three per-trader slots, so code that reads only slots
            ' 0 to 2 will see zeros for buying this entry.
            .buyableNPC = {"Maria"}
            .sellablePrice = {0, 3200, 0, 500}
            .sellableNPC = {"Maria"}
            ' Each My.Resources member is a generated, strongly typed property. A resource that is
            ' renamed or removed makes this line fail to compile rather than fail at run time.
            ' Reading the property here is what loads the image during the module's first use.
            .sprite = My.Resources.casino_coin
        End With
        ' Add appends to the end, so this entry sits at index 0 and is the first one both lookup
        ' loops examine.
        itemList.Add(entry)

        ' From here on the same pattern repeats for each entry: New Item, a With block, then Add.
        ' Adding an item means copying the whole block, including the New and the Add. Dropping
        ' the New would overwrite the previous entry, and dropping the Add would leave the item
        ' out of every lookup.
        entry = New Item
        With entry
            .name = "Bird beak"
            .id = 0
            .buyablePrice = {0, 0, 0}
            ' Three zero prices plus a single blank name is the shape used for items that no
            ' trader sells. For such entries only sellablePrice and sellableNPC carry trade data.
            .buyableNPC = {""}
            ' A single non-zero amount in slot 1, paired with that trader's name, is the common
            ' sell-only pattern for the slot 1 trader. Reading it back,
            ' CInt(entry.sellablePrice(1)) turns the stored text "3200" into the Integer 3200.
            .sellablePrice = {0, 3200, 0}
            .sellableNPC = {"Gaby"}
            ' Resource names and display names are independent. Spaces and apostrophes in the
            ' display name become underscores in the property name, but nothing checks that the
            ' two agree, so renaming an item does not rename its sprite.
            .sprite = My.Resources.bird_beak
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Crystal onix's tail"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' The stored value is the text "80000". An ordinal string comparison ranks it below
            ' "9000" because the character 8 sorts before 9, so amounts must be converted with
            ' CInt before they are ordered or compared.
            .sellablePrice = {0, 80000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.crystal_onix_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Emerald pendant"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.emerald_pendant
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Gyarados' tail"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 20000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.gyarados__tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Luck medallion"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 20000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.luck_medallion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Microphone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 3000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.microphone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Red gyarados' tail"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 80000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.red_gyarados__tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Slowpoke tail"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 3100, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.slowpoke_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Stick"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 4600, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.stick
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Tonge"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.tonge
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Tooth"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 1200, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.tooth
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bat wing"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' Sold to two traders at different amounts: 2500 from Juanito in slot 0 and 1535 from
            ' Gaby in slot 1.
            .sellablePrice = {2500, 1535, 0}
            .sellableNPC = {"Juanito", "Gaby"}
            .sprite = My.Resources.bat_wing
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Feather"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' With {1000, 10000, 0} stored as text, sellablePrice(0) + sellablePrice(1)
            ' concatenates the two strings into "100010000". CInt(sellablePrice(0)) +
            ' CInt(sellablePrice(1)) gives the numeric total 11000.
            .sellablePrice = {1000, 10000, 0}
            .sellableNPC = {"Juanito", "Gaby"}
            .sprite = My.Resources.feather
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bottle of poison"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {100, 0, 0}
            ' Only slot 0 is non-zero, and the name list holds only the slot 0 trader. This is the
            ' sell-only pattern for that trader, repeated in later entries with amounts such as
            ' 90, 100 and 2500 in slot 0.
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.bottle_of_poison
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Straw"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {90, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.straw
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Big mushroom"
            ' This is the first entry with a non-zero id, so it is the first that an id lookup can
            ' return.
            .id = 8878
            ' The price and trader fields follow the same sell-only layout as the id-0 entries.
            ' The non-zero id is what makes this entry reachable through the id branch of
            ' getItemInfo as well as by name.
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 6000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.big_mushroom
        End With
        ' Once this Add has run, getItemInfo("8878") scans past every earlier entry, whose ids are
        ' all 0 and never equal 8878, and stops here.
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Ice bra"
            ' Ids are not kept in sorted order. That does not affect results, because the lookup
            ' is a linear scan, but each id match is found only after every entry added before it
            ' has been checked.
            .id = 10317
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.ice_bra
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Water gem"
            .id = 10258
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {90, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.water_gem
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Water pendant"
            .id = 10353
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2500, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.water_pendant
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bag of pollem"
            .id = 10236
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2000, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.bag_of_pollem
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Belt of champion"
            .id = 10378
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5120, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.belt_of_champion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Big diamond"
            .id = 8886
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 8000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.big_diamond
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bone"
            .id = 10391
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2200, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.bone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bug antenna"
            .id = 10367
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 3100, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.bug_antenna
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bug venom"
            .id = 10368
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' All slots are zero and both trader lists are blank. The entry exists only for lookup
            ' and its sprite, and any price shown for it will be 0.
            .sellablePrice = {0, 0, 0}
            .sellableNPC = {""}
            .sprite = My.Resources.bug_venom
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bulb"
            .id = 10237
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2120, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.bulb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Charizard's wing"
            .id = 8867
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 8000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.charizard_s_wing
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Comb"
            .id = 10362
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2200, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.comb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Crab claw"
            .id = 10390
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' Both traders buy this item, and slot 1 holds the higher amount. CInt of slot 0 gives
            ' 3000 and of slot 1 gives 3120, a difference of 120 in favour of slot 1.
            .sellablePrice = {3000, 3120, 0}
            .sellableNPC = {"Juanito", "Gaby"}
            .sprite = My.Resources.crab_claw
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Dewgong's tail"
            .id = 8865
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 6000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.dewgong_s_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Dragon nail"
            .id = 10252
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 6220, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.dragon_nail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Dragonair's tail"
            .id = 8873
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 8000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.dragonair_s_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Dragonite's wing"
            .id = 8872
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 9000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.dragonite_s_wing
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Electric box"
            .id = 10359
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 750, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.electric_box
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Electric tail"
            .id = 10318
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.electric_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Fire essence"
            .id = 10259
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {100, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.fire_essence
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Fire potion"
            .id = 10233
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2500, 2800, 0}
            .sellableNPC = {"Juanito", "Gaby"}
            .sprite = My.Resources.fire_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Fox tail"
            .id = 10363
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5500, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.fox_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Fur"
            .id = 10364
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2110, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.fur
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Future orb"
            .id = 10377
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2050, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.future_orb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Gosme"
            .id = 10385
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2800, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.gosme
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Hamburguer"
            .id = 10434
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' This has the same all-zero trade layout as the bug venom entry. It has nothing to
            ' buy or sell, but its positive id still lets the id branch return it, together with
            ' its sprite.
            .sellablePrice = {0, 0, 0}
            .sellableNPC = {""}
            .sprite = My.Resources.hamburguer
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Hot dog"
            .id = 10431
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 0, 0}
            .sellableNPC = {""}
            .sprite = My.Resources.hotdog
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Ice orb"
            .id = 10384
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2700, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.ice_orb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Imam"
            .id = 10381
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2100, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.imam
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Kingler's pincers"
            .id = 8866
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.kingler_s_pincers
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Leaves"
            .id = 10238
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {1200, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.leaves
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Linearly guided hypnose"
            .id = 10389
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2500, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.linearly_guided_hypnose
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Locksmith of shell"
            .id = 10386
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2100, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.locksmith_of_shell
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Magma box"
            .id = 8868
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 9000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.magma_box
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Marowak's mask"
            .id = 8877
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 6000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.marowak_s_mask
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Mushroom"
            .id = 10366
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 1070, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.mushroom
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Nail"
            .id = 10250
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {1850, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.nail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Onix tail"
            .id = 10388
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 20000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.onix_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Pikachu's tail"
            .id = 8881
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 6000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.pikachu_s_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Pizza"
            .id = 10438
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 0, 0}
            .sellableNPC = {""}
            .sprite = My.Resources.pizza
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Pot of fresh water"
            .id = 8885
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.pot_of_fresh_water
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Psychic spoon"
            .id = 10376
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2500, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.psychic_spoon
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Raichu's tail"
            .id = 8882
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 9000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.raichu_s_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Ruby"
            .id = 10371
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5500, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.ruby
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Sandbag"
            .id = 10360
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2200, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.sandbag
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Screw"
            .id = 10261
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {100, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.screw
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Scythe"
            .id = 10316
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.scythe
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Seed"
            .id = 10260
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {100, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.seed
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Small stone"
            .id = 1294
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {80, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.small_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Stone orb"
            .id = 10379
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2650, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.stone_orb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Trace of ghost"
            .id = 10387
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2700, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.trace_of_ghost
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Water orb"
            .id = 8880
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.water_orb
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Wool ball"
            .id = 10370
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 3700, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.wool_ball
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Pot of moss bug"
            .id = 10354
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {2000, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.pot_of_moss_bug
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Squirtle Hull"
            .id = 10251
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' Here slot 0 holds the larger amount, 3120 against 2120 in slot 1. Choosing the
            ' better offer therefore means comparing the converted values, not assuming that one
            ' slot always wins.
            .sellablePrice = {3120, 2120, 0}
            .sellableNPC = {"Juanito", "Gaby"}
            .sprite = My.Resources.squirtle_hull
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Amethyst pendant"
            ' This entry is added among entries that carry ids, yet its id is left at 0. It can be
            ' reached only by name, even though its neighbours can also be found by id.
            .id = 0
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"gaby"}
            .sprite = My.Resources.amethyst_pendant
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Green apple bite"
            .id = 8875
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 1000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.green_apple_bite
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Rare candy"
            .id = 2682
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            ' This is another positive-id entry with no trade data. getItemInfo("2682") returns
            ' it, and any price read from it converts to 0.
            .sellablePrice = {0, 0, 0}
            .sellableNPC = {""}
            .sprite = My.Resources.rare_candy
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Rat tail"
            .id = 10357
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 3000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.rat_tail
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Red gem"
            .id = 8884
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 9000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.red_gem
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Wartortle Hull"
            .id = 8869
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.wartortle_hull
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Mime clothes"
            .id = 10315
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 5000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.mime_clothes
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Aerodactyl's wing"
            .id = 8874
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 9000, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.aerodactyl_s_wing
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Apple bite"
            .id = 10356
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {1000, 0, 0}
            .sellableNPC = {"Juanito"}
            .sprite = My.Resources.apple_bite
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Horn"
            .id = 10249
            .buyablePrice = {0, 0, 0}
            .buyableNPC = {""}
            .sellablePrice = {0, 2120, 0}
            .sellableNPC = {"Gaby"}
            .sprite = My.Resources.horn
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Bike"
            .id = 0
            ' Buy-only entries use slot 0 of buyablePrice for Juanito's price. Assigning
            ' sellablePrice before the trader lists inside With has no effect on the result,
            ' because each field is set independently.
            .buyablePrice = {10000, 0, 0}
            .sellablePrice = {0, 0, 0}
            ' From the bike through the backpacks, potions and balls, the entries are buy-only.
            ' Each buyableNPC holds just the slot 0 trader, and sellableNPC is the single blank
            ' entry.
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.bike
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Blue backpack"
            .id = 0
            ' Several backpacks share the amount 500 and all have id 0. Their names are the only
            ' thing that tells them apart in a lookup.
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.blue_backpack
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Empty great ball"
            .id = 0
            .buyablePrice = {2000, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.empty_great_ball
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Great potion"
            .id = 0
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.great_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Green backpack"
            .id = 0
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.green_backpack
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Hyper potion"
            .id = 0
            .buyablePrice = {5000, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.hyper_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Empty pokeball"
            .id = 0
            .buyablePrice = {700, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.empty_pokeball
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Red backpack"
            .id = 0
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.red_backpack
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Revive"
            .id = 0
            ' The amount is stored as the text "18000". Comparing it with another amount held as
            ' text goes character by character, so "18000" would rank below "5000". Convert both
            ' sides with CInt first.
            .buyablePrice = {18000, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.revive
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Small potion"
            .id = 0
            .buyablePrice = {400, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.small_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Empty superball"
            .id = 0
            .buyablePrice = {5000, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.empty_superball
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Super potion"
            .id = 0
            .buyablePrice = {1600, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.super_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Empty ultraball"
            .id = 0
            .buyablePrice = {11000, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.empty_ultraball
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Ultra potion"
            .id = 0
            .buyablePrice = {2200, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.ultra_potion
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "White backpack"
            .id = 0
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.white_backpack
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Yellow backpack"
            .id = 0
            .buyablePrice = {500, 0, 0}
            .sellablePrice = {0, 0, 0}
            .buyableNPC = {"Juanito"}
            .sellableNPC = {""}
            .sprite = My.Resources.yellow_backpack
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            ' From here to the end of the list, each entry sells only to the slot 2 trader. Slots
            ' 0 and 1 of sellablePrice are 0, and buyableNPC is blank.
            .name = "Draco plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            ' Flint's amounts sit in slot 2. The plates here are 50000 and the stones 100000.
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.draco_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Fire stone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            ' The stones carry 100000 and the plates 50000. As text, "100000" sorts before "50000"
            ' in an ordinal comparison, even though it is twice as large.
            .sellablePrice = {0, 0, 100000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.fire_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Flame plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.flame_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            ' The lowercase first letter does not affect name lookup, because both sides are
            ' lowercased before comparing.
            .name = "ground plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.ground_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Icicle plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.icicle_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Leaf stone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 100000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.leaf_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Love plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.love_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Meadow plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.meadow_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Moon stone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 100000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.moon_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Punch plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.punch_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Rock plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.rock_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Splash plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.splash_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Spooky plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.spooky_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Thunder stone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 100000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.thunder_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Toxic plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.toxic_plate
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            .name = "Water stone"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 100000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.water_stone
        End With
        itemList.Add(entry)

        entry = New Item
        With entry
            ' As the last Add, this entry is examined last by both lookup loops. A name lookup for
            ' it compares against every other entry first.
            .name = "Zap plate"
            .id = 0
            .buyablePrice = {0, 0, 0}
            .sellablePrice = {0, 0, 50000}
            .buyableNPC = {""}
            .sellableNPC = {"Flint"}
            .sprite = My.Resources.zap_plate
        End With
        itemList.Add(entry)

        ' This list is what the module field items holds. Calling Itemsinfo again returns a
        ' separate list that does not share any changes made through items, and it reads every
        ' sprite resource a second time.
        Return itemList
    End Function

    ''' <summary>
    ''' Looks up a single entry. A positive id takes priority over name, and name is used only when
    ''' id is empty or not above zero. The return type is Object: an Item when one matches,
    ''' otherwise Nothing.
    ''' </summary>
    Public Function getItemInfo(Optional ByVal id As String = "", Optional ByVal name As String = "")
        ' Stays Nothing when both arguments are empty, when id is zero or negative and name is
        ' empty, or when nothing matches.
        Dim result = Nothing

        ' AndAlso keeps an empty id from reaching CInt, which would throw on "". A non-numeric id
        ' such as "abc" throws InvalidCastException, and one beyond Integer range throws
        ' OverflowException. Either way, name is never tried. CInt rounds, so "0.4" gives 0 and
        ' falls through to the name search. Once a positive id is given, name is ignored even if
        ' no id matches.
        If id <> "" AndAlso CInt(id) > 0 Then
            ' items is typed Object, so this For Each is late-bound and entry is also typed
            ' Object. Adding to or removing from the list while a lookup is running throws
            ' InvalidOperationException.
            For Each entry In items
                ' entry is late-bound, so a String compared with an Integer is compared as
                ' numbers. "08878" therefore finds the entry with id 8878.
                If id = entry.id Then
                    ' This is a reference to the Item stored in the list, not a copy. Assigning to
                    ' its fields changes what every later lookup returns.
                    result = entry
                    ' Exit For keeps the first match in list order. Any later entry with the same
                    ' id is never returned.
                    Exit For
                End If
            Next
        ElseIf name <> "" Then
            ' This branch runs only when the id branch was skipped. For example, getItemInfo("0",
            ' "Bike") gives CInt("0") = 0, which is not above zero, so the scan compares "bike"
            ' with each lowercased name and returns the Bike entry.
            For Each entry In items
                ' Both sides are lowercased with the current culture's rules, and the whole name
                ' must match. "casino coin" finds "Casino coin", but "Casino coin " with a
                ' trailing space or a partial name like "casino" returns Nothing.
                If name.ToLower = entry.name.tolower Then
                    ' If the name had matched an entry that also has a positive id, the same Item
                    ' is returned either way. The two branches differ only in which argument
                    ' drives the scan.
                    result = entry
                    ' Exit For keeps the first match in list order, so a repeated name resolves to
                    ' the entry added earlier.
                    Exit For
                End If
            Next
        End If

        ' Callers must test for Nothing before reading any member. Late-bound access on Nothing
        ' throws NullReferenceException. For example, getItemInfo("99999", "Bike") returns
        ' Nothing, because the id branch finds no entry with that id and the name is never tried.
        Return result
    End Function

End Module
