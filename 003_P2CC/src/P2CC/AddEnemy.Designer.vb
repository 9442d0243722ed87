Namespace P2CC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddEnemy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddEnemy))
        Me.cmb_enemylist = New System.Windows.Forms.ComboBox()
        Me.btn_Add = New System.Windows.Forms.Button()
        Me.cmb_SpawnType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.num_weight = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.num_count = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmb_method = New System.Windows.Forms.ComboBox()
        Me.btn_Done = New System.Windows.Forms.Button()
        Me.chk_treasuredrop = New System.Windows.Forms.CheckBox()
        Me.cmb_treasurelist = New System.Windows.Forms.ComboBox()
        Me.lbl_enemycounts = New System.Windows.Forms.Label()
        Me.lst_Enemies = New System.Windows.Forms.ListBox()
        Me.chk_deadEnd = New System.Windows.Forms.CheckBox()
        Me.lst_DEenemies = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_TreasureListHelp = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.cmb_plantlist = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chk_treasuredeadend = New System.Windows.Forms.CheckBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.cmb_objlist = New System.Windows.Forms.ComboBox()
        CType(Me.num_weight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_count, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmb_enemylist
        '
        Me.cmb_enemylist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_enemylist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_enemylist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_enemylist.FormattingEnabled = True
        Me.cmb_enemylist.Items.AddRange(New Object() {"Anode Beetle", "Anode Dweevil", "Antenna Beetle", "Armored Cannon Beetle Larva (Buried)", "Armored Cannon Beetle Larva (Free)", "Beady Long Legs", "Breadbug", "Bulbmin", "Bulborb Larva", "Bumbling Snitchbug", "Burrowing Snagret", "Careening Dirigibug", "Caustic Dweevil", "Cloaking Burrow-nit", "Creeping Chrysanthemum", "Decorated Cannon Beetle", "Doodlebug", "Dwarf Bulbear", "Dwarf Orange Bulborb", "Dwarf Red Bulborb", "Emperor Bulblax", "Empress Bulblax", "Female Sheargrub", "Fiery Blowhog", "Fiery Bulblax", "Fiery Dweevil", "Gatling Groink", "Giant Breadbug", "Greater Spotted Jellyfloat", "Hairy Bulborb", "Hermit Crawmad", "Honeywisp", "Iridescent Flint Beetle", "Iridescent Glint Beetle", "Lesser Spotted Jellyfloat", "Male Sheargrub", "Mamuta", "Man-at-Legs", "Mitite", "Munge Dweevil", "Orange Bulborb", "Pileated Snagret", "Puffy Blowhog", "Raging Long Legs", "Ranging Bloyster", "Ravenous Whiskerpillar", "Red Bulborb", "Segmented Crawbster", "Shearwig", "Skitter Leaf", "Snow Bulborb", "Spotty Bulbear", "Swooping Snitchbug", "Titan Dweevil", "Toady Bloyster", "Unmarked Spectralids", "Volatile Dweevil", "Water Dumple", "Waterwraith", "Watery Blowhog", "Withering Blowhog", "Wogpole", "Wollywog", "Yellow Wollywog"})
        Me.cmb_enemylist.Location = New System.Drawing.Point(111, 13)
        Me.cmb_enemylist.Name = "cmb_enemylist"
        Me.cmb_enemylist.Size = New System.Drawing.Size(268, 21)
        Me.cmb_enemylist.Sorted = True
        Me.cmb_enemylist.TabIndex = 0
        '
        'btn_Add
        '
        Me.btn_Add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Add.Location = New System.Drawing.Point(111, 233)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(268, 64)
        Me.btn_Add.TabIndex = 1
        Me.btn_Add.Text = "Add Enemy"
        Me.btn_Add.UseVisualStyleBackColor = True
        '
        'cmb_SpawnType
        '
        Me.cmb_SpawnType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SpawnType.FormattingEnabled = True
        Me.cmb_SpawnType.Items.AddRange(New Object() {"Enemy Group A", "Enemy Group B", "Enemy Group C (typically boss)", "Dead Ends", "Between Rooms/Dead Ends", "Decorations (typically plants)"})
        Me.cmb_SpawnType.Location = New System.Drawing.Point(111, 95)
        Me.cmb_SpawnType.Name = "cmb_SpawnType"
        Me.cmb_SpawnType.Size = New System.Drawing.Size(268, 21)
        Me.cmb_SpawnType.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(21, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Spawn Location"
        '
        'num_weight
        '
        Me.num_weight.Location = New System.Drawing.Point(111, 149)
        Me.num_weight.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.num_weight.Name = "num_weight"
        Me.num_weight.Size = New System.Drawing.Size(268, 20)
        Me.num_weight.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(64, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Weight"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(70, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Count"
        '
        'num_count
        '
        Me.num_count.Location = New System.Drawing.Point(111, 175)
        Me.num_count.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.num_count.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_count.Name = "num_count"
        Me.num_count.Size = New System.Drawing.Size(268, 20)
        Me.num_count.TabIndex = 9
        Me.num_count.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(26, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Spawn Method"
        '
        'cmb_method
        '
        Me.cmb_method.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_method.FormattingEnabled = True
        Me.cmb_method.Items.AddRange(New Object() {"Normal", "Fall with Pikmin/leader nearby", "Fall with Pikmin nearby (ignore leaders)", "Fall with leader nearby (ignore Pikmin)", "Fall if Pikmin carry nearby", "Fall if purple Pikmin causes an earthquake nearby"})
        Me.cmb_method.Location = New System.Drawing.Point(111, 122)
        Me.cmb_method.Name = "cmb_method"
        Me.cmb_method.Size = New System.Drawing.Size(268, 21)
        Me.cmb_method.TabIndex = 12
        '
        'btn_Done
        '
        Me.btn_Done.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Done.Enabled = False
        Me.btn_Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Done.Location = New System.Drawing.Point(12, 233)
        Me.btn_Done.Name = "btn_Done"
        Me.btn_Done.Size = New System.Drawing.Size(94, 64)
        Me.btn_Done.TabIndex = 14
        Me.btn_Done.Text = "Done"
        Me.btn_Done.UseVisualStyleBackColor = True
        '
        'chk_treasuredrop
        '
        Me.chk_treasuredrop.AutoSize = True
        Me.chk_treasuredrop.BackColor = System.Drawing.Color.Transparent
        Me.chk_treasuredrop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_treasuredrop.ForeColor = System.Drawing.Color.White
        Me.chk_treasuredrop.Location = New System.Drawing.Point(388, 15)
        Me.chk_treasuredrop.Name = "chk_treasuredrop"
        Me.chk_treasuredrop.Size = New System.Drawing.Size(99, 17)
        Me.chk_treasuredrop.TabIndex = 15
        Me.chk_treasuredrop.Text = "Drops Treasure"
        Me.chk_treasuredrop.UseVisualStyleBackColor = False
        '
        'cmb_treasurelist
        '
        Me.cmb_treasurelist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_treasurelist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_treasurelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_treasurelist.Enabled = False
        Me.cmb_treasurelist.FormattingEnabled = True
        Me.cmb_treasurelist.Items.AddRange(New Object() {"Abstract Masterpiece", "Activity Arouser", "Adamantine Girdle", "Air Brake", "Alien Billboard", "Amplified Amplifier", "Anti-hiccup Fungus", "Anxious Sprout", "Aquatic Mine", "Arboreal Frippery", "Armored Nut", "Behemoth Jaw", "Boom Cone", "Boss Stone", "Broken Food Master", "Brute Knuckles", "Bug Bait", "Chance Totem", "Child of the Earth", "Chocolate Cushion", "Citrus Lump", "Coiled Launcher", "Colossal Fossil", "Combustion Berry", "Comedy Bomb", "Comfort Cookie", "Compelling Cookie", "Confection Hoop", "Conifer Spire", "Corpulent Nut", "Cosmic Archive", "Courage Reactor", "Creative Inspiration", "Crystal Clover", "Crystal King", "Crystallized Clairvoyance", "Crystallized Telekinesis", "Crystallized Telepathy", "Cupid's Grenade", "Danger Chime", "Decorative Goo", "Diet Doomer", "Dimensional Slicer", "Directory of Destiny", "Disguised Delicacy", "Doomsday Apparatus", "Dream Architect", "Dream Material", "Drone Supplies", "Drought Ender", "Durable Energy Cell", "Emperor Whistle", "Enamel Buster", "Endless Repository", "Essence of Desire", "Essence of Despair", "Essence of Rage", "Essence of True Love", "Essential Furnishing", "Eternal Emerald Eye", "Exhausted Superstick", "Extreme Perspirator", "Favorite Gyro Block", "Five-man Napsack", "Flame of Tomorrow", "Flame Tiller", "Flare Cannon", "Fleeting Art Form", "Fond Gyro Block", "Forged Courage", "Fortified Delicacy", "Fossilized Ursidae", "Frosty Bauble", "Fruit Guard", "Fuel Reservoir", "Furious Adhesive", "Future Orb", "Gemstar Husband", "Gemstar Wife", "Geographic Projection", "Gherkin Gate", "Glee Spinner", "Growshroom", "Gyroid Bust", "Happiness Emblem", "Harmonic Synthesizer", "Healing Cask", "Heavy-Duty Magnetizer", "Hideous Victual", "Hypnotic Platter", "Icon of Progress", "Impediment Scourge", "Impenetrable Cookie", "Imperative Cookie", "Implement of Toil", "Indomitable CPU", "Infernal Vegetable", "Innocence Lost", "Insect Condo", "Invigorator", "Joy Receptacle", "Joyless Jewel", "Justice Alloy", "King of Bugs", "King of Sweets", "Leviathan Feather", "Lip Service", "Lost Gyro Block", "Love Nugget", "Love Sphere", "Luck Wafer", "Lustrous Element", "Manual Honer", "Massage Girdle", "Massive Lid", "Master's Instrument", "Maternal Sculpture", "Meat of Champions", "Meat Satchel", "Memorable Gyro Block", "Memorial Shell", "Merciless Extractor", "Milk Tub", "Mirrored Element", "Mirrored Stage", "Mirth Sphere", "Monster Pump", "Mysterious Remains", "Mystical Disc", "Network Mainbrain", "Nouveau Table", "Nutrient Silo", "Olimarnite Shell", "Omega Flywheel", "Omniscient Sphere", "Onion Replica", "Optical Illustration", "Pale Passion", "Paradoxical Enigma", "Pastry Wheel", "Patience Tester", "Petrified Heart", "Pilgrim Bulb", "Pink Menace", "Pondering Emblem", "Possessed Squash", "Priceless Statue", "Princess Pearl", "Professional Noisemaker", "Proton AA", "Prototype Detector", "Quenching Emblem", "Regal Diamond", "Remembered Old Buddy", "Repair Juggernaut", "Repugnant Appendage", "Rubber Ugly", "Salivatrix", "Science Project", "Scrumptious Shell", "Seed of Greed", "Shock Therapist", "Silencer", "Space Wave Receiver", "Spherical Atlas", "Spiny Alien Treat", "Spirit Flogger", "Spouse Alert", "Stellar Orb", "Stone of Glory", "Strife Monolith", "Stringent Container", "Stupendous Lens", "Succulent Mattress", "Sud Generator", "Sulking Antenna", "Sunseed Berry", "Superstick Textile", "Superstrong Stabilizer", "Survival Ointment", "Sweet Dreamer", "Talisman of Life", "Taste Sensation", "Tear Stone", "Temporal Mechanism", "The Key", "Thirst Activator", "Time Capsule", "Toxic Toadstool", "Treasured Gyro Block", "Triple Sugar Threat", "Universal Com", "Unknown Merit", "Unspeakable Wonder", "Utter Scrap", "Vacuum Processor", "Vorpal Platter", "White Goodness", "Wiggle Noggin", "Worthless Statue", "Yellow Taste Tyrant"})
        Me.cmb_treasurelist.Location = New System.Drawing.Point(388, 40)
        Me.cmb_treasurelist.Name = "cmb_treasurelist"
        Me.cmb_treasurelist.Size = New System.Drawing.Size(236, 21)
        Me.cmb_treasurelist.Sorted = True
        Me.cmb_treasurelist.TabIndex = 16
        '
        'lbl_enemycounts
        '
        Me.lbl_enemycounts.AutoSize = True
        Me.lbl_enemycounts.BackColor = System.Drawing.Color.Transparent
        Me.lbl_enemycounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_enemycounts.ForeColor = System.Drawing.Color.White
        Me.lbl_enemycounts.Location = New System.Drawing.Point(627, 5)
        Me.lbl_enemycounts.Name = "lbl_enemycounts"
        Me.lbl_enemycounts.Size = New System.Drawing.Size(52, 13)
        Me.lbl_enemycounts.TabIndex = 21
        Me.lbl_enemycounts.Text = "0 Types"
        '
        'lst_Enemies
        '
        Me.lst_Enemies.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_Enemies.FormattingEnabled = True
        Me.lst_Enemies.ItemHeight = 16
        Me.lst_Enemies.Location = New System.Drawing.Point(630, 21)
        Me.lst_Enemies.Name = "lst_Enemies"
        Me.lst_Enemies.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lst_Enemies.Size = New System.Drawing.Size(236, 276)
        Me.lst_Enemies.TabIndex = 20
        '
        'chk_deadEnd
        '
        Me.chk_deadEnd.AutoSize = True
        Me.chk_deadEnd.BackColor = System.Drawing.Color.Transparent
        Me.chk_deadEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_deadEnd.ForeColor = System.Drawing.Color.White
        Me.chk_deadEnd.Location = New System.Drawing.Point(507, 80)
        Me.chk_deadEnd.Name = "chk_deadEnd"
        Me.chk_deadEnd.Size = New System.Drawing.Size(74, 17)
        Me.chk_deadEnd.TabIndex = 39
        Me.chk_deadEnd.Text = "Dead End"
        Me.chk_deadEnd.UseVisualStyleBackColor = False
        Me.chk_deadEnd.Visible = False
        '
        'lst_DEenemies
        '
        Me.lst_DEenemies.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_DEenemies.FormattingEnabled = True
        Me.lst_DEenemies.ItemHeight = 16
        Me.lst_DEenemies.Location = New System.Drawing.Point(388, 117)
        Me.lst_DEenemies.Name = "lst_DEenemies"
        Me.lst_DEenemies.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lst_DEenemies.Size = New System.Drawing.Size(236, 180)
        Me.lst_DEenemies.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(385, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Dead End Spawns"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(117, 198)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(253, 32)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "To remove objects; press 'Done' to return" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and remove the" &
    "m at the main menu."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_TreasureListHelp
        '
        Me.btn_TreasureListHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_TreasureListHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_TreasureListHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_TreasureListHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_TreasureListHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_TreasureListHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_TreasureListHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_TreasureListHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_TreasureListHelp.ForeColor = System.Drawing.Color.White
        Me.btn_TreasureListHelp.Image = My.Resources.Resources.info
        Me.btn_TreasureListHelp.Location = New System.Drawing.Point(484, 14)
        Me.btn_TreasureListHelp.Name = "btn_TreasureListHelp"
        Me.btn_TreasureListHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_TreasureListHelp.TabIndex = 68
        Me.btn_TreasureListHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_TreasureListHelp.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(21, 14)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton1.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton1.TabIndex = 69
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Enemy/Boss"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(29, 41)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton2.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton2.TabIndex = 71
        Me.RadioButton2.Text = "Decoration"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'cmb_plantlist
        '
        Me.cmb_plantlist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_plantlist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_plantlist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_plantlist.FormattingEnabled = True
        Me.cmb_plantlist.Items.AddRange(New Object() {"Chiyogami Paper", "Clover", "Common Glowcap", "Dandelion", "Fiddlehead", "Foxtail", "Green Glowstem", "Horsetail", "Large Dying Figwort", "Large Figwort", "Large Shoot", "Margaret", "Red Glowstem", "Seeding Dandelion", "Small Dying Figwort", "Small Figwort", "Small Shoot"})
        Me.cmb_plantlist.Location = New System.Drawing.Point(111, 40)
        Me.cmb_plantlist.Name = "cmb_plantlist"
        Me.cmb_plantlist.Size = New System.Drawing.Size(268, 21)
        Me.cmb_plantlist.Sorted = True
        Me.cmb_plantlist.TabIndex = 70
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = My.Resources.Resources.info
        Me.Button1.Location = New System.Drawing.Point(482, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(19, 19)
        Me.Button1.TabIndex = 72
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'chk_treasuredeadend
        '
        Me.chk_treasuredeadend.AutoSize = True
        Me.chk_treasuredeadend.BackColor = System.Drawing.Color.Transparent
        Me.chk_treasuredeadend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_treasuredeadend.Enabled = False
        Me.chk_treasuredeadend.ForeColor = System.Drawing.Color.White
        Me.chk_treasuredeadend.Location = New System.Drawing.Point(499, 67)
        Me.chk_treasuredeadend.Name = "chk_treasuredeadend"
        Me.chk_treasuredeadend.Size = New System.Drawing.Size(113, 17)
        Me.chk_treasuredeadend.TabIndex = 73
        Me.chk_treasuredeadend.Text = "Only w/ Treasures"
        Me.chk_treasuredeadend.UseVisualStyleBackColor = False
        Me.chk_treasuredeadend.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(50, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton3.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton3.TabIndex = 75
        Me.RadioButton3.Text = "Object"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'cmb_objlist
        '
        Me.cmb_objlist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_objlist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_objlist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_objlist.FormattingEnabled = True
        Me.cmb_objlist.Items.AddRange(New Object() {"Bomb-rock", "Boulder", "Breadbug (Nest Only)", "Crimson Candypop Bud", "Egg", "Electrical Wire", "Fire Geyser", "Gas Pipe", "Golden Candypop Bud", "Hermit Crawmad (Nest Only)", "Ivory Candypop Bud", "Lapis Lazuli Candypop Bud", "Lithopod Boulder", "Queen Candypop Bud", "Violet Candypop Bud", "Waterwraith Rollers"})
        Me.cmb_objlist.Location = New System.Drawing.Point(111, 67)
        Me.cmb_objlist.Name = "cmb_objlist"
        Me.cmb_objlist.Size = New System.Drawing.Size(268, 21)
        Me.cmb_objlist.Sorted = True
        Me.cmb_objlist.TabIndex = 74
        '
        'AddEnemy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.P2CC_BG_blurred2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(879, 309)
        Me.ControlBox = False
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.cmb_objlist)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.chk_treasuredeadend)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_TreasureListHelp)
        Me.Controls.Add(Me.chk_treasuredrop)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.cmb_plantlist)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lst_DEenemies)
        Me.Controls.Add(Me.chk_deadEnd)
        Me.Controls.Add(Me.lbl_enemycounts)
        Me.Controls.Add(Me.lst_Enemies)
        Me.Controls.Add(Me.cmb_treasurelist)
        Me.Controls.Add(Me.btn_Done)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmb_method)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.num_count)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.num_weight)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmb_SpawnType)
        Me.Controls.Add(Me.btn_Add)
        Me.Controls.Add(Me.cmb_enemylist)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddEnemy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P2CC - Add New Entity"
        CType(Me.num_weight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_count, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmb_enemylist As ComboBox
    Friend WithEvents btn_Add As Button
    Friend WithEvents cmb_SpawnType As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents num_weight As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents num_count As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents cmb_method As ComboBox
    Friend WithEvents btn_Done As Button
    Friend WithEvents chk_treasuredrop As CheckBox
    Friend WithEvents cmb_treasurelist As ComboBox
    Friend WithEvents lbl_enemycounts As Label
    Friend WithEvents lst_Enemies As ListBox
    Friend WithEvents chk_deadEnd As CheckBox
    Friend WithEvents lst_DEenemies As ListBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btn_TreasureListHelp As Button
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents cmb_plantlist As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents chk_treasuredeadend As CheckBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents cmb_objlist As ComboBox
End Class
End Namespace
