Namespace My.Resources
    ''' <summary>
    ''' The program's pictures, embedded from the Resources folder as name.png. All of them are
    ''' blank placeholders: the art is not part of the repository.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        ''' <summary>
        ''' Reads the picture of that name, as the Lists page does for its sprites.
        ''' </summary>
        Friend Function getImage(ByVal name As String) As Bitmap
            ' Each call opens the manifest stream anew and decodes it into a new Bitmap, so the
            ' caller owns the result and may dispose it. The stream is not closed here because a
            ' Bitmap built from a stream needs that stream open for its whole life. The lookup
            ' searches only the assembly that holds this module and matches the full name exactly,
            ' case included. An absent name gives a Nothing stream, and the Bitmap constructor
            ' then throws instead of returning Nothing.
            Return New Bitmap(GetType(Resources).Assembly.GetManifestResourceStream(name & ".png"))
        End Function

        ''' <summary>
        ''' Each read decodes the file again, so two reads of this property give two separate
        ''' Bitmaps, and disposing one leaves the next read unaffected.
        ''' </summary>
        Friend ReadOnly Property aerodactyl_s_wing() As Bitmap
            Get
                ' The string repeats the property name exactly, and the embedded file must carry
                ' that name plus .png, so renaming either side alone makes every read of this
                ' property throw.
                Return getImage("aerodactyl_s_wing")
            End Get
        End Property

        ''' <summary>
        ''' Every property here costs a full PNG decode per read, so code that paints the same
        ''' picture often should keep the returned Bitmap instead of reading it again.
        ''' </summary>
        Friend ReadOnly Property amethyst_pendant() As Bitmap
            Get
                Return getImage("amethyst_pendant")
            End Get
        End Property

        ''' <summary>
        ''' apple_bite and green_apple_bite are two whole names for two files, and the lookup never
        ''' strips or adds a prefix.
        ''' </summary>
        Friend ReadOnly Property apple_bite() As Bitmap
            Get
                Return getImage("apple_bite")
            End Get
        End Property

        ''' <summary>
        ''' The spelling bag_of_pollem is matched letter for letter against the embedded file, so
        ''' changing it here alone would break the read.
        ''' </summary>
        Friend ReadOnly Property bag_of_pollem() As Bitmap
            Get
                Return getImage("bag_of_pollem")
            End Get
        End Property

        ''' <summary>
        ''' bat_wing has no _s_ while charizard_s_wing and dragonite_s_wing do, so each string must
        ''' copy its own file's form.
        ''' </summary>
        Friend ReadOnly Property bat_wing() As Bitmap
            Get
                Return getImage("bat_wing")
            End Get
        End Property

        ''' <summary>
        ''' ReadOnly with no setter: callers can't swap the picture and can only take a fresh copy
        ''' of it.
        ''' </summary>
        Friend ReadOnly Property belt_of_champion() As Bitmap
            Get
                Return getImage("belt_of_champion")
            End Get
        End Property

        Friend ReadOnly Property big_diamond() As Bitmap
            Get
                Return getImage("big_diamond")
            End Get
        End Property

        ''' <summary>
        ''' big_mushroom and mushroom name different files, so dropping the big_ prefix reads the
        ''' other picture.
        ''' </summary>
        Friend ReadOnly Property big_mushroom() As Bitmap
            Get
                Return getImage("big_mushroom")
            End Get
        End Property

        ''' <summary>
        ''' A getter whose file is not embedded throws on every read, because getImage has no
        ''' fallback picture.
        ''' </summary>
        Friend ReadOnly Property bike() As Bitmap
            Get
                Return getImage("bike")
            End Get
        End Property

        Friend ReadOnly Property bird_beak() As Bitmap
            Get
                Return getImage("bird_beak")
            End Get
        End Property

        ''' <summary>
        ''' The five backpack pictures differ only in the colour word, and that word is part of each
        ''' exact resource name.
        ''' </summary>
        Friend ReadOnly Property blue_backpack() As Bitmap
            Get
                Return getImage("blue_backpack")
            End Get
        End Property

        Friend ReadOnly Property bone() As Bitmap
            Get
                Return getImage("bone")
            End Get
        End Property

        Friend ReadOnly Property bottle_of_poison() As Bitmap
            Get
                Return getImage("bottle_of_poison")
            End Get
        End Property

        Friend ReadOnly Property bug_antenna() As Bitmap
            Get
                Return getImage("bug_antenna")
            End Get
        End Property

        Friend ReadOnly Property bug_venom() As Bitmap
            Get
                Return getImage("bug_venom")
            End Get
        End Property

        Friend ReadOnly Property bulb() As Bitmap
            Get
                Return getImage("bulb")
            End Get
        End Property

        ''' <summary>
        ''' The three _portrait names, for bulbasaur, ivysaur and venusaur, go through the same
        ''' getImage path as the item pictures.
        ''' </summary>
        Friend ReadOnly Property bulbasaur_portrait() As Bitmap
            Get
                Return getImage("bulbasaur_portrait")
            End Get
        End Property

        Friend ReadOnly Property casino_coin() As Bitmap
            Get
                Return getImage("casino_coin")
            End Get
        End Property

        ''' <summary>
        ''' A lone s between underscores stays in the lookup string as written, since getImage does
        ''' no rewriting of the name it is given.
        ''' </summary>
        Friend ReadOnly Property charizard_s_wing() As Bitmap
            Get
                Return getImage("charizard_s_wing")
            End Get
        End Property

        Friend ReadOnly Property comb() As Bitmap
            Get
                Return getImage("comb")
            End Get
        End Property

        Friend ReadOnly Property crab_claw() As Bitmap
            Get
                Return getImage("crab_claw")
            End Get
        End Property

        ''' <summary>
        ''' crystal_onix_tail and onix_tail are separate files, because the manifest lookup matches
        ''' whole names and never a suffix.
        ''' </summary>
        Friend ReadOnly Property crystal_onix_tail() As Bitmap
            Get
                Return getImage("crystal_onix_tail")
            End Get
        End Property

        Friend ReadOnly Property dewgong_s_tail() As Bitmap
            Get
                Return getImage("dewgong_s_tail")
            End Get
        End Property

        ''' <summary>
        ''' Each _plate picture is its own file and its own decode, and the shared suffix creates no
        ''' grouping in the code.
        ''' </summary>
        Friend ReadOnly Property draco_plate() As Bitmap
            Get
                Return getImage("draco_plate")
            End Get
        End Property

        ''' <summary>
        ''' The properties run in ordinal name order, with underscore sorting before letters, which
        ''' places dragon_nail ahead of dragonair_s_tail and dragonite_s_wing.
        ''' </summary>
        Friend ReadOnly Property dragon_nail() As Bitmap
            Get
                Return getImage("dragon_nail")
            End Get
        End Property

        Friend ReadOnly Property dragonair_s_tail() As Bitmap
            Get
                Return getImage("dragonair_s_tail")
            End Get
        End Property

        Friend ReadOnly Property dragonite_s_wing() As Bitmap
            Get
                Return getImage("dragonite_s_wing")
            End Get
        End Property

        Friend ReadOnly Property electric_box() As Bitmap
            Get
                Return getImage("electric_box")
            End Get
        End Property

        Friend ReadOnly Property electric_tail() As Bitmap
            Get
                Return getImage("electric_tail")
            End Get
        End Property

        Friend ReadOnly Property emerald_pendant() As Bitmap
            Get
                Return getImage("emerald_pendant")
            End Get
        End Property

        ''' <summary>
        ''' empty_great_ball keeps an underscore inside great_ball while empty_superball and
        ''' empty_ultraball do not, so each string must copy its file's exact form.
        ''' </summary>
        Friend ReadOnly Property empty_great_ball() As Bitmap
            Get
                Return getImage("empty_great_ball")
            End Get
        End Property

        Friend ReadOnly Property empty_pokeball() As Bitmap
            Get
                Return getImage("empty_pokeball")
            End Get
        End Property

        Friend ReadOnly Property empty_superball() As Bitmap
            Get
                Return getImage("empty_superball")
            End Get
        End Property

        Friend ReadOnly Property empty_ultraball() As Bitmap
            Get
                Return getImage("empty_ultraball")
            End Get
        End Property

        Friend ReadOnly Property feather() As Bitmap
            Get
                ' Every name passed to getImage in this module is lowercase, which fits the Lists
                ' page lowercasing egg names before its own getImage call.
                Return getImage("feather")
            End Get
        End Property

        ''' <summary>
        ''' fire_essence, fire_potion and fire_stone share the fire_ start, but each read opens only
        ''' its own file.
        ''' </summary>
        Friend ReadOnly Property fire_essence() As Bitmap
            Get
                Return getImage("fire_essence")
            End Get
        End Property

        Friend ReadOnly Property fire_potion() As Bitmap
            Get
                Return getImage("fire_potion")
            End Get
        End Property

        Friend ReadOnly Property fire_stone() As Bitmap
            Get
                Return getImage("fire_stone")
            End Get
        End Property

        Friend ReadOnly Property flame_plate() As Bitmap
            Get
                Return getImage("flame_plate")
            End Get
        End Property

        Friend ReadOnly Property fox_tail() As Bitmap
            Get
                Return getImage("fox_tail")
            End Get
        End Property

        Friend ReadOnly Property fur() As Bitmap
            Get
                Return getImage("fur")
            End Get
        End Property

        ''' <summary>
        ''' future_orb, ice_orb, stone_orb and water_orb end alike, but each getter reads a
        ''' different file.
        ''' </summary>
        Friend ReadOnly Property future_orb() As Bitmap
            Get
                Return getImage("future_orb")
            End Get
        End Property

        Friend ReadOnly Property gosme() As Bitmap
            Get
                Return getImage("gosme")
            End Get
        End Property

        Friend ReadOnly Property great_potion() As Bitmap
            Get
                Return getImage("great_potion")
            End Get
        End Property

        Friend ReadOnly Property green_apple_bite() As Bitmap
            Get
                Return getImage("green_apple_bite")
            End Get
        End Property

        Friend ReadOnly Property green_backpack() As Bitmap
            Get
                Return getImage("green_backpack")
            End Get
        End Property

        Friend ReadOnly Property ground_plate() As Bitmap
            Get
                Return getImage("ground_plate")
            End Get
        End Property

        ''' <summary>
        ''' The doubled underscore is part of the name, so gyarados_tail with one underscore would
        ''' find no resource and the read would throw.
        ''' </summary>
        Friend ReadOnly Property gyarados__tail() As Bitmap
            Get
                Return getImage("gyarados__tail")
            End Get
        End Property

        ''' <summary>
        ''' hamburguer is kept as spelled, and the embedded file must use the same letters or this
        ''' read fails.
        ''' </summary>
        Friend ReadOnly Property hamburguer() As Bitmap
            Get
                Return getImage("hamburguer")
            End Get
        End Property

        Friend ReadOnly Property horn() As Bitmap
            Get
                Return getImage("horn")
            End Get
        End Property

        Friend ReadOnly Property hotdog() As Bitmap
            Get
                Return getImage("hotdog")
            End Get
        End Property

        Friend ReadOnly Property hyper_potion() As Bitmap
            Get
                Return getImage("hyper_potion")
            End Get
        End Property

        Friend ReadOnly Property ice_bra() As Bitmap
            Get
                Return getImage("ice_bra")
            End Get
        End Property

        ''' <summary>
        ''' ice_bra and ice_orb share ice_ yet resolve to separate files, so each needs its own
        ''' embedded picture.
        ''' </summary>
        Friend ReadOnly Property ice_orb() As Bitmap
            Get
                Return getImage("ice_orb")
            End Get
        End Property

        Friend ReadOnly Property icicle_plate() As Bitmap
            Get
                Return getImage("icicle_plate")
            End Get
        End Property

        ''' <summary>
        ''' The name imam is used as it stands and must match the embedded file exactly.
        ''' </summary>
        Friend ReadOnly Property imam() As Bitmap
            Get
                Return getImage("imam")
            End Get
        End Property

        Friend ReadOnly Property ivysaur_portrait() As Bitmap
            Get
                Return getImage("ivysaur_portrait")
            End Get
        End Property

        Friend ReadOnly Property kingler_s_pincers() As Bitmap
            Get
                Return getImage("kingler_s_pincers")
            End Get
        End Property

        Friend ReadOnly Property leaf_stone() As Bitmap
            Get
                Return getImage("leaf_stone")
            End Get
        End Property

        ''' <summary>
        ''' leaf_stone and leaves are unrelated lookups, so the singular and plural forms are not
        ''' interchangeable.
        ''' </summary>
        Friend ReadOnly Property leaves() As Bitmap
            Get
                Return getImage("leaves")
            End Get
        End Property

        Friend ReadOnly Property linearly_guided_hypnose() As Bitmap
            Get
                Return getImage("linearly_guided_hypnose")
            End Get
        End Property

        Friend ReadOnly Property locksmith_of_shell() As Bitmap
            Get
                Return getImage("locksmith_of_shell")
            End Get
        End Property

        Friend ReadOnly Property love_plate() As Bitmap
            Get
                Return getImage("love_plate")
            End Get
        End Property

        Friend ReadOnly Property luck_medallion() As Bitmap
            Get
                Return getImage("luck_medallion")
            End Get
        End Property

        Friend ReadOnly Property magma_box() As Bitmap
            Get
                Return getImage("magma_box")
            End Get
        End Property

        Friend ReadOnly Property marowak_s_mask() As Bitmap
            Get
                Return getImage("marowak_s_mask")
            End Get
        End Property

        Friend ReadOnly Property meadow_plate() As Bitmap
            Get
                Return getImage("meadow_plate")
            End Get
        End Property

        Friend ReadOnly Property microphone() As Bitmap
            Get
                Return getImage("microphone")
            End Get
        End Property

        Friend ReadOnly Property mime_clothes() As Bitmap
            Get
                Return getImage("mime_clothes")
            End Get
        End Property

        Friend ReadOnly Property moon_stone() As Bitmap
            Get
                Return getImage("moon_stone")
            End Get
        End Property

        Friend ReadOnly Property mushroom() As Bitmap
            Get
                Return getImage("mushroom")
            End Get
        End Property

        Friend ReadOnly Property nail() As Bitmap
            Get
                Return getImage("nail")
            End Get
        End Property

        Friend ReadOnly Property onix_tail() As Bitmap
            Get
                Return getImage("onix_tail")
            End Get
        End Property

        Friend ReadOnly Property pikachu_s_tail() As Bitmap
            Get
                Return getImage("pikachu_s_tail")
            End Get
        End Property

        Friend ReadOnly Property pizza() As Bitmap
            Get
                Return getImage("pizza")
            End Get
        End Property

        ''' <summary>
        ''' pot_of_fresh_water and pot_of_moss_bug are read independently, and failing to find one
        ''' does not affect the other.
        ''' </summary>
        Friend ReadOnly Property pot_of_fresh_water() As Bitmap
            Get
                Return getImage("pot_of_fresh_water")
            End Get
        End Property

        Friend ReadOnly Property pot_of_moss_bug() As Bitmap
            Get
                Return getImage("pot_of_moss_bug")
            End Get
        End Property

        Friend ReadOnly Property psychic_spoon() As Bitmap
            Get
                Return getImage("psychic_spoon")
            End Get
        End Property

        Friend ReadOnly Property punch_plate() As Bitmap
            Get
                Return getImage("punch_plate")
            End Get
        End Property

        Friend ReadOnly Property raichu_s_tail() As Bitmap
            Get
                Return getImage("raichu_s_tail")
            End Get
        End Property

        Friend ReadOnly Property rare_candy() As Bitmap
            Get
                Return getImage("rare_candy")
            End Get
        End Property

        Friend ReadOnly Property rat_tail() As Bitmap
            Get
                Return getImage("rat_tail")
            End Get
        End Property

        Friend ReadOnly Property red_backpack() As Bitmap
            Get
                Return getImage("red_backpack")
            End Get
        End Property

        Friend ReadOnly Property red_gem() As Bitmap
            Get
                Return getImage("red_gem")
            End Get
        End Property

        ''' <summary>
        ''' Both the red_ prefix and the doubled underscore belong to this name, so it never
        ''' resolves to the plain gyarados__tail picture.
        ''' </summary>
        Friend ReadOnly Property red_gyarados__tail() As Bitmap
            Get
                Return getImage("red_gyarados__tail")
            End Get
        End Property

        Friend ReadOnly Property revive() As Bitmap
            Get
                Return getImage("revive")
            End Get
        End Property

        Friend ReadOnly Property rock_plate() As Bitmap
            Get
                Return getImage("rock_plate")
            End Get
        End Property

        Friend ReadOnly Property ruby() As Bitmap
            Get
                Return getImage("ruby")
            End Get
        End Property

        Friend ReadOnly Property sandbag() As Bitmap
            Get
                Return getImage("sandbag")
            End Get
        End Property

        Friend ReadOnly Property screw() As Bitmap
            Get
                Return getImage("screw")
            End Get
        End Property

        Friend ReadOnly Property scythe() As Bitmap
            Get
                Return getImage("scythe")
            End Get
        End Property

        Friend ReadOnly Property seed() As Bitmap
            Get
                Return getImage("seed")
            End Get
        End Property

        Friend ReadOnly Property slowpoke_tail() As Bitmap
            Get
                Return getImage("slowpoke_tail")
            End Get
        End Property

        ''' <summary>
        ''' The potion pictures (small, great, super, hyper, ultra and fire) are independent reads
        ''' with no shared state.
        ''' </summary>
        Friend ReadOnly Property small_potion() As Bitmap
            Get
                Return getImage("small_potion")
            End Get
        End Property

        Friend ReadOnly Property small_stone() As Bitmap
            Get
                Return getImage("small_stone")
            End Get
        End Property

        Friend ReadOnly Property splash_plate() As Bitmap
            Get
                Return getImage("splash_plate")
            End Get
        End Property

        Friend ReadOnly Property spooky_plate() As Bitmap
            Get
                Return getImage("spooky_plate")
            End Get
        End Property

        Friend ReadOnly Property squirtle_hull() As Bitmap
            Get
                Return getImage("squirtle_hull")
            End Get
        End Property

        Friend ReadOnly Property stick() As Bitmap
            Get
                Return getImage("stick")
            End Get
        End Property

        ''' <summary>
        ''' The Lists page passes its box list entries to getImage without changing case, so each
        ''' entry must already equal a resource name exactly.
        ''' </summary>
        Friend ReadOnly Property stone_orb() As Bitmap
            Get
                Return getImage("stone_orb")
            End Get
        End Property

        Friend ReadOnly Property straw() As Bitmap
            Get
                Return getImage("straw")
            End Get
        End Property

        Friend ReadOnly Property super_potion() As Bitmap
            Get
                Return getImage("super_potion")
            End Get
        End Property

        ''' <summary>
        ''' thunder_stone, water_stone, moon_stone, leaf_stone, fire_stone and small_stone share
        ''' only the _stone suffix, and each opens its own file.
        ''' </summary>
        Friend ReadOnly Property thunder_stone() As Bitmap
            Get
                Return getImage("thunder_stone")
            End Get
        End Property

        ''' <summary>
        ''' tonge is matched as written, so only a file of exactly that name satisfies this read.
        ''' </summary>
        Friend ReadOnly Property tonge() As Bitmap
            Get
                Return getImage("tonge")
            End Get
        End Property

        Friend ReadOnly Property tooth() As Bitmap
            Get
                Return getImage("tooth")
            End Get
        End Property

        Friend ReadOnly Property toxic_plate() As Bitmap
            Get
                Return getImage("toxic_plate")
            End Get
        End Property

        Friend ReadOnly Property trace_of_ghost() As Bitmap
            Get
                Return getImage("trace_of_ghost")
            End Get
        End Property

        Friend ReadOnly Property ultra_potion() As Bitmap
            Get
                Return getImage("ultra_potion")
            End Get
        End Property

        Friend ReadOnly Property venusaur_portrait() As Bitmap
            Get
                Return getImage("venusaur_portrait")
            End Get
        End Property

        Friend ReadOnly Property wartortle_hull() As Bitmap
            Get
                Return getImage("wartortle_hull")
            End Get
        End Property

        ''' <summary>
        ''' The four water_ pictures (gem, orb, pendant and stone) are separate reads, each decoded
        ''' on its own.
        ''' </summary>
        Friend ReadOnly Property water_gem() As Bitmap
            Get
                Return getImage("water_gem")
            End Get
        End Property

        Friend ReadOnly Property water_orb() As Bitmap
            Get
                Return getImage("water_orb")
            End Get
        End Property

        Friend ReadOnly Property water_pendant() As Bitmap
            Get
                Return getImage("water_pendant")
            End Get
        End Property

        Friend ReadOnly Property water_stone() As Bitmap
            Get
                Return getImage("water_stone")
            End Get
        End Property

        Friend ReadOnly Property white_backpack() As Bitmap
            Get
                Return getImage("white_backpack")
            End Get
        End Property

        Friend ReadOnly Property wool_ball() As Bitmap
            Get
                Return getImage("wool_ball")
            End Get
        End Property

        Friend ReadOnly Property yellow_backpack() As Bitmap
            Get
                Return getImage("yellow_backpack")
            End Get
        End Property

        ''' <summary>
        ''' As the last name in ordinal order, zap_plate marks where a new, later-sorting property
        ''' would follow.
        ''' </summary>
        Friend ReadOnly Property zap_plate() As Bitmap
            Get
                Return getImage("zap_plate")
            End Get
        End Property

    End Module
End Namespace
