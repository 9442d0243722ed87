' Turns the choices on an add-entry form into one text entry for a cave generation file, and keeps
' running lists, counts and text on Form1 in step with it. Determination maps each visible name to
' an internal name and reads the spawn code, prefix, count and weight into fields.
' CodeDetermination formats those fields into NewEnemy, tagged with an increasing CCID. A click on
' Add runs both, appends the entry to Form1's regular or dead-end list, a parallel count list and
' an accumulated text, then copies Form1's list into this form's own list. Removal relies on these
' lists staying row-aligned, and Done fades Form1 back in before hiding this form.
#Disable Warning BC42353, BC42016
Namespace P2CC
''' <summary>
''' Methods share their data through fields rather than arguments. Determination writes the fields,
''' and CodeDetermination and btn_Add_Click read them, so Determination has to run before either of
''' them uses the values.
''' </summary>
Public Class AddEnemy
    ''' <summary>
    ''' Internal name written by Determination. It starts as Nothing and is never cleared, so a
    ''' selection that matches no mapping leaves the previous name in place. If it is still Nothing
    ''' at Add time, btn_Add_Click disables Add instead of storing an entry.
    ''' </summary>
    Dim enemyname As String
    ''' <summary>
    ''' Written both by Determination and by the treasure list's change handler. It is Nothing until
    ''' a treasure selection matches a mapping, and it only reaches an entry when chk_treasuredrop
    ''' is checked.
    ''' </summary>
    Dim treasurename As String
    ''' <summary>
    ''' Digit text written on the line after the name in a regular entry. For spawn index 3 it keeps
    ''' whatever an earlier call set, but that index produces a dead-end entry, whose format writes
    ''' its own fixed digits instead.
    ''' </summary>
    Dim spawnlocation As String
    ''' <summary>
    ''' Weight read from num_weight. In an entry it is written directly after the count with no
    ''' separator between them.
    ''' </summary>
    Dim weightvalue As Integer
    ''' <summary>
    ''' Count read from num_count. It is also added to Form1's totals and stored in the parallel
    ''' count list, so removal can subtract it again.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Prefix placed directly in front of the internal name in the entry line. It is empty for the
    ''' first method choice.
    ''' </summary>
    Dim method As String
    ''' <summary>
    ''' Text of the entry most recently built by CodeDetermination, CRLF-separated lines included.
    ''' The regular branch of btn_Add_Click clears it after storing it.
    ''' </summary>
    Public NewEnemy As String
    ''' <summary>
    ''' Reads every input on the form into the fields above. Only the list whose radio button is
    ''' checked is read, and none is read if no button is checked. Each test compares the selected
    ''' item with a literal and assigns only on an exact match, so an unset selection matches
    ''' nothing.
    ''' </summary>
    Public Sub Determination()
        ' Enemy list: a display name becomes the internal name written into the entry. For
        ' example, "Red Bulborb" gives "Chappy" and "Dwarf Red Bulborb" gives "Kochappy".
        If RadioButton1.Checked Then
            If cmb_enemylist.SelectedItem = "Anode Beetle" Then enemyname = "ElecBug"
            If cmb_enemylist.SelectedItem = "Anode Dweevil" Then enemyname = "ElecOtakara"
            If cmb_enemylist.SelectedItem = "Antenna Beetle" Then enemyname = "Fuefuki"
            If cmb_enemylist.SelectedItem = "Armored Cannon Beetle Larva (Buried)" Then enemyname = "FKabuto"
            If cmb_enemylist.SelectedItem = "Armored Cannon Beetle Larva (Free)" Then enemyname = "Kabuto"
            If cmb_enemylist.SelectedItem = "Bomb-rock" Then enemyname = "Bomb"
            If cmb_enemylist.SelectedItem = "Breadbug" Then enemyname = "PanModoki"
            If cmb_enemylist.SelectedItem = "Bulbmin" Then enemyname = "LeafChappy"
            If cmb_enemylist.SelectedItem = "Bulborb Larva" Then enemyname = "Baby"
            If cmb_enemylist.SelectedItem = "Bumbling Snitchbug" Then enemyname = "Demon"
            If cmb_enemylist.SelectedItem = "Careening Dirigibug" Then enemyname = "BombSarai"
            If cmb_enemylist.SelectedItem = "Caustic Dweevil" Then enemyname = "WaterOtakara"
            If cmb_enemylist.SelectedItem = "Cloaking Burrow-nit" Then enemyname = "Armor"
            If cmb_enemylist.SelectedItem = "Creeping Chrysanthemum" Then enemyname = "Hana"
            If cmb_enemylist.SelectedItem = "Decorated Cannon Beetle" Then enemyname = "RKabuto"
            If cmb_enemylist.SelectedItem = "Doodlebug" Then enemyname = "Fart"
            If cmb_enemylist.SelectedItem = "Dwarf Bulbear" Then enemyname = "KumaKochappy"
            If cmb_enemylist.SelectedItem = "Dwarf Orange Bulborb" Then enemyname = "BlueKochappy"
            If cmb_enemylist.SelectedItem = "Dwarf Red Bulborb" Then enemyname = "Kochappy"
            If cmb_enemylist.SelectedItem = "Egg" Then enemyname = "Egg"
            If cmb_enemylist.SelectedItem = "Electrical Wire" Then enemyname = "ElecHiba"
            If cmb_enemylist.SelectedItem = "Falling Boulder" Then enemyname = "Rock"
            If cmb_enemylist.SelectedItem = "Female Sheargrub" Then enemyname = "UjiA"
            If cmb_enemylist.SelectedItem = "Fiery Blowhog" Then enemyname = "Tank"
            If cmb_enemylist.SelectedItem = "Fiery Bulblax" Then enemyname = "FireChappy"
            If cmb_enemylist.SelectedItem = "Fiery Dweevil" Then enemyname = "FireOtakara"
            If cmb_enemylist.SelectedItem = "Fire Geyser" Then enemyname = "Hiba"
            If cmb_enemylist.SelectedItem = "Foxtail" Then enemyname = "Nekojarashi"
            If cmb_enemylist.SelectedItem = "Gas Pipe" Then enemyname = "GasHiba"
            If cmb_enemylist.SelectedItem = "Gatling Groink" Then enemyname = "MiniHoudai"
            If cmb_enemylist.SelectedItem = "Greater Spotted Jellyfloat" Then enemyname = "OniKurage"
            If cmb_enemylist.SelectedItem = "Hairy Bulborb" Then enemyname = "YellowChappy"
            If cmb_enemylist.SelectedItem = "Hermit Crawmad" Then enemyname = "Jigumo"
            If cmb_enemylist.SelectedItem = "Honeywisp" Then enemyname = "Qurione"
            If cmb_enemylist.SelectedItem = "Iridescent Flint Beetle" Then enemyname = "Kogane"
            If cmb_enemylist.SelectedItem = "Iridescent Glint Beetle" Then enemyname = "Wealthy"
            If cmb_enemylist.SelectedItem = "Lesser Spotted Jellyfloat" Then enemyname = "Kurage"
            If cmb_enemylist.SelectedItem = "Male Sheargrub" Then enemyname = "UjiB"
            If cmb_enemylist.SelectedItem = "Mamuta" Then enemyname = "Miulin"
            If cmb_enemylist.SelectedItem = "Mitite" Then enemyname = "TamagoMushi"
            If cmb_enemylist.SelectedItem = "Munge Dweevil" Then enemyname = "GasOtakara"
            If cmb_enemylist.SelectedItem = "Orange Bulborb" Then enemyname = "BlueChappy"
            If cmb_enemylist.SelectedItem = "Puffy Blowhog" Then enemyname = "Mar"
            If cmb_enemylist.SelectedItem = "Ravenous Whiskerpillar" Then enemyname = "ImoMushi"
            If cmb_enemylist.SelectedItem = "Red Bulborb" Then enemyname = "Chappy"
            If cmb_enemylist.SelectedItem = "Shearwig" Then enemyname = "Tobi"
            If cmb_enemylist.SelectedItem = "Skitter Leaf" Then enemyname = "Sokkuri"
            If cmb_enemylist.SelectedItem = "Snow Bulborb" Then enemyname = "YellowKochappy"
            If cmb_enemylist.SelectedItem = "Spotty Bulbear" Then enemyname = "KumaChappy"
            If cmb_enemylist.SelectedItem = "Swooping Snitchbug" Then enemyname = "Sarai"
            If cmb_enemylist.SelectedItem = "Toady Bloyster" Then enemyname = "UmiMushiBlind"
            If cmb_enemylist.SelectedItem = "Unmarked Spectralids" Then enemyname = "ShijimiChou"
            If cmb_enemylist.SelectedItem = "Volatile Dweevil" Then enemyname = "BombOtakara"
            If cmb_enemylist.SelectedItem = "Water Dumple" Then enemyname = "Catfish"
            If cmb_enemylist.SelectedItem = "Waterwraith" Then enemyname = "BlackMan"
            If cmb_enemylist.SelectedItem = "Watery Blowhog" Then enemyname = "Wtank"
            If cmb_enemylist.SelectedItem = "Withering Blowhog" Then enemyname = "HanaChirashi"
            If cmb_enemylist.SelectedItem = "Wogpole" Then enemyname = "Tadpole"
            If cmb_enemylist.SelectedItem = "Wollywog" Then enemyname = "MaroFrog"
            If cmb_enemylist.SelectedItem = "Yellow Wollywog" Then enemyname = "Frog"

            ' A second group from the same enemy list, mapped into enemyname in the same way as
            ' the group above.
            If cmb_enemylist.SelectedItem = "Beady Long Legs" Then enemyname = "Damagumo"
            If cmb_enemylist.SelectedItem = "Burrowing Snagret" Then enemyname = "SnakeCrow"
            If cmb_enemylist.SelectedItem = "Emperor Bulblax" Then enemyname = "KingChappy"
            If cmb_enemylist.SelectedItem = "Empress Bulblax" Then enemyname = "Queen"
            If cmb_enemylist.SelectedItem = "Giant Breadbug" Then enemyname = "OoPanModoki"
            If cmb_enemylist.SelectedItem = "Man-at-Legs" Then enemyname = "Houdai"
            If cmb_enemylist.SelectedItem = "Pileated Snagret" Then enemyname = "SnakeWhole"
            If cmb_enemylist.SelectedItem = "Raging Long Legs" Then enemyname = "BigFoot"
            If cmb_enemylist.SelectedItem = "Ranging Bloyster" Then enemyname = "UmiMushi"
            If cmb_enemylist.SelectedItem = "Segmented Crawbster" Then enemyname = "DangoMushi"
            If cmb_enemylist.SelectedItem = "Titan Dweevil" Then enemyname = "BigTreasure"
        End If

        ' Plant list. "Foxtail" here gives "Nekojarashi", the same name the enemy list gives it,
        ' so the entry text does not depend on which list the user picked it from.
        If RadioButton2.Checked Then
            If cmb_plantlist.SelectedItem = "Clover" Then enemyname = "Clover"
            If cmb_plantlist.SelectedItem = "Common Glowcap" Then enemyname = "HikariKinoko"
            If cmb_plantlist.SelectedItem = "Dandelion" Then enemyname = "Tanpopo"
            If cmb_plantlist.SelectedItem = "Fiddlehead" Then enemyname = "Zenmai"
            If cmb_plantlist.SelectedItem = "Small Figwort" Then enemyname = "Ooinu_s"
            If cmb_plantlist.SelectedItem = "Small Dying Figwort" Then enemyname = "KareOoinu_s"
            If cmb_plantlist.SelectedItem = "Large Figwort" Then enemyname = "Ooinu_l"
            If cmb_plantlist.SelectedItem = "Large Dying Figwort" Then enemyname = "KareOoinu_l"
            If cmb_plantlist.SelectedItem = "Foxtail" Then enemyname = "Nekojarashi"
            If cmb_plantlist.SelectedItem = "Green Glowstem" Then enemyname = "DaiodoGreen"
            If cmb_plantlist.SelectedItem = "Red Glowstem" Then enemyname = "DaiodoRed"
            If cmb_plantlist.SelectedItem = "Horsetail" Then enemyname = "Tukushi"
            If cmb_plantlist.SelectedItem = "Margaret" Then enemyname = "Magaret"
            If cmb_plantlist.SelectedItem = "Seeding Dandelion" Then enemyname = "Watage"
            If cmb_plantlist.SelectedItem = "Small Shoot" Then enemyname = "Wakame_s"
            If cmb_plantlist.SelectedItem = "Large Shoot" Then enemyname = "Wakame_l"
            If cmb_plantlist.SelectedItem = "Chiyogami Paper" Then enemyname = "Chiyogami"

        End If
        ' Object list. Bomb-rock, Egg, Electrical Wire, Gas Pipe and Fire Geyser give the same
        ' internal names as in the enemy list, and "Boulder" gives the same "Rock" as the enemy
        ' list's "Falling Boulder".
        If RadioButton3.Checked Then
            If cmb_objlist.SelectedItem = "Bomb-rock" Then enemyname = "Bomb"
            If cmb_objlist.SelectedItem = "Egg" Then enemyname = "Egg"
            If cmb_objlist.SelectedItem = "Electrical Wire" Then enemyname = "ElecHiba"
            If cmb_objlist.SelectedItem = "Gas Pipe" Then enemyname = "GasHiba"
            If cmb_objlist.SelectedItem = "Fire Geyser" Then enemyname = "Hiba"
            If cmb_objlist.SelectedItem = "Hermit Crawmad (Nest Only)" Then enemyname = "JigumoHouse"
            If cmb_objlist.SelectedItem = "Breadbug (Nest Only)" Then enemyname = "PanHouse"
            If cmb_objlist.SelectedItem = "Boulder" Then enemyname = "Rock"
            If cmb_objlist.SelectedItem = "Lithopod Boulder" Then enemyname = "Stone"
            If cmb_objlist.SelectedItem = "Waterwraith Rollers" Then enemyname = "Tyre"
            If cmb_objlist.SelectedItem = "Queen Candypop Bud" Then enemyname = "RandPom"
            If cmb_objlist.SelectedItem = "Lapis Lazuli Candypop Bud" Then enemyname = "BluePom"
            If cmb_objlist.SelectedItem = "Ivory Candypop Bud" Then enemyname = "WhitePom"
            If cmb_objlist.SelectedItem = "Golden Candypop Bud" Then enemyname = "YellowPom"
            If cmb_objlist.SelectedItem = "Crimson Candypop Bud" Then enemyname = "RedPom"
            If cmb_objlist.SelectedItem = "Violet Candypop Bud" Then enemyname = "BlackPom"
        End If


        ' The treasure name is resolved on every call, whether or not a drop is requested, and is
        ' used only when chk_treasuredrop is checked. Because btn_Add_Click moves the treasure
        ' list on after each add, the next call reads the item the list was moved to.
        If cmb_treasurelist.SelectedItem = "Rubber Ugly" Then treasurename = "ahiru"
        If cmb_treasurelist.SelectedItem = "Insect Condo" Then treasurename = "apple"
        If cmb_treasurelist.SelectedItem = "Meat Satchel" Then treasurename = "apple_blue"
        If cmb_treasurelist.SelectedItem = "Coiled Launcher" Then treasurename = "bane"
        If cmb_treasurelist.SelectedItem = "Confection Hoop" Then treasurename = "baum_kuchen"
        If cmb_treasurelist.SelectedItem = "Omniscient Sphere" Then treasurename = "be_dama_red"
        If cmb_treasurelist.SelectedItem = "Love Sphere" Then treasurename = "be_dama_yellow"
        If cmb_treasurelist.SelectedItem = "Mirth Sphere" Then treasurename = "be_dama_blue"
        If cmb_treasurelist.SelectedItem = "Maternal Sculpture" Then treasurename = "bell"
        If cmb_treasurelist.SelectedItem = "Stupendous Lens" Then treasurename = "bey_goma"
        If cmb_treasurelist.SelectedItem = "Leviathan Feather" Then treasurename = "bird_hane"
        If cmb_treasurelist.SelectedItem = "Superstrong Stabilizer" Then treasurename = "bolt"
        If cmb_treasurelist.SelectedItem = "Space Wave Receiver" Then treasurename = "channel"
        If cmb_treasurelist.SelectedItem = "Joy Receptacle" Then treasurename = "chess_king_black"
        If cmb_treasurelist.SelectedItem = "Worthless Statue" Then treasurename = "chess_king_white"
        If cmb_treasurelist.SelectedItem = "Priceless Statue" Then treasurename = "chess_queen_black"
        If cmb_treasurelist.SelectedItem = "Triple Sugar Threat" Then treasurename = "chess_queen_white"
        If cmb_treasurelist.SelectedItem = "King of Sweets" Then treasurename = "chocolate"
        If cmb_treasurelist.SelectedItem = "Diet Doomer" Then treasurename = "chocoichigo"
        If cmb_treasurelist.SelectedItem = "Pale Passion" Then treasurename = "chocowhite"
        If cmb_treasurelist.SelectedItem = "Boom Cone" Then treasurename = "compact"
        If cmb_treasurelist.SelectedItem = "Bug Bait" Then treasurename = "cookie"
        If cmb_treasurelist.SelectedItem = "Milk Tub" Then treasurename = "creap"
        If cmb_treasurelist.SelectedItem = "Petrified Heart" Then treasurename = "diamond_red"
        If cmb_treasurelist.SelectedItem = "Regal Diamond" Then treasurename = "diamond_blue"
        If cmb_treasurelist.SelectedItem = "Princess Pearl" Then treasurename = "diamond_green"
        If cmb_treasurelist.SelectedItem = "Silencer" Then treasurename = "doll"
        If cmb_treasurelist.SelectedItem = "Armored Nut" Then treasurename = "donguri"
        If cmb_treasurelist.SelectedItem = "Chocolate Cushion" Then treasurename = "donutschoco"
        If cmb_treasurelist.SelectedItem = "Sweet Dreamer" Then treasurename = "donutsichigo"
        If cmb_treasurelist.SelectedItem = "Cosmic Archive" Then treasurename = "donutswhite"
        If cmb_treasurelist.SelectedItem = "Cupid's Grenade" Then treasurename = "flower_red"
        If cmb_treasurelist.SelectedItem = "Science Project" Then treasurename = "flower_blue"
        If cmb_treasurelist.SelectedItem = "Manual Honer" Then treasurename = "toy_gentle"
        If cmb_treasurelist.SelectedItem = "Broken Food Master" Then treasurename = "toy_lady"
        If cmb_treasurelist.SelectedItem = "Sud Generator" Then treasurename = "toy_dog"
        If cmb_treasurelist.SelectedItem = "Wiggle Noggin" Then treasurename = "toy_cat"
        If cmb_treasurelist.SelectedItem = "Omega Flywheel" Then treasurename = "gear"
        If cmb_treasurelist.SelectedItem = "Lustrous Element" Then treasurename = "gold_medal"
        If cmb_treasurelist.SelectedItem = "Superstick Textile" Then treasurename = "gum_tape"
        If cmb_treasurelist.SelectedItem = "Possessed Squash" Then treasurename = "halloween"
        If cmb_treasurelist.SelectedItem = "Gyroid Bust" Then treasurename = "haniwa"
        If cmb_treasurelist.SelectedItem = "Sunseed Berry" Then treasurename = "ichigo"
        If cmb_treasurelist.SelectedItem = "Glee Spinner" Then treasurename = "juji_key"
        If cmb_treasurelist.SelectedItem = "Decorative Goo" Then treasurename = "kan"
        If cmb_treasurelist.SelectedItem = "Anti-hiccup Fungus" Then treasurename = "kinoko"
        If cmb_treasurelist.SelectedItem = "Crystal King" Then treasurename = "kouseki_suisyou"
        If cmb_treasurelist.SelectedItem = "Fossilized Ursidae" Then treasurename = "kumakibori"
        If cmb_treasurelist.SelectedItem = "Time Capsule" Then treasurename = "locket"
        If cmb_treasurelist.SelectedItem = "Olimarnite Shell" Then treasurename = "makigai"
        If cmb_treasurelist.SelectedItem = "Conifer Spire" Then treasurename = "matu_bokkuri"
        If cmb_treasurelist.SelectedItem = "Abstract Masterpiece" Then treasurename = "milk_cap"
        If cmb_treasurelist.SelectedItem = "Arboreal Frippery" Then treasurename = "momiji_normal"
        If cmb_treasurelist.SelectedItem = "Onion Replica" Then treasurename = "momiji_kare"
        If cmb_treasurelist.SelectedItem = "Infernal Vegetable" Then treasurename = "momiji_red"
        If cmb_treasurelist.SelectedItem = "Adamantine Girdle" Then treasurename = "nut"
        If cmb_treasurelist.SelectedItem = "Directory of Destiny" Then treasurename = "tatebue"
        If cmb_treasurelist.SelectedItem = "Colossal Fossil" Then treasurename = "saru_head"
        If cmb_treasurelist.SelectedItem = "Invigorator" Then treasurename = "sensya"
        If cmb_treasurelist.SelectedItem = "Vacuum Processor" Then treasurename = "sinkukan"
        If cmb_treasurelist.SelectedItem = "Mirrored Element" Then treasurename = "silver_medal"
        If cmb_treasurelist.SelectedItem = "Nouveau Table" Then treasurename = "tel_dial"
        If cmb_treasurelist.SelectedItem = "Pink Menace" Then treasurename = "toy_ring_a_red"
        If cmb_treasurelist.SelectedItem = "Frosty Bauble" Then treasurename = "toy_ring_a_blue"
        If cmb_treasurelist.SelectedItem = "Gemstar Husband" Then treasurename = "toy_ring_a_green"
        If cmb_treasurelist.SelectedItem = "Gemstar Wife" Then treasurename = "toy_ring_b_red"
        If cmb_treasurelist.SelectedItem = "Universal Com" Then treasurename = "toy_ring_b_blue"
        If cmb_treasurelist.SelectedItem = "Joyless Jewel" Then treasurename = "toy_ring_b_green"
        If cmb_treasurelist.SelectedItem = "Fleeting Art Form" Then treasurename = "toy_ring_c_red"
        If cmb_treasurelist.SelectedItem = "Innocence Lost" Then treasurename = "toy_ring_c_green"
        If cmb_treasurelist.SelectedItem = "Icon of Progress" Then treasurename = "toy_ring_c_blue"
        If cmb_treasurelist.SelectedItem = "Unspeakable Wonder" Then treasurename = "toy_teala"
        If cmb_treasurelist.SelectedItem = "Aquatic Mine" Then treasurename = "turi_uki"
        If cmb_treasurelist.SelectedItem = "Temporal Mechanism" Then treasurename = "watch"
        If cmb_treasurelist.SelectedItem = "Essential Furnishing" Then treasurename = "Xmas_item"
        If cmb_treasurelist.SelectedItem = "Flame Tiller" Then treasurename = "yoyo_red"
        If cmb_treasurelist.SelectedItem = "Doomsday Apparatus" Then treasurename = "yoyo_yellow"
        If cmb_treasurelist.SelectedItem = "Impediment Scourge" Then treasurename = "yoyo_blue"
        If cmb_treasurelist.SelectedItem = "Future Orb" Then treasurename = "flask"
        If cmb_treasurelist.SelectedItem = "Shock Therapist" Then treasurename = "elec"
        If cmb_treasurelist.SelectedItem = "Flare Cannon" Then treasurename = "fire"
        If cmb_treasurelist.SelectedItem = "Comedy Bomb" Then treasurename = "gas"
        If cmb_treasurelist.SelectedItem = "Monster Pump" Then treasurename = "water"
        If cmb_treasurelist.SelectedItem = "Mystical Disc" Then treasurename = "mojiban"
        If cmb_treasurelist.SelectedItem = "Vorpal Platter" Then treasurename = "futa_a_gold"
        If cmb_treasurelist.SelectedItem = "Taste Sensation" Then treasurename = "futa_a_silver"
        If cmb_treasurelist.SelectedItem = "Lip Service" Then treasurename = "kan_b_gold"
        If cmb_treasurelist.SelectedItem = "Utter Scrap" Then treasurename = "kan_b_silver"
        If cmb_treasurelist.SelectedItem = "Paradoxical Enigma" Then treasurename = "ahiru_head"
        If cmb_treasurelist.SelectedItem = "King of Bugs" Then treasurename = "loozy"
        If cmb_treasurelist.SelectedItem = "Essence of Rage" Then treasurename = "teala_dia_a"
        If cmb_treasurelist.SelectedItem = "Essence of Despair" Then treasurename = "teala_dia_b"
        If cmb_treasurelist.SelectedItem = "Essence of True Love" Then treasurename = "teala_dia_c"
        If cmb_treasurelist.SelectedItem = "Essence of Desire" Then treasurename = "teala_dia_d"
        If cmb_treasurelist.SelectedItem = "Citrus Lump" Then treasurename = "dia_a_red"
        If cmb_treasurelist.SelectedItem = "Behemoth Jaw" Then treasurename = "dia_a_blue"
        If cmb_treasurelist.SelectedItem = "Anxious Sprout" Then treasurename = "dia_a_green"
        If cmb_treasurelist.SelectedItem = "Implement of Toil" Then treasurename = "dia_b_red"
        If cmb_treasurelist.SelectedItem = "Luck Wafer" Then treasurename = "dia_b_blue"
        If cmb_treasurelist.SelectedItem = "Meat of Champions" Then treasurename = "dia_b_green"
        If cmb_treasurelist.SelectedItem = "Talisman of Life" Then treasurename = "dia_c_red"
        If cmb_treasurelist.SelectedItem = "Strife Monolith" Then treasurename = "dia_c_green"
        If cmb_treasurelist.SelectedItem = "Boss Stone" Then treasurename = "dia_c_blue"
        If cmb_treasurelist.SelectedItem = "Toxic Toadstool" Then treasurename = "kinoko_doku"
        If cmb_treasurelist.SelectedItem = "Growshroom" Then treasurename = "kinoko_tubu"
        If cmb_treasurelist.SelectedItem = "Indomitable CPU" Then treasurename = "sinkukan_b"
        If cmb_treasurelist.SelectedItem = "Network Mainbrain" Then treasurename = "sinkukan_c"
        If cmb_treasurelist.SelectedItem = "Repair Juggernaut" Then treasurename = "bolt_l"
        If cmb_treasurelist.SelectedItem = "Exhausted Superstick" Then treasurename = "gum_tape_s"
        If cmb_treasurelist.SelectedItem = "Pastry Wheel" Then treasurename = "baum_kuchen_s"
        If cmb_treasurelist.SelectedItem = "Combustion Berry" Then treasurename = "ichigo_l"
        If cmb_treasurelist.SelectedItem = "Imperative Cookie" Then treasurename = "cookie_m_l"
        If cmb_treasurelist.SelectedItem = "Compelling Cookie" Then treasurename = "cookie_u"
        If cmb_treasurelist.SelectedItem = "Impenetrable Cookie" Then treasurename = "cookie_u_l"
        If cmb_treasurelist.SelectedItem = "Comfort Cookie" Then treasurename = "cookie_s"
        If cmb_treasurelist.SelectedItem = "Succulent Mattress" Then treasurename = "cookie_s_l"
        If cmb_treasurelist.SelectedItem = "Corpulent Nut" Then treasurename = "donguri_l"
        If cmb_treasurelist.SelectedItem = "Alien Billboard" Then treasurename = "fire_helmet"
        If cmb_treasurelist.SelectedItem = "Massage Girdle" Then treasurename = "nut_l"
        If cmb_treasurelist.SelectedItem = "Crystallized Telepathy" Then treasurename = "be_dama_red_l"
        If cmb_treasurelist.SelectedItem = "Crystallized Telekinesis" Then treasurename = "be_dama_yellow_l"
        If cmb_treasurelist.SelectedItem = "Crystallized Clairvoyance" Then treasurename = "be_dama_blue_l"
        If cmb_treasurelist.SelectedItem = "Eternal Emerald Eye" Then treasurename = "diamond_red_l"
        If cmb_treasurelist.SelectedItem = "Tear Stone" Then treasurename = "diamond_blue_l"
        If cmb_treasurelist.SelectedItem = "Crystal Clover" Then treasurename = "diamond_green_l"
        If cmb_treasurelist.SelectedItem = "Danger Chime" Then treasurename = "bell_red"
        If cmb_treasurelist.SelectedItem = "Sulking Antenna" Then treasurename = "bell_blue"
        If cmb_treasurelist.SelectedItem = "Spouse Alert" Then treasurename = "bell_yellow"
        If cmb_treasurelist.SelectedItem = "Master's Instrument" Then treasurename = "bane_red"
        If cmb_treasurelist.SelectedItem = "Extreme Perspirator" Then treasurename = "bane_blue"
        If cmb_treasurelist.SelectedItem = "Pilgrim Bulb" Then treasurename = "bane_yellow"
        If cmb_treasurelist.SelectedItem = "Stone of Glory" Then treasurename = "juji_key_fc"
        If cmb_treasurelist.SelectedItem = "Furious Adhesive" Then treasurename = "tape_red"
        If cmb_treasurelist.SelectedItem = "Quenching Emblem" Then treasurename = "tape_yellow"
        If cmb_treasurelist.SelectedItem = "Flame of Tomorrow" Then treasurename = "tape_blue"
        If cmb_treasurelist.SelectedItem = "Love Nugget" Then treasurename = "leaf_normal"
        If cmb_treasurelist.SelectedItem = "Child of the Earth" Then treasurename = "leaf_yellow"
        If cmb_treasurelist.SelectedItem = "Disguised Delicacy" Then treasurename = "leaf_kare"
        If cmb_treasurelist.SelectedItem = "Proton AA" Then treasurename = "denchi_3_red"
        If cmb_treasurelist.SelectedItem = "Fuel Reservoir" Then treasurename = "denchi_3_black"
        If cmb_treasurelist.SelectedItem = "Optical Illustration" Then treasurename = "denchi_2_red"
        If cmb_treasurelist.SelectedItem = "Durable Energy Cell" Then treasurename = "denchi_2_black"
        If cmb_treasurelist.SelectedItem = "Courage Reactor" Then treasurename = "denchi_1_red"
        If cmb_treasurelist.SelectedItem = "Thirst Activator" Then treasurename = "denchi_1_black"
        If cmb_treasurelist.SelectedItem = "Harmonic Synthesizer" Then treasurename = "castanets"
        If cmb_treasurelist.SelectedItem = "Merciless Extractor" Then treasurename = "otama"
        If cmb_treasurelist.SelectedItem = "Remembered Old Buddy" Then treasurename = "robot_head"
        If cmb_treasurelist.SelectedItem = "Fond Gyro Block" Then treasurename = "j_block_red"
        If cmb_treasurelist.SelectedItem = "Memorable Gyro Block" Then treasurename = "j_block_yellow"
        If cmb_treasurelist.SelectedItem = "Lost Gyro Block" Then treasurename = "j_block_green"
        If cmb_treasurelist.SelectedItem = "Favorite Gyro Block" Then treasurename = "j_block_blue"
        If cmb_treasurelist.SelectedItem = "Treasured Gyro Block" Then treasurename = "j_block_white"
        If cmb_treasurelist.SelectedItem = "Fortified Delicacy" Then treasurename = "akagai"
        If cmb_treasurelist.SelectedItem = "Scrumptious Shell" Then treasurename = "hotate"
        If cmb_treasurelist.SelectedItem = "Memorial Shell" Then treasurename = "sinjyu"
        If cmb_treasurelist.SelectedItem = "Chance Totem" Then treasurename = "donutschoco_s"
        If cmb_treasurelist.SelectedItem = "Dream Architect" Then treasurename = "donutsichigo_s"
        If cmb_treasurelist.SelectedItem = "Spiny Alien Treat" Then treasurename = "donutswhite_s"
        If cmb_treasurelist.SelectedItem = "Spirit Flogger" Then treasurename = "gear_silver"
        If cmb_treasurelist.SelectedItem = "Mirrored Stage" Then treasurename = "compact_make"
        If cmb_treasurelist.SelectedItem = "Enamel Buster" Then treasurename = "chocolate_l"
        If cmb_treasurelist.SelectedItem = "Drought Ender" Then treasurename = "chocoichigo_l"
        If cmb_treasurelist.SelectedItem = "White Goodness" Then treasurename = "chocowhite_l"
        If cmb_treasurelist.SelectedItem = "Salivatrix" Then treasurename = "g_futa_kyodo"
        If cmb_treasurelist.SelectedItem = "Creative Inspiration" Then treasurename = "g_futa_titiyas"
        If cmb_treasurelist.SelectedItem = "Massive Lid" Then treasurename = "g_futa_kyusyu"
        If cmb_treasurelist.SelectedItem = "Happiness Emblem" Then treasurename = "g_futa_sikoku"
        If cmb_treasurelist.SelectedItem = "Survival Ointment" Then treasurename = "g_futa_kajiwara"
        If cmb_treasurelist.SelectedItem = "Mysterious Remains" Then treasurename = "g_futa_koiwai"
        If cmb_treasurelist.SelectedItem = "Dimensional Slicer" Then treasurename = "g_futa_hirosima"
        If cmb_treasurelist.SelectedItem = "Yellow Taste Tyrant" Then treasurename = "g_futa_kyosin"
        If cmb_treasurelist.SelectedItem = "Hypnotic Platter" Then treasurename = "g_futa_sakotani"
        If cmb_treasurelist.SelectedItem = "Gherkin Gate" Then treasurename = "g_futa_daisen"
        If cmb_treasurelist.SelectedItem = "Healing Cask" Then treasurename = "g_futa_hiruzen"
        If cmb_treasurelist.SelectedItem = "Pondering Emblem" Then treasurename = "g_futa_kitaama"
        If cmb_treasurelist.SelectedItem = "Activity Arouser" Then treasurename = "g_futa_nihonraku"
        If cmb_treasurelist.SelectedItem = "Stringent Container" Then treasurename = "kan_maruha"
        If cmb_treasurelist.SelectedItem = "Patience Tester" Then treasurename = "kan_nichiro"
        If cmb_treasurelist.SelectedItem = "Endless Repository" Then treasurename = "kan_iwate"
        If cmb_treasurelist.SelectedItem = "Fruit Guard" Then treasurename = "kan_kyokuyo"
        If cmb_treasurelist.SelectedItem = "Nutrient Silo" Then treasurename = "kan_meidiya"
        If cmb_treasurelist.SelectedItem = "Drone Supplies" Then treasurename = "kan_imuraya"
        If cmb_treasurelist.SelectedItem = "Unknown Merit" Then treasurename = "wadou_kaichin"
        If cmb_treasurelist.SelectedItem = "Seed of Greed" Then treasurename = "kuri"
        If cmb_treasurelist.SelectedItem = "Heavy-Duty Magnetizer" Then treasurename = "uji_jisyaku"
        If cmb_treasurelist.SelectedItem = "Air Brake" Then treasurename = "badminton"
        If cmb_treasurelist.SelectedItem = "Hideous Victual" Then treasurename = "medama_yaki"
        If cmb_treasurelist.SelectedItem = "Emperor Whistle" Then treasurename = "whistle"
        If cmb_treasurelist.SelectedItem = "Brute Knuckles" Then treasurename = "fue_a"
        If cmb_treasurelist.SelectedItem = "Dream Material" Then treasurename = "fue_b"
        If cmb_treasurelist.SelectedItem = "Amplified Amplifier" Then treasurename = "fue_wide"
        If cmb_treasurelist.SelectedItem = "Professional Noisemaker" Then treasurename = "fue_pullout"
        If cmb_treasurelist.SelectedItem = "Stellar Orb" Then treasurename = "light_a"
        If cmb_treasurelist.SelectedItem = "Justice Alloy" Then treasurename = "suit_powerup"
        If cmb_treasurelist.SelectedItem = "Forged Courage" Then treasurename = "suit_fire"
        If cmb_treasurelist.SelectedItem = "Repugnant Appendage" Then treasurename = "dashboots"
        If cmb_treasurelist.SelectedItem = "Prototype Detector" Then treasurename = "radar_a"
        If cmb_treasurelist.SelectedItem = "Five-man Napsack" Then treasurename = "radar_b"
        If cmb_treasurelist.SelectedItem = "Spherical Atlas" Then treasurename = "map"
        If cmb_treasurelist.SelectedItem = "Geographic Projection" Then treasurename = "map02"
        If cmb_treasurelist.SelectedItem = "The Key" Then treasurename = "key"

        ' A drop is written by joining the treasure to the internal name with an underscore, so
        ' "Chappy" with "ahiru" gives "Chappy_ahiru". Each call first reassigns enemyname from the
        ' list. Two calls in a row, as btn_Add_Click makes, therefore still give one suffix as
        ' long as the selection matches a mapping.
        If chk_treasuredrop.Checked Then
            enemyname += "_" + treasurename
        End If

        ' Maps the spawn type index to the digit written into a regular entry: indices 0, 1, 2, 4
        ' and 5 give "0", "1", "8", "5" and "6". Index 3 has no digit here because
        ' cmb_SpawnType_SelectedIndexChanged turns it into a dead-end entry.
        If cmb_SpawnType.SelectedIndex = 0 Then spawnlocation = "0"
        If cmb_SpawnType.SelectedIndex = 1 Then spawnlocation = "1"
        If cmb_SpawnType.SelectedIndex = 2 Then spawnlocation = "8"
        If cmb_SpawnType.SelectedIndex = 4 Then spawnlocation = "5"
        If cmb_SpawnType.SelectedIndex = 5 Then spawnlocation = "6"

        ' Maps the method choice to a prefix written directly before the name. Index 0 gives none,
        ' 1 gives "$", and 2 to 5 give "$2" to "$5". For example, index 2 with "Chappy" yields
        ' "$2Chappy".
        If cmb_method.SelectedIndex = 0 Then method = ""
        If cmb_method.SelectedIndex = 1 Then method = "$"
        If cmb_method.SelectedIndex = 2 Then method = "$2"
        If cmb_method.SelectedIndex = 3 Then method = "$3"
        If cmb_method.SelectedIndex = 4 Then method = "$4"
        If cmb_method.SelectedIndex = 5 Then method = "$5"

        ' NumericUpDown.Value is a Decimal and is converted to Integer on assignment. With
        ' treasure drop checked, the count reads 1 because the checkbox handler sets the box to 1
        ' and locks it.
        weightvalue = num_weight.Value
        count = num_count.Value
    End Sub

    ''' <summary>
    ''' Incremented once per stored entry through IndexWork. No handler in this class lowers or
    ''' resets it.
    ''' </summary>
    Dim IndexCounter As Integer = 0
    Dim IndexInfo As Integer
    ''' <summary>
    ''' Called from btn_Add_Click after the entry text is built and before it is stored in either
    ''' list.
    ''' </summary>
    Sub IndexWork()
        'increases the counter by 1 whenever called
        IndexCounter += 1
        'identifies the count of items in the enemy list
        Dim ListCount As Integer = lst_Enemies.Items.Count
        Dim min As Integer = Integer.MaxValue
        Dim max As Integer = Integer.MinValue
    End Sub

    ''' <summary>
    ''' This form's own tally of regular entry types. It goes up by one per regular add, down by the
    ''' number of rows removed, and back to zero in the clear handler. It moves in step with
    ''' Form1.enemyCountType but is kept separately.
    ''' </summary>
    Public countType As Integer = 0
    Dim spawnlocationnew As String
    Dim methodnew As String
    ''' <summary>
    ''' Source of the CCID number in each entry. It rises by one on every Add click before any check
    ''' runs, and nothing here lowers it, not even clearing. A click rejected for a missing name
    ''' therefore still uses up a number.
    ''' </summary>
    Public versionCount As Integer = 0
    Dim FullName As String
    ''' <summary>
    ''' Text of all regular entries added through this form, each followed by CRLF. Form1.Enemy is
    ''' overwritten with it after each add, and removal deletes an entry's text plus CRLF from both
    ''' strings.
    ''' </summary>
    Public EnemyCode As String
    ''' <summary>
    ''' The same kind of accumulation for dead-end entries, copied into Form1.DEenemy after each
    ''' dead-end add. The handlers in this class only ever append to it.
    ''' </summary>
    Public DeadEndCode As String
    ''' <summary>
    ''' Formats the fields into NewEnemy. It calls Determination itself, so the fields are fresh
    ''' even without a prior read. Count and weight are concatenated as text with no separator:
    ''' count 2 with weight 5 gives "25", and count 10 with weight 0 gives "100".
    ''' </summary>
    Sub CodeDetermination()
        Determination()


        ' Dead-end format: a "0" line, the entry line, then "1" with the CCID. With prefix "$",
        ' name "Chappy", count 2, weight 5 and versionCount 3, the result is "0", "$Chappy 25" and
        ' "1 # CCID: 3" on three CRLF-separated lines. spawnlocation is not used in this format.
        If chk_deadEnd.Checked Then
            NewEnemy = "0" & vbCrLf & method & enemyname & " " & count & weightvalue & vbCrLf & "1" & " # CCID: " & versionCount
        Else
            ' Spawn index 5 leaves out the weight. The same inputs with spawn index 5 give
            ' "$Chappy 2" and then "6 # CCID: 3".
            If cmb_SpawnType.SelectedIndex = 5 Then
                NewEnemy = method & enemyname & " " & count & vbCrLf & spawnlocation & " # CCID: " & versionCount
            Else
                ' Every other regular spawn type writes count and weight together. For example,
                ' index 0 gives "$Chappy 25" and then "0 # CCID: 3".
                NewEnemy = method & enemyname & " " & count & weightvalue & vbCrLf & spawnlocation & " # CCID: " & versionCount
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds an entry, stores it on Form1 and on this form, then moves the enemy and treasure
    ''' lists to their next items. Repeated clicks therefore walk down the lists one entry at a
    ''' time.
    ''' </summary>
    Public Sub btn_Add_Click(sender As Object, e As EventArgs) Handles btn_Add.Click
        ' Incremented before validation, so each click gets a new CCID whether or not an entry
        ' ends up stored.
        versionCount += 1
        ' Fills the fields so the Nothing checks below see the current selection.
        ' CodeDetermination reads the inputs again when it builds the text.
        Determination()
        If chk_treasuredrop.Checked Then
            ' A requested drop with no resolved treasure disables Add for later clicks. This click
            ' still goes on to the enemyname check below.
            If treasurename Is Nothing Then
                btn_Add.Enabled = False
            Else
            End If
        End If
        ' Nothing means no list selection has matched a mapping so far. Add stays disabled until
        ' the enemy list's selection changes, because that list's change handler re-enables the
        ' button.
        If enemyname Is Nothing Then
            btn_Add.Enabled = False
        Else
            CodeDetermination()

            If chk_treasuredrop.Checked Then
                ' The count is locked to 1 while drops are on, so this adds one for each entry
                ' that carries a treasure.
                Form1.DropTreasureCount += count
                ' Moving the treasure list fires its change handler, which updates treasurename.
                ' At the last item the list stays put, so the next add repeats that treasure.
                If cmb_treasurelist.SelectedIndex = cmb_treasurelist.Items.Count - 1 Then

                Else
                    cmb_treasurelist.SelectedIndex += 1
                End If
            End If
            IndexWork()

            ' Dead-end entries go into Form1's separate dead-end lists and text, and they leave
            ' the regular type and total counters untouched.
            If chk_deadEnd.Checked Then
                ' Form1's dead-end list and its count list each get one row, so row N of both
                ' refers to the same entry.
                Form1.lst_DEenemies.Items.Add(NewEnemy)
                Form1.lst_DEenemyCount.Items.Add(count)
                ' This form's list is rebuilt from Form1's rather than appended to, so both lists
                ' end up with identical rows in the same order.
                lst_DEenemies.Items.Clear()
                For Each li In Form1.lst_DEenemies.Items
                    lst_DEenemies.Items.Add(li)
                Next
                ' Appends the entry plus CRLF and republishes the whole dead-end text to
                ' Form1.DEenemy.
                DeadEndCode = DeadEndCode + NewEnemy + vbCrLf
                Form1.DEenemy = DeadEndCode
                ' Counts dead-end entries on Form1. Nothing in this class lowers it.
                Form1.DEcount += 1
            Else
                ' Form1's regular list and its count list each gain one row. btn_RemoveEnemy_Click
                ' depends on these rows lining up with this form's lst_Enemies.
                Form1.lst_Enemies.Items.Add(NewEnemy)
                Form1.lst_enemyCount.Items.Add(count)
                ' Types counts entries and Total sums their counts. For example, two adds with
                ' counts 3 and 1 give "2 Types" and "4 Total".
                Form1.enemyCountType += 1
                Form1.enemyCountTotal += count
                countType += 1
                Form1.lbl_enemycounts.Text = Form1.enemyCountType & " Types"

                Form1.lbl_enemytotal.Text = Form1.enemyCountTotal & " Total"
                ' This form's label shows Form1's type counter rather than countType, so both
                ' forms display the same number.
                lbl_enemycounts.Text = Form1.enemyCountType & " Types"
                ' Rebuilt from Form1's list for the same reason as the dead-end copy above, which
                ' keeps the row alignment that removal relies on.
                lst_Enemies.Items.Clear()
                For Each li In Form1.lst_Enemies.Items
                    lst_Enemies.Items.Add(li)
                Next
                ' Appends the entry plus CRLF and republishes the whole regular text to
                ' Form1.Enemy, replacing what was there before.
                EnemyCode = EnemyCode + NewEnemy + vbCrLf
                Form1.Enemy = EnemyCode

                ' Cleared once stored. The dead-end branch leaves NewEnemy holding its last entry.
                NewEnemy = ""
            End If
            ' The enemy list advances on every stored entry, whichever category was used. The
            ' change fires cmb_enemylist_SelectedIndexChanged, which re-enables Add.
            If cmb_enemylist.SelectedIndex < cmb_enemylist.Items.Count - 1 Then
                cmb_enemylist.SelectedIndex += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows Form1 fully transparent, hides this form at once, and fades Form1 in on a timer that
    ''' keeps running after this method returns.
    ''' </summary>
    Private Sub btn_Done_Click(sender As Object, e As EventArgs) Handles btn_Done.Click

        ' Opacity is set before Visible, so Form1 appears transparent instead of showing at full
        ' strength first.
        Form1.Opacity = 0
        Form1.Visible = True

        ' ticksLeft is captured by the lambda below, so each tick's decrement changes this same
        ' local across ticks.
        Dim fadeTimer As New Timer
        Dim ticksLeft As Integer
        ' With ticksLeft = 1, the first tick (after about 20 ms) starts the fade. After that,
        ' ticksLeft only goes negative, so this outer handler does nothing more.
        ticksLeft = 1
        fadeTimer.Interval = 20
        ' The timer starts before its handler is attached. Its ticks are raised on the UI thread,
        ' so none can run until this click handler returns, and by then the handler is in place.
        fadeTimer.Start()

        AddHandler fadeTimer.Tick,
        Sub()
            ticksLeft -= 1
            If ticksLeft = 0 Then

                ' Stopping and restarting resets the interval countdown. The second handler added
                ' below then runs on the same timer alongside the first.
                fadeTimer.Stop()
                fadeTimer.Interval = 20
                fadeTimer.Start()

                AddHandler fadeTimer.Tick,
                Sub()
                    ' Each tick raises opacity by 0.1, so Form1 needs about ten ticks, roughly 200
                    ' ms, to become opaque. Once it reads 1, the timer stops, this form is hidden
                    ' and Form1's Add button is enabled again.
                    Form1.Opacity += 0.1
                    If Form1.Opacity = 1 Then

                        fadeTimer.Stop()
                        ' Hides this form again. It was already hidden when the Done click
                        ' returned.
                        Me.Visible = False
                        Form1.btn_AddEnemy.Enabled = True

                    End If
                End Sub
            End If
        End Sub


        ' Done is disabled and this form hidden right away, while the fade carries on through the
        ' timer.
        btn_Done.Enabled = False
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' A treasure drop forces a count of 1 and locks the count box. Unchecking unlocks the box but
    ''' leaves its value at 1 until the user changes it.
    ''' </summary>
    Private Sub chk_treasuredrop_CheckedChanged(sender As Object, e As EventArgs) Handles chk_treasuredrop.CheckedChanged
        If chk_treasuredrop.Checked = True Then
            cmb_treasurelist.Enabled = True
            num_count.Value = 1
            num_count.Enabled = False
        Else
            cmb_treasurelist.Enabled = False
            num_count.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Selecting the first item of each list gives SelectedItem a value, so Determination can find
    ''' a match on the first Add. Setting the spawn type also runs its change handler, which clears
    ''' the dead-end checkboxes.
    ''' </summary>
    Private Sub AddEnemy_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmb_enemylist.SelectedIndex = 0
        cmb_plantlist.SelectedIndex = 0
        cmb_treasurelist.SelectedIndex = 0
        cmb_method.SelectedIndex = 0
        cmb_SpawnType.SelectedIndex = 0
        cmb_objlist.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Resets the regular entry state on Form1 and on the default AddEnemy instance: lists,
    ''' counters, labels and accumulated text. Dead-end lists and text, DropTreasureCount and
    ''' versionCount keep their values, so CCIDs keep rising after a clear.
    ''' </summary>
    Private Sub btn_EnemyClear_Click(sender As Object, e As EventArgs)
        Form1.lst_Enemies.Items.Clear()
        Form1.lst_enemyCount.Items.Clear()
        ' My.Forms.AddEnemy is this form's default instance. These changes land on Me only when Me
        ' is that instance.
        My.Forms.AddEnemy.lst_Enemies.Items.Clear()
        Form1.enemyCountTotal = 0
        Form1.enemyCountType = 0
        Form1.lbl_enemycounts.Text = Form1.enemyCountType & " Types"
        Form1.lbl_enemytotal.Text = Form1.enemyCountTotal & " Total"
        Form1.btn_RemoveEnemy.Enabled = False
        Form1.Enemy = ""
        My.Forms.AddEnemy.NewEnemy = ""
        My.Forms.AddEnemy.EnemyCode = ""
        My.Forms.AddEnemy.countType = 0
        ' Copies Form1's freshly reset label text, "0 Types".
        My.Forms.AddEnemy.lbl_enemycounts.Text = Form1.lbl_enemycounts.Text
    End Sub

    ''' <summary>
    ''' Re-enables Add, which btn_Add_Click disables on a missing name. btn_Add_Click's own advance
    ''' of this list also fires this handler.
    ''' </summary>
    Private Sub cmb_enemylist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_enemylist.SelectedIndexChanged
        btn_Add.Enabled = True
    End Sub

    ''' <summary>
    ''' Removes the rows selected in this form's list from both regular lists, from Form1's count
    ''' list and from both accumulated texts, and adjusts the type and total counters.
    ''' </summary>
    Private Sub btn_RemoveEnemy_Click(sender As Object, e As EventArgs)
        ' The counts are taken before the loop because removing items empties SelectedItems. Each
        ' selected entry lowers the total by its own count, read in the loop below.
        Form1.enemyCountType -= lst_Enemies.SelectedItems.Count
        countType -= lst_Enemies.SelectedItems.Count

        ' Walks the selection from last to first. Each removal then shifts only rows after the one
        ' removed, so the lower selected indices still to be visited stay valid.
        For i = lst_Enemies.SelectedItems.Count - 1 To 0 Step -1
            ' Form1's count list is on the same rows as both enemy lists.
            Form1.enemyCountTotal -= Form1.lst_enemyCount.Items(lst_Enemies.SelectedIndices(i))
            Form1.lst_enemyCount.Items.RemoveAt(lst_Enemies.SelectedIndices(i))
            ' Replace deletes every occurrence of the entry's text followed by CRLF, in this
            ' form's text and in Form1's.
            EnemyCode = EnemyCode.Replace(lst_Enemies.SelectedItems(i) & vbCrLf, "")
            Form1.Enemy = Form1.Enemy.Replace(lst_Enemies.SelectedItems(i) & vbCrLf, "")
            ' Items.Remove drops the first row equal to the entry text, which is the matching row
            ' because both lists hold the same rows in the same order.
            Form1.lst_Enemies.Items.Remove(lst_Enemies.SelectedItems(i))
            ' This form's row is removed last, because once it is gone SelectedItems(i) and
            ' SelectedIndices(i) no longer return it for the steps above.
            lst_Enemies.Items.Remove(lst_Enemies.SelectedItems(i))
        Next
        Form1.lbl_enemycounts.Text = Form1.enemyCountType & " Types"
        Form1.lbl_enemytotal.Text = Form1.enemyCountTotal & " Total"
        ' Shows Form1's counter on this form too, as the add handler does.
        lbl_enemycounts.Text = Form1.enemyCountType & " Types"
        ' Clears Form1's selection, since the rows it pointed at may no longer exist.
        Form1.lst_Enemies.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Keeps treasurename in step with the treasure list as soon as it changes, including when
    ''' btn_Add_Click advances it. Determination maps the selection again on each add, and that
    ''' result is what goes into the entry.
    ''' </summary>
    Private Sub cmb_treasurelist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_treasurelist.SelectedIndexChanged
        If cmb_treasurelist.SelectedItem = "Rubber Ugly" Then treasurename = "ahiru"
        If cmb_treasurelist.SelectedItem = "Insect Condo" Then treasurename = "apple"
        If cmb_treasurelist.SelectedItem = "Meat Satchel" Then treasurename = "apple_blue"
        If cmb_treasurelist.SelectedItem = "Coiled Launcher" Then treasurename = "bane"
        If cmb_treasurelist.SelectedItem = "Confection Hoop" Then treasurename = "baum_kuchen"
        If cmb_treasurelist.SelectedItem = "Omniscient Sphere" Then treasurename = "be_dama_red"
        If cmb_treasurelist.SelectedItem = "Love Sphere" Then treasurename = "be_dama_yellow"
        If cmb_treasurelist.SelectedItem = "Mirth Sphere" Then treasurename = "be_dama_blue"
        If cmb_treasurelist.SelectedItem = "Maternal Sculpture" Then treasurename = "bell"
        If cmb_treasurelist.SelectedItem = "Stupendous Lens" Then treasurename = "bey_goma"
        If cmb_treasurelist.SelectedItem = "Leviathan Feather" Then treasurename = "bird_hane"
        If cmb_treasurelist.SelectedItem = "Superstrong Stabilizer" Then treasurename = "bolt"
        If cmb_treasurelist.SelectedItem = "Space Wave Receiver" Then treasurename = "channel"
        If cmb_treasurelist.SelectedItem = "Joy Receptacle" Then treasurename = "chess_king_black"
        If cmb_treasurelist.SelectedItem = "Worthless Statue" Then treasurename = "chess_king_white"
        If cmb_treasurelist.SelectedItem = "Priceless Statue" Then treasurename = "chess_queen_black"
        If cmb_treasurelist.SelectedItem = "Triple Sugar Threat" Then treasurename = "chess_queen_white"
        If cmb_treasurelist.SelectedItem = "King of Sweets" Then treasurename = "chocolate"
        If cmb_treasurelist.SelectedItem = "Diet Doomer" Then treasurename = "chocoichigo"
        If cmb_treasurelist.SelectedItem = "Pale Passion" Then treasurename = "chocowhite"
        If cmb_treasurelist.SelectedItem = "Boom Cone" Then treasurename = "compact"
        If cmb_treasurelist.SelectedItem = "Bug Bait" Then treasurename = "cookie"
        If cmb_treasurelist.SelectedItem = "Milk Tub" Then treasurename = "creap"
        If cmb_treasurelist.SelectedItem = "Petrified Heart" Then treasurename = "diamond_red"
        If cmb_treasurelist.SelectedItem = "Regal Diamond" Then treasurename = "diamond_blue"
        If cmb_treasurelist.SelectedItem = "Princess Pearl" Then treasurename = "diamond_green"
        If cmb_treasurelist.SelectedItem = "Silencer" Then treasurename = "doll"
        If cmb_treasurelist.SelectedItem = "Armored Nut" Then treasurename = "donguri"
        If cmb_treasurelist.SelectedItem = "Chocolate Cushion" Then treasurename = "donutschoco"
        If cmb_treasurelist.SelectedItem = "Sweet Dreamer" Then treasurename = "donutsichigo"
        If cmb_treasurelist.SelectedItem = "Cosmic Archive" Then treasurename = "donutswhite"
        If cmb_treasurelist.SelectedItem = "Cupid's Grenade" Then treasurename = "flower_red"
        If cmb_treasurelist.SelectedItem = "Science Project" Then treasurename = "flower_blue"
        If cmb_treasurelist.SelectedItem = "Manual Honer" Then treasurename = "toy_gentle"
        If cmb_treasurelist.SelectedItem = "Broken Food Master" Then treasurename = "toy_lady"
        If cmb_treasurelist.SelectedItem = "Sud Generator" Then treasurename = "toy_dog"
        If cmb_treasurelist.SelectedItem = "Wiggle Noggin" Then treasurename = "toy_cat"
        If cmb_treasurelist.SelectedItem = "Omega Flywheel" Then treasurename = "gear"
        If cmb_treasurelist.SelectedItem = "Lustrous Element" Then treasurename = "gold_medal"
        If cmb_treasurelist.SelectedItem = "Superstick Textile" Then treasurename = "gum_tape"
        If cmb_treasurelist.SelectedItem = "Possessed Squash" Then treasurename = "halloween"
        If cmb_treasurelist.SelectedItem = "Gyroid Bust" Then treasurename = "haniwa"
        If cmb_treasurelist.SelectedItem = "Sunseed Berry" Then treasurename = "ichigo"
        If cmb_treasurelist.SelectedItem = "Glee Spinner" Then treasurename = "juji_key"
        If cmb_treasurelist.SelectedItem = "Decorative Goo" Then treasurename = "kan"
        If cmb_treasurelist.SelectedItem = "Anti-hiccup Fungus" Then treasurename = "kinoko"
        If cmb_treasurelist.SelectedItem = "Crystal King" Then treasurename = "kouseki_suisyou"
        If cmb_treasurelist.SelectedItem = "Fossilized Ursidae" Then treasurename = "kumakibori"
        If cmb_treasurelist.SelectedItem = "Time Capsule" Then treasurename = "locket"
        If cmb_treasurelist.SelectedItem = "Olimarnite Shell" Then treasurename = "makigai"
        If cmb_treasurelist.SelectedItem = "Conifer Spire" Then treasurename = "matu_bokkuri"
        If cmb_treasurelist.SelectedItem = "Abstract Masterpiece" Then treasurename = "milk_cap"
        If cmb_treasurelist.SelectedItem = "Arboreal Frippery" Then treasurename = "momiji_normal"
        If cmb_treasurelist.SelectedItem = "Onion Replica" Then treasurename = "momiji_kare"
        If cmb_treasurelist.SelectedItem = "Infernal Vegetable" Then treasurename = "momiji_red"
        If cmb_treasurelist.SelectedItem = "Adamantine Girdle" Then treasurename = "nut"
        If cmb_treasurelist.SelectedItem = "Director of Destiny" Then treasurename = "tatebue"
        If cmb_treasurelist.SelectedItem = "Colossal Fossil" Then treasurename = "saru_head"
        If cmb_treasurelist.SelectedItem = "Invigorator" Then treasurename = "sensya"
        If cmb_treasurelist.SelectedItem = "Vacuum Processor" Then treasurename = "sinkukan"
        If cmb_treasurelist.SelectedItem = "Mirrored Element" Then treasurename = "silver_medal"
        If cmb_treasurelist.SelectedItem = "Nouveau Table" Then treasurename = "tel_dial"
        If cmb_treasurelist.SelectedItem = "Pink Menace" Then treasurename = "toy_ring_a_red"
        If cmb_treasurelist.SelectedItem = "Frosty Bauble" Then treasurename = "toy_ring_a_blue"
        If cmb_treasurelist.SelectedItem = "Gemstar Husband" Then treasurename = "toy_ring_a_green"
        If cmb_treasurelist.SelectedItem = "Gemstar Wife" Then treasurename = "toy_ring_b_red"
        If cmb_treasurelist.SelectedItem = "Universal Com" Then treasurename = "toy_ring_b_blue"
        If cmb_treasurelist.SelectedItem = "Joyless Jewel" Then treasurename = "toy_ring_b_green"
        If cmb_treasurelist.SelectedItem = "Fleeting Art Form" Then treasurename = "toy_ring_c_red"
        If cmb_treasurelist.SelectedItem = "Innocence Lost" Then treasurename = "toy_ring_c_green"
        If cmb_treasurelist.SelectedItem = "Icon of Progress" Then treasurename = "toy_ring_c_blue"
        If cmb_treasurelist.SelectedItem = "Unspeakable Wonder" Then treasurename = "toy_teala"
        If cmb_treasurelist.SelectedItem = "Aquatic Mine" Then treasurename = "turi_uki"
        If cmb_treasurelist.SelectedItem = "Temporal Mechanism" Then treasurename = "watch"
        If cmb_treasurelist.SelectedItem = "Essential Furnishing" Then treasurename = "Xmas_item"
        If cmb_treasurelist.SelectedItem = "Flame Tiller" Then treasurename = "yoyo_red"
        If cmb_treasurelist.SelectedItem = "Doomsday Apparatus" Then treasurename = "yoyo_yellow"
        If cmb_treasurelist.SelectedItem = "Impediment Scourge" Then treasurename = "yoyo_blue"
        If cmb_treasurelist.SelectedItem = "Future Orb" Then treasurename = "flask"
        If cmb_treasurelist.SelectedItem = "Shock Therapist" Then treasurename = "elec"
        If cmb_treasurelist.SelectedItem = "Flare Cannon" Then treasurename = "fire"
        If cmb_treasurelist.SelectedItem = "Comedy Bomb" Then treasurename = "gas"
        If cmb_treasurelist.SelectedItem = "Monster Pump" Then treasurename = "water"
        If cmb_treasurelist.SelectedItem = "Mystical Disc" Then treasurename = "mojiban"
        If cmb_treasurelist.SelectedItem = "Vorpal Platter" Then treasurename = "futa_a_gold"
        If cmb_treasurelist.SelectedItem = "Taste Sensation" Then treasurename = "futa_a_silver"
        If cmb_treasurelist.SelectedItem = "Lip Service" Then treasurename = "kan_b_gold"
        If cmb_treasurelist.SelectedItem = "Utter Scrap" Then treasurename = "kan_b_silver"
        If cmb_treasurelist.SelectedItem = "Paradoxical Enigma" Then treasurename = "ahiru_head"
        If cmb_treasurelist.SelectedItem = "King of Bugs" Then treasurename = "loozy"
        If cmb_treasurelist.SelectedItem = "Essence of Rage" Then treasurename = "teala_dia_a"
        If cmb_treasurelist.SelectedItem = "Essence of Despair" Then treasurename = "teala_dia_b"
        If cmb_treasurelist.SelectedItem = "Essence of True Love" Then treasurename = "teala_dia_c"
        If cmb_treasurelist.SelectedItem = "Essence of Desire" Then treasurename = "teala_dia_d"
        If cmb_treasurelist.SelectedItem = "Citrus Lump" Then treasurename = "dia_a_red"
        If cmb_treasurelist.SelectedItem = "Behemoth Jaw" Then treasurename = "dia_a_blue"
        If cmb_treasurelist.SelectedItem = "Anxious Sprout" Then treasurename = "dia_a_green"
        If cmb_treasurelist.SelectedItem = "Implement of Toil" Then treasurename = "dia_b_red"
        If cmb_treasurelist.SelectedItem = "Luck Wafer" Then treasurename = "dia_b_blue"
        If cmb_treasurelist.SelectedItem = "Meat of Champions" Then treasurename = "dia_b_green"
        If cmb_treasurelist.SelectedItem = "Talisman of Life" Then treasurename = "dia_c_red"
        If cmb_treasurelist.SelectedItem = "Strife Monolith" Then treasurename = "dia_c_green"
        If cmb_treasurelist.SelectedItem = "Boss Stone" Then treasurename = "dia_c_blue"
        If cmb_treasurelist.SelectedItem = "Toxic Toadstool" Then treasurename = "kinoko_doku"
        If cmb_treasurelist.SelectedItem = "Growshroom" Then treasurename = "kinoko_tubu"
        If cmb_treasurelist.SelectedItem = "Indomitable CPU" Then treasurename = "sinkukan_b"
        If cmb_treasurelist.SelectedItem = "Network Mainbrain" Then treasurename = "sinkukan_c"
        If cmb_treasurelist.SelectedItem = "Repair Juggernaut" Then treasurename = "bolt_l"
        If cmb_treasurelist.SelectedItem = "Exhausted Superstick" Then treasurename = "gum_tape_s"
        If cmb_treasurelist.SelectedItem = "Pastry Wheel" Then treasurename = "baum_kuchen_s"
        If cmb_treasurelist.SelectedItem = "Combustion Berry" Then treasurename = "ichigo_l"
        If cmb_treasurelist.SelectedItem = "Imperative Cookie" Then treasurename = "cookie_m_l"
        If cmb_treasurelist.SelectedItem = "Compelling Cookie" Then treasurename = "cookie_u"
        If cmb_treasurelist.SelectedItem = "Impenetrable Cookie" Then treasurename = "cookie_u_l"
        If cmb_treasurelist.SelectedItem = "Comfort Cookie" Then treasurename = "cookie_s"
        If cmb_treasurelist.SelectedItem = "Succulent Mattress" Then treasurename = "cookie_s_l"
        If cmb_treasurelist.SelectedItem = "Corpulent Nut" Then treasurename = "donguri_l"
    End Sub

    ''' <summary>
    ''' Explains that the treasure list moves to the next item after each add while the user can
    ''' still pick an earlier one.
    ''' </summary>
    Private Sub btn_TreasureListHelp_Click(sender As Object, e As EventArgs) Handles btn_TreasureListHelp.Click
        MsgBox("Do not duplicate treasures! You *can* but you run the risk of your sublevel crashing. To avoid this in the future, this software will be able to keep track of all treasures, but for now just keep an eye on the treasure you're adding!" & vbCrLf & vbCrLf & "NOTE: Every time you add your enemy, the treasure list will go to the next treasure, but you can still select the previous one.")
    End Sub

    ''' <summary>
    ''' Explains why dead-end entries go into their own list and text with a different format from
    ''' regular entries.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("The reason normal objects are separated from objects specifically spawning in dead ends is because the cave's generation file actually divides these into different sections. Not only that but enemies spawning in dead ends also don't use the same format as others, therefore they do not add to the object count {f002}.")
    End Sub

    ''' <summary>
    ''' The three radio handlers run the same checks, and a switch fires the handler of both the
    ''' unchecked and the newly checked button. Each resolves to the state of whichever button is
    ''' now checked, so the outcome does not depend on which handler runs last.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            ' Selecting enemies re-enables the drop box but leaves the treasure list disabled
            ' until the box is checked again.
            cmb_enemylist.Enabled = True
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = False
            chk_treasuredrop.Enabled = True
        ElseIf RadioButton2.Checked Then
            cmb_enemylist.Enabled = False
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        ElseIf RadioButton3.Checked Then
            cmb_enemylist.Enabled = False
            cmb_plantlist.Enabled = False
            cmb_objlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Index 3 is the dead-end spawn type. It checks chk_deadEnd, which sends the next add to the
    ''' dead-end branch, and it is the only index that enables chk_treasuredeadend. Any other index
    ''' unchecks both boxes.
    ''' </summary>
    Private Sub cmb_SpawnType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_SpawnType.SelectedIndexChanged
        If cmb_SpawnType.SelectedIndex = 3 Then
            chk_deadEnd.Checked = True
            chk_treasuredeadend.Enabled = True
        Else
            chk_deadEnd.Checked = False
            chk_treasuredeadend.Checked = False
            chk_treasuredeadend.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same checks as RadioButton1_CheckedChanged, so one switch leaves the same state whichever
    ''' handler runs last.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton1.Checked Then
            cmb_enemylist.Enabled = True
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = False
            chk_treasuredrop.Enabled = True
        ElseIf RadioButton2.Checked Then
            cmb_enemylist.Enabled = False
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        ElseIf RadioButton3.Checked Then
            cmb_enemylist.Enabled = False
            cmb_plantlist.Enabled = False
            cmb_objlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the other two radio handlers, for the same reason.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton1.Checked Then
            cmb_enemylist.Enabled = True
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = False
            chk_treasuredrop.Enabled = True
        ElseIf RadioButton2.Checked Then
            cmb_enemylist.Enabled = False
            cmb_objlist.Enabled = False
            cmb_plantlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        ElseIf RadioButton3.Checked Then
            cmb_enemylist.Enabled = False
            cmb_plantlist.Enabled = False
            cmb_objlist.Enabled = True
            chk_treasuredrop.Enabled = False
            chk_treasuredrop.Checked = False
            cmb_treasurelist.Enabled = False
        End If
    End Sub
End Class
End Namespace
#Enable Warning BC42353, BC42016
