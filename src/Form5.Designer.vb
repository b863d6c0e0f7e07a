Partial Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.FlagsExtra = New System.Windows.Forms.Label()
        Me.ContainerSlots = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.InfluenceTheme1 = New Armor_Creator.InfluenceTheme()
        Me.pick1 = New System.Windows.Forms.Panel()
        Me.ComboBox22 = New Armor_Creator.InfluenceComboBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1000 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.entry = New System.Windows.Forms.Label()
        Me.DisplayID = New System.Windows.Forms.Label()
        Me.itemname = New System.Windows.Forms.Label()
        Me.ItemColorHex = New System.Windows.Forms.Label()
        Me.itemDescription = New System.Windows.Forms.Label()
        Me.Quality = New System.Windows.Forms.Label()
        Me.pick2 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.AllowableClass = New System.Windows.Forms.Label()
        Me.Classname = New System.Windows.Forms.Label()
        Me.Racename = New System.Windows.Forms.Label()
        Me.AllowableRace = New System.Windows.Forms.Label()
        Me.class_id = New System.Windows.Forms.Label()
        Me.subclass_id = New System.Windows.Forms.Label()
        Me.maxcount = New System.Windows.Forms.Label()
        Me.RequiredLevel = New System.Windows.Forms.Label()
        Me.ItemLevel = New System.Windows.Forms.Label()
        Me.itemset = New System.Windows.Forms.Label()
        Me.pick3 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.dmg_type1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dmg_type2 = New System.Windows.Forms.Label()
        Me.dmgname1 = New System.Windows.Forms.Label()
        Me.dmgname2 = New System.Windows.Forms.Label()
        Me.dmg_min1 = New System.Windows.Forms.Label()
        Me.dmg_max1 = New System.Windows.Forms.Label()
        Me.dmg_min2 = New System.Windows.Forms.Label()
        Me.dmg_max2 = New System.Windows.Forms.Label()
        Me.Armor = New System.Windows.Forms.Label()
        Me.delay = New System.Windows.Forms.Label()
        Me.pick4 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.StatsCount = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.stat_type10 = New System.Windows.Forms.Label()
        Me.stat_type9 = New System.Windows.Forms.Label()
        Me.stat_type8 = New System.Windows.Forms.Label()
        Me.stat_type7 = New System.Windows.Forms.Label()
        Me.stat_type6 = New System.Windows.Forms.Label()
        Me.stat_type5 = New System.Windows.Forms.Label()
        Me.stat_type4 = New System.Windows.Forms.Label()
        Me.stat_type3 = New System.Windows.Forms.Label()
        Me.stat_type2 = New System.Windows.Forms.Label()
        Me.stat_type1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.stat_value10 = New System.Windows.Forms.Label()
        Me.stat_value9 = New System.Windows.Forms.Label()
        Me.stat_value8 = New System.Windows.Forms.Label()
        Me.stat_value7 = New System.Windows.Forms.Label()
        Me.stat_value6 = New System.Windows.Forms.Label()
        Me.stat_value5 = New System.Windows.Forms.Label()
        Me.stat_value4 = New System.Windows.Forms.Label()
        Me.stat_value3 = New System.Windows.Forms.Label()
        Me.stat_value2 = New System.Windows.Forms.Label()
        Me.stat_value1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.t10 = New System.Windows.Forms.Label()
        Me.t9 = New System.Windows.Forms.Label()
        Me.t8 = New System.Windows.Forms.Label()
        Me.t7 = New System.Windows.Forms.Label()
        Me.t6 = New System.Windows.Forms.Label()
        Me.t5 = New System.Windows.Forms.Label()
        Me.t4 = New System.Windows.Forms.Label()
        Me.t3 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.Label()
        Me.pick5 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.arcane_res = New System.Windows.Forms.Label()
        Me.frost_res = New System.Windows.Forms.Label()
        Me.shadow_res = New System.Windows.Forms.Label()
        Me.nature_res = New System.Windows.Forms.Label()
        Me.holy_res = New System.Windows.Forms.Label()
        Me.fire_res = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.InventoryType = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Flags = New System.Windows.Forms.Label()
        Me.pick6 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.socketBonus = New System.Windows.Forms.Label()
        Me.BonusName = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.socketColor_3 = New System.Windows.Forms.Label()
        Me.socketColor_2 = New System.Windows.Forms.Label()
        Me.socketColor_1 = New System.Windows.Forms.Label()
        Me.socketColor3 = New System.Windows.Forms.Label()
        Me.socketColor2 = New System.Windows.Forms.Label()
        Me.socketcolor1 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.entry1 = New System.Windows.Forms.Label()
        Me.typename = New System.Windows.Forms.Label()
        Me.InventoryTypeName = New System.Windows.Forms.Label()
        Me.pick7 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.buyPrice = New System.Windows.Forms.Label()
        Me.buyCopper = New System.Windows.Forms.Label()
        Me.buySilver = New System.Windows.Forms.Label()
        Me.buyGold = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.SellPrice = New System.Windows.Forms.Label()
        Me.SellCopper = New System.Windows.Forms.Label()
        Me.SellSilver = New System.Windows.Forms.Label()
        Me.SellGold = New System.Windows.Forms.Label()
        Me.BuyCount = New System.Windows.Forms.Label()
        Me.stats10 = New System.Windows.Forms.Label()
        Me.stats9 = New System.Windows.Forms.Label()
        Me.stats8 = New System.Windows.Forms.Label()
        Me.stats7 = New System.Windows.Forms.Label()
        Me.stats6 = New System.Windows.Forms.Label()
        Me.stats5 = New System.Windows.Forms.Label()
        Me.stats4 = New System.Windows.Forms.Label()
        Me.stats3 = New System.Windows.Forms.Label()
        Me.stats2 = New System.Windows.Forms.Label()
        Me.stats1 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Relic = New System.Windows.Forms.ComboBox()
        Me.Thrown = New System.Windows.Forms.ComboBox()
        Me.RangedBows = New System.Windows.Forms.ComboBox()
        Me.RangedWands = New System.Windows.Forms.ComboBox()
        Me.Shield = New System.Windows.Forms.ComboBox()
        Me.OffHand = New System.Windows.Forms.ComboBox()
        Me.TwoHand = New System.Windows.Forms.ComboBox()
        Me.MainHand = New System.Windows.Forms.ComboBox()
        Me.Weapon = New System.Windows.Forms.ComboBox()
        Me.Trinket = New System.Windows.Forms.ComboBox()
        Me.Finger = New System.Windows.Forms.ComboBox()
        Me.Neck = New System.Windows.Forms.ComboBox()
        Me.Robe = New System.Windows.Forms.ComboBox()
        Me.head = New System.Windows.Forms.ComboBox()
        Me.Tabard = New System.Windows.Forms.ComboBox()
        Me.Shoulder = New System.Windows.Forms.ComboBox()
        Me.Shirt = New System.Windows.Forms.ComboBox()
        Me.Hands = New System.Windows.Forms.ComboBox()
        Me.Chest = New System.Windows.Forms.ComboBox()
        Me.Wrists = New System.Windows.Forms.ComboBox()
        Me.Back = New System.Windows.Forms.ComboBox()
        Me.Waist = New System.Windows.Forms.ComboBox()
        Me.Legs = New System.Windows.Forms.ComboBox()
        Me.Feet = New System.Windows.Forms.ComboBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.block = New System.Windows.Forms.Label()
        Me.duration = New System.Windows.Forms.Label()
        Me.MaxDurability = New System.Windows.Forms.Label()
        Me.Pick8 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.spellcooldown_5 = New System.Windows.Forms.Label()
        Me.spellcharges_5 = New System.Windows.Forms.Label()
        Me.spelltrigger_5 = New System.Windows.Forms.Label()
        Me.spellid_5 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.spellcooldown_4 = New System.Windows.Forms.Label()
        Me.spellcharges_4 = New System.Windows.Forms.Label()
        Me.spelltrigger_4 = New System.Windows.Forms.Label()
        Me.spellid_4 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.spellcooldown_3 = New System.Windows.Forms.Label()
        Me.spellcharges_3 = New System.Windows.Forms.Label()
        Me.spelltrigger_3 = New System.Windows.Forms.Label()
        Me.spellid_3 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.spellcooldown_2 = New System.Windows.Forms.Label()
        Me.spellcharges_2 = New System.Windows.Forms.Label()
        Me.spelltrigger_2 = New System.Windows.Forms.Label()
        Me.spellid_2 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.spellcooldown_1 = New System.Windows.Forms.Label()
        Me.spellcharges_1 = New System.Windows.Forms.Label()
        Me.spelltrigger_1 = New System.Windows.Forms.Label()
        Me.spellid_1 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.bonding = New System.Windows.Forms.Label()
        Me.bondingname = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'InfluenceTheme1
        '
        Me.InfluenceTheme1.Controls.Add(Me.ComboBox22)
        Me.InfluenceTheme1.Controls.Add(Me.PictureBox1)
        Me.InfluenceTheme1.Controls.Add(Me.PictureBox2)
        Me.InfluenceTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.InfluenceTheme1.ForeColor = System.Drawing.Color.White
        Me.InfluenceTheme1.Location = New System.Drawing.Point(0, 0)
        Me.InfluenceTheme1.Name = "InfluenceTheme1"
        Me.InfluenceTheme1.Size = New System.Drawing.Size(395, 51)
        Me.InfluenceTheme1.TabIndex = 0
        '
        'ComboBox22
        '
        Me.ComboBox22.Items.AddRange(New Object() {"Hide", "Item ( Name, Description, DisplayID, Color, Entry, Quality )", "Item ( Races, Classes, Type, MaxCount, Req Lvl, ILvl, ISet )", "Item ( Armor, Delay, Dmg Type/Values )", "Item Stats", "Item ( Resistance, Inventory Type, Flags / Extra )", "Item Sockets", "Item (Prices, ExtendedCost, Duralility, Duration, Block Value )", "Item Spells"})
        Me.ComboBox22.Location = New System.Drawing.Point(8, 27)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(379, 21)
        Me.ComboBox22.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Armo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(8, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(36, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 26)
        Me.PictureBox2.TabIndex = 2
        '
        'pick1
        '
        Me.pick1.Controls.Add(Me.Label1000)
        Me.pick1.Controls.Add(Me.Label2)
        Me.pick1.Controls.Add(Me.itemname)
        Me.pick1.Controls.Add(Me.Label3)
        Me.pick1.Controls.Add(Me.itemDescription)
        Me.pick1.Controls.Add(Me.entry1)
        Me.pick1.Controls.Add(Me.Label4)
        Me.pick1.Controls.Add(Me.entry)
        Me.pick1.Controls.Add(Me.Label5)
        Me.pick1.Controls.Add(Me.DisplayID)
        Me.pick1.Controls.Add(Me.Label6)
        Me.pick1.Controls.Add(Me.ItemColorHex)
        Me.pick1.Controls.Add(Me.Label7)
        Me.pick1.Controls.Add(Me.Quality)
        Me.pick1.Controls.Add(Me.Label8)
        Me.pick1.Controls.Add(Me.Label64)
        Me.pick1.Controls.Add(Me.PictureBox16)
        Me.pick1.Controls.Add(Me.PictureBox5)
        Me.pick1.Controls.Add(Me.head)
        Me.pick1.Controls.Add(Me.Shoulder)
        Me.pick1.Controls.Add(Me.Chest)
        Me.pick1.Controls.Add(Me.Hands)
        Me.pick1.Controls.Add(Me.Legs)
        Me.pick1.Controls.Add(Me.Wrists)
        Me.pick1.Controls.Add(Me.Waist)
        Me.pick1.Controls.Add(Me.Feet)
        Me.pick1.Controls.Add(Me.Back)
        Me.pick1.Controls.Add(Me.Shirt)
        Me.pick1.Controls.Add(Me.Tabard)
        Me.pick1.Controls.Add(Me.Robe)
        Me.pick1.Controls.Add(Me.Neck)
        Me.pick1.Controls.Add(Me.Finger)
        Me.pick1.Controls.Add(Me.Trinket)
        Me.pick1.Controls.Add(Me.Weapon)
        Me.pick1.Controls.Add(Me.MainHand)
        Me.pick1.Controls.Add(Me.TwoHand)
        Me.pick1.Controls.Add(Me.OffHand)
        Me.pick1.Controls.Add(Me.Shield)
        Me.pick1.Controls.Add(Me.RangedWands)
        Me.pick1.Controls.Add(Me.RangedBows)
        Me.pick1.Controls.Add(Me.Thrown)
        Me.pick1.Controls.Add(Me.Relic)
        Me.pick1.Location = New System.Drawing.Point(0, 51)
        Me.pick1.Name = "pick1"
        Me.pick1.Size = New System.Drawing.Size(395, 10)
        Me.pick1.TabIndex = 1
        '
        'Label1000
        '
        Me.Label1000.AutoSize = True
        Me.Label1000.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1000.Location = New System.Drawing.Point(12, 16)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(31, 13)
        Me.Label1000.TabIndex = 0
        Me.Label1000.Text = "Item"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name :"
        '
        'itemname
        '
        Me.itemname.AutoSize = True
        Me.itemname.ForeColor = System.Drawing.Color.White
        Me.itemname.Location = New System.Drawing.Point(174, 53)
        Me.itemname.Name = "itemname"
        Me.itemname.Size = New System.Drawing.Size(0, 13)
        Me.itemname.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Description :"
        '
        'itemDescription
        '
        Me.itemDescription.AutoSize = True
        Me.itemDescription.ForeColor = System.Drawing.Color.White
        Me.itemDescription.Location = New System.Drawing.Point(174, 85)
        Me.itemDescription.Name = "itemDescription"
        Me.itemDescription.Size = New System.Drawing.Size(0, 13)
        Me.itemDescription.TabIndex = 4
        '
        'entry1
        '
        Me.entry1.AutoSize = True
        Me.entry1.ForeColor = System.Drawing.Color.White
        Me.entry1.Location = New System.Drawing.Point(174, 117)
        Me.entry1.Name = "entry1"
        Me.entry1.Size = New System.Drawing.Size(289, 13)
        Me.entry1.TabIndex = 5
        Me.entry1.Text = "(SELECT MAX( entry )+1 FROM item_template cust)"
        Me.entry1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Entry :"
        '
        'entry
        '
        Me.entry.AutoSize = True
        Me.entry.ForeColor = System.Drawing.Color.White
        Me.entry.Location = New System.Drawing.Point(174, 117)
        Me.entry.Name = "entry"
        Me.entry.Size = New System.Drawing.Size(13, 13)
        Me.entry.TabIndex = 7
        Me.entry.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Display ID :"
        '
        'DisplayID
        '
        Me.DisplayID.AutoSize = True
        Me.DisplayID.ForeColor = System.Drawing.Color.White
        Me.DisplayID.Location = New System.Drawing.Point(174, 149)
        Me.DisplayID.Name = "DisplayID"
        Me.DisplayID.Size = New System.Drawing.Size(13, 13)
        Me.DisplayID.TabIndex = 9
        Me.DisplayID.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Color :"
        '
        'ItemColorHex
        '
        Me.ItemColorHex.AutoSize = True
        Me.ItemColorHex.ForeColor = System.Drawing.Color.White
        Me.ItemColorHex.Location = New System.Drawing.Point(174, 181)
        Me.ItemColorHex.Name = "ItemColorHex"
        Me.ItemColorHex.Size = New System.Drawing.Size(0, 13)
        Me.ItemColorHex.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Quality :"
        '
        'Quality
        '
        Me.Quality.AutoSize = True
        Me.Quality.ForeColor = System.Drawing.Color.White
        Me.Quality.Location = New System.Drawing.Point(174, 213)
        Me.Quality.Name = "Quality"
        Me.Quality.Size = New System.Drawing.Size(13, 13)
        Me.Quality.TabIndex = 13
        Me.Quality.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Slot :"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(174, 245)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(0, 13)
        Me.Label64.TabIndex = 15
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.Question_Mark
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(148, 242)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.TabIndex = 16
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(177, 270)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox5.TabIndex = 17
        '
        'head
        '
        Me.head.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.head.Items.AddRange(New Object() {"15338", "21420", "30754"})
        Me.head.Name = "head"
        Me.head.TabIndex = 18
        Me.head.Visible = False
        '
        'Shoulder
        '
        Me.Shoulder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Shoulder.Items.AddRange(New Object() {"16584", "25077", "31211"})
        Me.Shoulder.Name = "Shoulder"
        Me.Shoulder.TabIndex = 19
        Me.Shoulder.Visible = False
        '
        'Chest
        '
        Me.Chest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chest.Items.AddRange(New Object() {"12652", "19931", "28150", "33207"})
        Me.Chest.Name = "Chest"
        Me.Chest.TabIndex = 20
        Me.Chest.Visible = False
        '
        'Hands
        '
        Me.Hands.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Hands.Items.AddRange(New Object() {"13012", "20863", "29470"})
        Me.Hands.Name = "Hands"
        Me.Hands.TabIndex = 21
        Me.Hands.Visible = False
        '
        'Legs
        '
        Me.Legs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Legs.Items.AddRange(New Object() {"14411", "22580", "30188"})
        Me.Legs.Name = "Legs"
        Me.Legs.TabIndex = 22
        Me.Legs.Visible = False
        '
        'Wrists
        '
        Me.Wrists.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Wrists.Items.AddRange(New Object() {"11869", "18940", "27336"})
        Me.Wrists.Name = "Wrists"
        Me.Wrists.TabIndex = 23
        Me.Wrists.Visible = False
        '
        'Waist
        '
        Me.Waist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Waist.Items.AddRange(New Object() {"12805", "23217", "29901"})
        Me.Waist.Name = "Waist"
        Me.Waist.TabIndex = 24
        Me.Waist.Visible = False
        '
        'Feet
        '
        Me.Feet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Feet.Items.AddRange(New Object() {"13375", "20377", "32140"})
        Me.Feet.Name = "Feet"
        Me.Feet.TabIndex = 25
        Me.Feet.Visible = False
        '
        'Back
        '
        Me.Back.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Back.Items.AddRange(New Object() {"15130", "23460", "28906"})
        Me.Back.Name = "Back"
        Me.Back.TabIndex = 26
        Me.Back.Visible = False
        '
        'Shirt
        '
        Me.Shirt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Shirt.Items.AddRange(New Object() {"9996", "10017", "10043"})
        Me.Shirt.Name = "Shirt"
        Me.Shirt.TabIndex = 27
        Me.Shirt.Visible = False
        '
        'Tabard
        '
        Me.Tabard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tabard.Items.AddRange(New Object() {"15194", "24608", "31898"})
        Me.Tabard.Name = "Tabard"
        Me.Tabard.TabIndex = 28
        Me.Tabard.Visible = False
        '
        'Robe
        '
        Me.Robe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Robe.Items.AddRange(New Object() {"12657", "18838", "26672"})
        Me.Robe.Name = "Robe"
        Me.Robe.TabIndex = 29
        Me.Robe.Visible = False
        '
        'Neck
        '
        Me.Neck.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Neck.Items.AddRange(New Object() {"9837", "9854", "9858"})
        Me.Neck.Name = "Neck"
        Me.Neck.TabIndex = 30
        Me.Neck.Visible = False
        '
        'Finger
        '
        Me.Finger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Finger.Items.AddRange(New Object() {"9832", "9833", "9834"})
        Me.Finger.Name = "Finger"
        Me.Finger.TabIndex = 31
        Me.Finger.Visible = False
        '
        'Trinket
        '
        Me.Trinket.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trinket.Items.AddRange(New Object() {"9835", "9836", "9839"})
        Me.Trinket.Name = "Trinket"
        Me.Trinket.TabIndex = 32
        Me.Trinket.Visible = False
        '
        'Weapon
        '
        Me.Weapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Weapon.Items.AddRange(New Object() {"20144", "25581", "31502"})
        Me.Weapon.Name = "Weapon"
        Me.Weapon.TabIndex = 33
        Me.Weapon.Visible = False
        '
        'MainHand
        '
        Me.MainHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MainHand.Items.AddRange(New Object() {"21993", "28655", "34010"})
        Me.MainHand.Name = "MainHand"
        Me.MainHand.TabIndex = 34
        Me.MainHand.Visible = False
        '
        'TwoHand
        '
        Me.TwoHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TwoHand.Items.AddRange(New Object() {"22106", "26770", "32455"})
        Me.TwoHand.Name = "TwoHand"
        Me.TwoHand.TabIndex = 35
        Me.TwoHand.Visible = False
        '
        'OffHand
        '
        Me.OffHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OffHand.Items.AddRange(New Object() {"18719", "24210", "30622"})
        Me.OffHand.Name = "OffHand"
        Me.OffHand.TabIndex = 36
        Me.OffHand.Visible = False
        '
        'Shield
        '
        Me.Shield.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Shield.Items.AddRange(New Object() {"18730", "27019", "33512"})
        Me.Shield.Name = "Shield"
        Me.Shield.TabIndex = 37
        Me.Shield.Visible = False
        '
        'RangedWands
        '
        Me.RangedWands.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RangedWands.Items.AddRange(New Object() {"20825", "24986", "29199"})
        Me.RangedWands.Name = "RangedWands"
        Me.RangedWands.TabIndex = 38
        Me.RangedWands.Visible = False
        '
        'RangedBows
        '
        Me.RangedBows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RangedBows.Items.AddRange(New Object() {"20733", "25622", "31764"})
        Me.RangedBows.Name = "RangedBows"
        Me.RangedBows.TabIndex = 39
        Me.RangedBows.Visible = False
        '
        'Thrown
        '
        Me.Thrown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Thrown.Items.AddRange(New Object() {"16632", "22795", "28840"})
        Me.Thrown.Name = "Thrown"
        Me.Thrown.TabIndex = 40
        Me.Thrown.Visible = False
        '
        'Relic
        '
        Me.Relic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Relic.Items.AddRange(New Object() {"35312", "36451", "37098"})
        Me.Relic.Name = "Relic"
        Me.Relic.TabIndex = 41
        Me.Relic.Visible = False
        '
        'pick2
        '
        Me.pick2.Controls.Add(Me.Label14)
        Me.pick2.Controls.Add(Me.Label15)
        Me.pick2.Controls.Add(Me.AllowableClass)
        Me.pick2.Controls.Add(Me.Label16)
        Me.pick2.Controls.Add(Me.Classname)
        Me.pick2.Controls.Add(Me.Label17)
        Me.pick2.Controls.Add(Me.AllowableRace)
        Me.pick2.Controls.Add(Me.Label18)
        Me.pick2.Controls.Add(Me.Racename)
        Me.pick2.Controls.Add(Me.Label79)
        Me.pick2.Controls.Add(Me.Label19)
        Me.pick2.Controls.Add(Me.class_id)
        Me.pick2.Controls.Add(Me.Label20)
        Me.pick2.Controls.Add(Me.subclass_id)
        Me.pick2.Controls.Add(Me.Label22)
        Me.pick2.Controls.Add(Me.maxcount)
        Me.pick2.Controls.Add(Me.Label23)
        Me.pick2.Controls.Add(Me.RequiredLevel)
        Me.pick2.Controls.Add(Me.Label24)
        Me.pick2.Controls.Add(Me.ItemLevel)
        Me.pick2.Controls.Add(Me.Label25)
        Me.pick2.Controls.Add(Me.itemset)
        Me.pick2.Controls.Add(Me.PictureBox3)
        Me.pick2.Controls.Add(Me.PictureBox4)
        Me.pick2.Location = New System.Drawing.Point(0, 51)
        Me.pick2.Name = "pick2"
        Me.pick2.Size = New System.Drawing.Size(395, 10)
        Me.pick2.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label14.Location = New System.Drawing.Point(12, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Races, Classes"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(12, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Allowable Class :"
        '
        'AllowableClass
        '
        Me.AllowableClass.AutoSize = True
        Me.AllowableClass.ForeColor = System.Drawing.Color.White
        Me.AllowableClass.Location = New System.Drawing.Point(174, 36)
        Me.AllowableClass.Name = "AllowableClass"
        Me.AllowableClass.Size = New System.Drawing.Size(13, 13)
        Me.AllowableClass.TabIndex = 2
        Me.AllowableClass.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(12, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Class Name :"
        '
        'Classname
        '
        Me.Classname.AutoSize = True
        Me.Classname.ForeColor = System.Drawing.Color.White
        Me.Classname.Location = New System.Drawing.Point(174, 64)
        Me.Classname.Name = "Classname"
        Me.Classname.Size = New System.Drawing.Size(0, 13)
        Me.Classname.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(12, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Allowable Race :"
        '
        'AllowableRace
        '
        Me.AllowableRace.AutoSize = True
        Me.AllowableRace.ForeColor = System.Drawing.Color.White
        Me.AllowableRace.Location = New System.Drawing.Point(174, 92)
        Me.AllowableRace.Name = "AllowableRace"
        Me.AllowableRace.Size = New System.Drawing.Size(13, 13)
        Me.AllowableRace.TabIndex = 6
        Me.AllowableRace.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(12, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Race Name :"
        '
        'Racename
        '
        Me.Racename.AutoSize = True
        Me.Racename.ForeColor = System.Drawing.Color.White
        Me.Racename.Location = New System.Drawing.Point(174, 120)
        Me.Racename.Name = "Racename"
        Me.Racename.Size = New System.Drawing.Size(0, 13)
        Me.Racename.TabIndex = 8
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label79.Location = New System.Drawing.Point(12, 152)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(109, 13)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Type, Levels, Set"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(12, 183)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Class :"
        '
        'class_id
        '
        Me.class_id.AutoSize = True
        Me.class_id.ForeColor = System.Drawing.Color.White
        Me.class_id.Location = New System.Drawing.Point(174, 180)
        Me.class_id.Name = "class_id"
        Me.class_id.Size = New System.Drawing.Size(13, 13)
        Me.class_id.TabIndex = 11
        Me.class_id.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(12, 211)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Subclass :"
        '
        'subclass_id
        '
        Me.subclass_id.AutoSize = True
        Me.subclass_id.ForeColor = System.Drawing.Color.White
        Me.subclass_id.Location = New System.Drawing.Point(174, 208)
        Me.subclass_id.Name = "subclass_id"
        Me.subclass_id.Size = New System.Drawing.Size(13, 13)
        Me.subclass_id.TabIndex = 13
        Me.subclass_id.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(12, 239)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 13)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Max Count :"
        '
        'maxcount
        '
        Me.maxcount.AutoSize = True
        Me.maxcount.ForeColor = System.Drawing.Color.White
        Me.maxcount.Location = New System.Drawing.Point(174, 236)
        Me.maxcount.Name = "maxcount"
        Me.maxcount.Size = New System.Drawing.Size(13, 13)
        Me.maxcount.TabIndex = 15
        Me.maxcount.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(12, 267)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 13)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Required Level :"
        '
        'RequiredLevel
        '
        Me.RequiredLevel.AutoSize = True
        Me.RequiredLevel.ForeColor = System.Drawing.Color.White
        Me.RequiredLevel.Location = New System.Drawing.Point(174, 264)
        Me.RequiredLevel.Name = "RequiredLevel"
        Me.RequiredLevel.Size = New System.Drawing.Size(13, 13)
        Me.RequiredLevel.TabIndex = 17
        Me.RequiredLevel.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(12, 295)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Item Level :"
        '
        'ItemLevel
        '
        Me.ItemLevel.AutoSize = True
        Me.ItemLevel.ForeColor = System.Drawing.Color.White
        Me.ItemLevel.Location = New System.Drawing.Point(174, 292)
        Me.ItemLevel.Name = "ItemLevel"
        Me.ItemLevel.Size = New System.Drawing.Size(13, 13)
        Me.ItemLevel.TabIndex = 19
        Me.ItemLevel.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(12, 323)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 13)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Item Set :"
        '
        'itemset
        '
        Me.itemset.AutoSize = True
        Me.itemset.ForeColor = System.Drawing.Color.White
        Me.itemset.Location = New System.Drawing.Point(174, 320)
        Me.itemset.Name = "itemset"
        Me.itemset.Size = New System.Drawing.Size(13, 13)
        Me.itemset.TabIndex = 21
        Me.itemset.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(177, 371)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox3.TabIndex = 22
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox4.Location = New System.Drawing.Point(-1, 371)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox4.TabIndex = 23
        '
        'pick6
        '
        Me.pick6.Controls.Add(Me.Label74)
        Me.pick6.Controls.Add(Me.BonusName)
        Me.pick6.Controls.Add(Me.socketBonus)
        Me.pick6.Controls.Add(Me.PictureBox12)
        Me.pick6.Controls.Add(Me.PictureBox13)
        Me.pick6.Controls.Add(Me.Label75)
        Me.pick6.Controls.Add(Me.Label71)
        Me.pick6.Controls.Add(Me.socketColor_3)
        Me.pick6.Controls.Add(Me.socketColor_2)
        Me.pick6.Controls.Add(Me.socketColor_1)
        Me.pick6.Controls.Add(Me.socketColor3)
        Me.pick6.Controls.Add(Me.socketColor2)
        Me.pick6.Controls.Add(Me.socketcolor1)
        Me.pick6.Controls.Add(Me.Label61)
        Me.pick6.Controls.Add(Me.Label60)
        Me.pick6.Controls.Add(Me.Label59)
        Me.pick6.Location = New System.Drawing.Point(0, 51)
        Me.pick6.Name = "pick6"
        Me.pick6.Size = New System.Drawing.Size(395, 10)
        Me.pick6.TabIndex = 3
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(206, 228)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(37, 13)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "Value"
        '
        'BonusName
        '
        Me.BonusName.AutoSize = True
        Me.BonusName.ForeColor = System.Drawing.Color.White
        Me.BonusName.Location = New System.Drawing.Point(59, 262)
        Me.BonusName.Name = "BonusName"
        Me.BonusName.Size = New System.Drawing.Size(0, 13)
        Me.BonusName.TabIndex = 1
        '
        'socketBonus
        '
        Me.socketBonus.AutoSize = True
        Me.socketBonus.ForeColor = System.Drawing.Color.White
        Me.socketBonus.Location = New System.Drawing.Point(215, 262)
        Me.socketBonus.Name = "socketBonus"
        Me.socketBonus.Size = New System.Drawing.Size(13, 13)
        Me.socketBonus.TabIndex = 2
        Me.socketBonus.Text = "0"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(177, 296)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox12.TabIndex = 3
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox13.Location = New System.Drawing.Point(-1, 296)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox13.TabIndex = 4
        '
        'Label75
        '
        InitializeComponentPart2()
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(12, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 201
        Me.Label9.Text = "Type ID 1 :"
        '
        'dmg_type1
        '
        Me.dmg_type1.AutoSize = True
        Me.dmg_type1.ForeColor = System.Drawing.Color.White
        Me.dmg_type1.Location = New System.Drawing.Point(174, 149)
        Me.dmg_type1.Name = "dmg_type1"
        Me.dmg_type1.Size = New System.Drawing.Size(13, 13)
        Me.dmg_type1.TabIndex = 219
        Me.dmg_type1.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(12, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 220
        Me.Label33.Text = "Armor :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(12, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 221
        Me.Label35.Text = "Delay :"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(12, 107)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 13)
        Me.Label36.TabIndex = 222
        Me.Label36.Text = "Damage Type 1"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(12, 216)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(115, 13)
        Me.Label38.TabIndex = 223
        Me.Label38.Text = "Minimum Damage 1 :"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(12, 248)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(115, 13)
        Me.Label39.TabIndex = 224
        Me.Label39.Text = "Maximum Damage 1 :"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(177, 530)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox6.TabIndex = 225
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox7.Location = New System.Drawing.Point(-1, 530)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox7.TabIndex = 226
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(12, 472)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(109, 13)
        Me.Label80.TabIndex = 227
        Me.Label80.Text = "Container Slots :"
        '
        'ContainerSlots
        '
        Me.ContainerSlots.AutoSize = True
        Me.ContainerSlots.ForeColor = System.Drawing.Color.White
        Me.ContainerSlots.Location = New System.Drawing.Point(174, 469)
        Me.ContainerSlots.Name = "ContainerSlots"
        Me.ContainerSlots.Size = New System.Drawing.Size(13, 13)
        Me.ContainerSlots.TabIndex = 228
        Me.ContainerSlots.Text = "0"
        '
        'pick7
        '
        Me.pick7.Controls.Add(Me.Label37)
        Me.pick7.Controls.Add(Me.Label45)
        Me.pick7.Controls.Add(Me.buyPrice)
        Me.pick7.Controls.Add(Me.Label63)
        Me.pick7.Controls.Add(Me.SellPrice)
        Me.pick7.Controls.Add(Me.Label40)
        Me.pick7.Controls.Add(Me.buyGold)
        Me.pick7.Controls.Add(Me.Label41)
        Me.pick7.Controls.Add(Me.buySilver)
        Me.pick7.Controls.Add(Me.Label42)
        Me.pick7.Controls.Add(Me.buyCopper)
        Me.pick7.Controls.Add(Me.Label44)
        Me.pick7.Controls.Add(Me.Label49)
        Me.pick7.Controls.Add(Me.SellGold)
        Me.pick7.Controls.Add(Me.Label52)
        Me.pick7.Controls.Add(Me.SellSilver)
        Me.pick7.Controls.Add(Me.Label58)
        Me.pick7.Controls.Add(Me.SellCopper)
        Me.pick7.Controls.Add(Me.Label62)
        Me.pick7.Controls.Add(Me.Label53)
        Me.pick7.Controls.Add(Me.Label56)
        Me.pick7.Controls.Add(Me.BuyCount)
        Me.pick7.Controls.Add(Me.Label65)
        Me.pick7.Controls.Add(Me.MaxDurability)
        Me.pick7.Controls.Add(Me.Label66)
        Me.pick7.Controls.Add(Me.duration)
        Me.pick7.Controls.Add(Me.Label69)
        Me.pick7.Controls.Add(Me.block)
        Me.pick7.Controls.Add(Me.Label70)
        Me.pick7.Controls.Add(Me.bonding)
        Me.pick7.Controls.Add(Me.bondingname)
        Me.pick7.Controls.Add(Me.PictureBox14)
        Me.pick7.Controls.Add(Me.PictureBox15)
        Me.pick7.Location = New System.Drawing.Point(0, 51)
        Me.pick7.Name = "pick7"
        Me.pick7.Size = New System.Drawing.Size(395, 10)
        Me.pick7.TabIndex = 4
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label37.Location = New System.Drawing.Point(12, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Prices"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(12, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 13)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Buy Price :"
        '
        'buyPrice
        '
        Me.buyPrice.AutoSize = True
        Me.buyPrice.ForeColor = System.Drawing.Color.White
        Me.buyPrice.Location = New System.Drawing.Point(174, 68)
        Me.buyPrice.Name = "buyPrice"
        Me.buyPrice.Size = New System.Drawing.Size(13, 13)
        Me.buyPrice.TabIndex = 2
        Me.buyPrice.Text = "0"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(12, 127)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 13)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "Sell Price :"
        '
        'SellPrice
        '
        Me.SellPrice.AutoSize = True
        Me.SellPrice.ForeColor = System.Drawing.Color.White
        Me.SellPrice.Location = New System.Drawing.Point(174, 124)
        Me.SellPrice.Name = "SellPrice"
        Me.SellPrice.Size = New System.Drawing.Size(13, 13)
        Me.SellPrice.TabIndex = 4
        Me.SellPrice.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(12, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(37, 13)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Buy :"
        '
        'buyGold
        '
        Me.buyGold.AutoSize = True
        Me.buyGold.ForeColor = System.Drawing.Color.White
        Me.buyGold.Location = New System.Drawing.Point(100, 40)
        Me.buyGold.Name = "buyGold"
        Me.buyGold.Size = New System.Drawing.Size(13, 13)
        Me.buyGold.TabIndex = 6
        Me.buyGold.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(128, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 13)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Gold"
        '
        'buySilver
        '
        Me.buySilver.AutoSize = True
        Me.buySilver.ForeColor = System.Drawing.Color.White
        Me.buySilver.Location = New System.Drawing.Point(175, 40)
        Me.buySilver.Name = "buySilver"
        Me.buySilver.Size = New System.Drawing.Size(13, 13)
        Me.buySilver.TabIndex = 8
        Me.buySilver.Text = "0"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(203, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Silver"
        '
        'buyCopper
        '
        Me.buyCopper.AutoSize = True
        Me.buyCopper.ForeColor = System.Drawing.Color.White
        Me.buyCopper.Location = New System.Drawing.Point(255, 40)
        Me.buyCopper.Name = "buyCopper"
        Me.buyCopper.Size = New System.Drawing.Size(13, 13)
        Me.buyCopper.TabIndex = 10
        Me.buyCopper.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(283, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 13)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "Copper"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(12, 99)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 13)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "Sell :"
        '
        'SellGold
        '
        Me.SellGold.AutoSize = True
        Me.SellGold.ForeColor = System.Drawing.Color.White
        Me.SellGold.Location = New System.Drawing.Point(100, 96)
        Me.SellGold.Name = "SellGold"
        Me.SellGold.Size = New System.Drawing.Size(13, 13)
        Me.SellGold.TabIndex = 13
        Me.SellGold.Text = "0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(128, 99)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 13)
        Me.Label52.TabIndex = 14
        Me.Label52.Text = "Gold"
        '
        'SellSilver
        '
        Me.SellSilver.AutoSize = True
        Me.SellSilver.ForeColor = System.Drawing.Color.White
        Me.SellSilver.Location = New System.Drawing.Point(175, 96)
        Me.SellSilver.Name = "SellSilver"
        Me.SellSilver.Size = New System.Drawing.Size(13, 13)
        Me.SellSilver.TabIndex = 15
        Me.SellSilver.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(203, 99)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(43, 13)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Silver"
        '
        'SellCopper
        '
        Me.SellCopper.AutoSize = True
        Me.SellCopper.ForeColor = System.Drawing.Color.White
        Me.SellCopper.Location = New System.Drawing.Point(255, 96)
        Me.SellCopper.Name = "SellCopper"
        Me.SellCopper.Size = New System.Drawing.Size(13, 13)
        Me.SellCopper.TabIndex = 17
        Me.SellCopper.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(283, 99)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(43, 13)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Copper"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label53.Location = New System.Drawing.Point(12, 160)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(265, 13)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "Count, Durability, Duration, Block, Bonding"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(12, 195)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(73, 13)
        Me.Label56.TabIndex = 20
        Me.Label56.Text = "Buy Count :"
        '
        'BuyCount
        '
        Me.BuyCount.AutoSize = True
        Me.BuyCount.ForeColor = System.Drawing.Color.White
        Me.BuyCount.Location = New System.Drawing.Point(174, 192)
        Me.BuyCount.Name = "BuyCount"
        Me.BuyCount.Size = New System.Drawing.Size(13, 13)
        Me.BuyCount.TabIndex = 21
        Me.BuyCount.Text = "0"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(12, 223)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(103, 13)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Max Durability :"
        '
        'MaxDurability
        '
        Me.MaxDurability.AutoSize = True
        Me.MaxDurability.ForeColor = System.Drawing.Color.White
        Me.MaxDurability.Location = New System.Drawing.Point(174, 220)
        Me.MaxDurability.Name = "MaxDurability"
        Me.MaxDurability.Size = New System.Drawing.Size(13, 13)
        Me.MaxDurability.TabIndex = 23
        Me.MaxDurability.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(12, 251)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 13)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "Duration :"
        '
        'duration
        '
        Me.duration.AutoSize = True
        Me.duration.ForeColor = System.Drawing.Color.White
        Me.duration.Location = New System.Drawing.Point(174, 248)
        Me.duration.Name = "duration"
        Me.duration.Size = New System.Drawing.Size(13, 13)
        Me.duration.TabIndex = 25
        Me.duration.Text = "0"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(12, 279)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(49, 13)
        Me.Label69.TabIndex = 26
        Me.Label69.Text = "Block :"
        '
        'block
        '
        Me.block.AutoSize = True
        Me.block.ForeColor = System.Drawing.Color.White
        Me.block.Location = New System.Drawing.Point(174, 276)
        Me.block.Name = "block"
        Me.block.Size = New System.Drawing.Size(13, 13)
        Me.block.TabIndex = 27
        Me.block.Text = "0"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(12, 307)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(61, 13)
        Me.Label70.TabIndex = 28
        Me.Label70.Text = "Bonding :"
        '
        'bonding
        '
        Me.bonding.AutoSize = True
        Me.bonding.ForeColor = System.Drawing.Color.White
        Me.bonding.Location = New System.Drawing.Point(174, 304)
        Me.bonding.Name = "bonding"
        Me.bonding.Size = New System.Drawing.Size(13, 13)
        Me.bonding.TabIndex = 29
        Me.bonding.Text = "0"
        '
        'bondingname
        '
        Me.bondingname.AutoSize = True
        Me.bondingname.ForeColor = System.Drawing.Color.White
        Me.bondingname.Location = New System.Drawing.Point(196, 304)
        Me.bondingname.Name = "bondingname"
        Me.bondingname.Size = New System.Drawing.Size(0, 13)
        Me.bondingname.TabIndex = 30
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(177, 490)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox14.TabIndex = 31
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox15.Location = New System.Drawing.Point(-1, 490)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox15.TabIndex = 32
        '
        'Pick8
        '
        Me.Pick8.Controls.Add(Me.Label48)
        Me.Pick8.Controls.Add(Me.Label72)
        Me.Pick8.Controls.Add(Me.spellid_1)
        Me.Pick8.Controls.Add(Me.Label83)
        Me.Pick8.Controls.Add(Me.spelltrigger_1)
        Me.Pick8.Controls.Add(Me.Label92)
        Me.Pick8.Controls.Add(Me.spellcharges_1)
        Me.Pick8.Controls.Add(Me.Label111)
        Me.Pick8.Controls.Add(Me.spellcooldown_1)
        Me.Pick8.Controls.Add(Me.Label73)
        Me.Pick8.Controls.Add(Me.spellid_2)
        Me.Pick8.Controls.Add(Me.Label84)
        Me.Pick8.Controls.Add(Me.spelltrigger_2)
        Me.Pick8.Controls.Add(Me.Label93)
        Me.Pick8.Controls.Add(Me.spellcharges_2)
        Me.Pick8.Controls.Add(Me.Label112)
        Me.Pick8.Controls.Add(Me.spellcooldown_2)
        Me.Pick8.Controls.Add(Me.Label76)
        Me.Pick8.Controls.Add(Me.spellid_3)
        Me.Pick8.Controls.Add(Me.Label85)
        Me.Pick8.Controls.Add(Me.spelltrigger_3)
        Me.Pick8.Controls.Add(Me.Label94)
        Me.Pick8.Controls.Add(Me.spellcharges_3)
        Me.Pick8.Controls.Add(Me.Label113)
        Me.Pick8.Controls.Add(Me.spellcooldown_3)
        Me.Pick8.Controls.Add(Me.Label77)
        Me.Pick8.Controls.Add(Me.spellid_4)
        Me.Pick8.Controls.Add(Me.Label86)
        Me.Pick8.Controls.Add(Me.spelltrigger_4)
        Me.Pick8.Controls.Add(Me.Label95)
        Me.Pick8.Controls.Add(Me.spellcharges_4)
        Me.Pick8.Controls.Add(Me.Label114)
        Me.Pick8.Controls.Add(Me.spellcooldown_4)
        Me.Pick8.Controls.Add(Me.Label78)
        Me.Pick8.Controls.Add(Me.spellid_5)
        Me.Pick8.Controls.Add(Me.Label87)
        Me.Pick8.Controls.Add(Me.spelltrigger_5)
        Me.Pick8.Controls.Add(Me.Label96)
        Me.Pick8.Controls.Add(Me.spellcharges_5)
        Me.Pick8.Controls.Add(Me.Label115)
        Me.Pick8.Controls.Add(Me.spellcooldown_5)
        Me.Pick8.Controls.Add(Me.PictureBox17)
        Me.Pick8.Controls.Add(Me.PictureBox18)
        Me.Pick8.Location = New System.Drawing.Point(0, 51)
        Me.Pick8.Name = "Pick8"
        Me.Pick8.Size = New System.Drawing.Size(395, 10)
        Me.Pick8.TabIndex = 5
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label48.Location = New System.Drawing.Point(12, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(43, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Spells"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(12, 39)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 13)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Spell ID 1 :"
        '
        'spellid_1
        '
        Me.spellid_1.AutoSize = True
        Me.spellid_1.ForeColor = System.Drawing.Color.White
        Me.spellid_1.Location = New System.Drawing.Point(174, 36)
        Me.spellid_1.Name = "spellid_1"
        Me.spellid_1.Size = New System.Drawing.Size(13, 13)
        Me.spellid_1.TabIndex = 2
        Me.spellid_1.Text = "0"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(12, 59)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(73, 13)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "Trigger 1 :"
        '
        'spelltrigger_1
        '
        Me.spelltrigger_1.AutoSize = True
        Me.spelltrigger_1.ForeColor = System.Drawing.Color.White
        Me.spelltrigger_1.Location = New System.Drawing.Point(174, 56)
        Me.spelltrigger_1.Name = "spelltrigger_1"
        Me.spelltrigger_1.Size = New System.Drawing.Size(13, 13)
        Me.spelltrigger_1.TabIndex = 4
        Me.spelltrigger_1.Text = "0"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(12, 79)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(73, 13)
        Me.Label92.TabIndex = 5
        Me.Label92.Text = "Charges 1 :"
        '
        'spellcharges_1
        '
        Me.spellcharges_1.AutoSize = True
        Me.spellcharges_1.ForeColor = System.Drawing.Color.White
        Me.spellcharges_1.Location = New System.Drawing.Point(174, 76)
        Me.spellcharges_1.Name = "spellcharges_1"
        Me.spellcharges_1.Size = New System.Drawing.Size(13, 13)
        Me.spellcharges_1.TabIndex = 6
        Me.spellcharges_1.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(12, 99)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(79, 13)
        Me.Label111.TabIndex = 7
        Me.Label111.Text = "Cooldown 1 :"
        '
        'spellcooldown_1
        '
        Me.spellcooldown_1.AutoSize = True
        Me.spellcooldown_1.ForeColor = System.Drawing.Color.White
        Me.spellcooldown_1.Location = New System.Drawing.Point(174, 96)
        Me.spellcooldown_1.Name = "spellcooldown_1"
        Me.spellcooldown_1.Size = New System.Drawing.Size(13, 13)
        Me.spellcooldown_1.TabIndex = 8
        Me.spellcooldown_1.Text = "0"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(12, 129)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 13)
        Me.Label73.TabIndex = 9
        Me.Label73.Text = "Spell ID 2 :"
        '
        'spellid_2
        '
        Me.spellid_2.AutoSize = True
        Me.spellid_2.ForeColor = System.Drawing.Color.White
        Me.spellid_2.Location = New System.Drawing.Point(174, 126)
        Me.spellid_2.Name = "spellid_2"
        Me.spellid_2.Size = New System.Drawing.Size(13, 13)
        Me.spellid_2.TabIndex = 10
        Me.spellid_2.Text = "0"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(12, 149)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(73, 13)
        Me.Label84.TabIndex = 11
        Me.Label84.Text = "Trigger 2 :"
        '
        'spelltrigger_2
        '
        Me.spelltrigger_2.AutoSize = True
        Me.spelltrigger_2.ForeColor = System.Drawing.Color.White
        Me.spelltrigger_2.Location = New System.Drawing.Point(174, 146)
        Me.spelltrigger_2.Name = "spelltrigger_2"
        Me.spelltrigger_2.Size = New System.Drawing.Size(13, 13)
        Me.spelltrigger_2.TabIndex = 12
        Me.spelltrigger_2.Text = "0"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(12, 169)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(73, 13)
        Me.Label93.TabIndex = 13
        Me.Label93.Text = "Charges 2 :"
        '
        'spellcharges_2
        '
        Me.spellcharges_2.AutoSize = True
        Me.spellcharges_2.ForeColor = System.Drawing.Color.White
        Me.spellcharges_2.Location = New System.Drawing.Point(174, 166)
        Me.spellcharges_2.Name = "spellcharges_2"
        Me.spellcharges_2.Size = New System.Drawing.Size(13, 13)
        Me.spellcharges_2.TabIndex = 14
        Me.spellcharges_2.Text = "0"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(12, 189)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(79, 13)
        Me.Label112.TabIndex = 15
        Me.Label112.Text = "Cooldown 2 :"
        '
        'spellcooldown_2
        '
        Me.spellcooldown_2.AutoSize = True
        Me.spellcooldown_2.ForeColor = System.Drawing.Color.White
        Me.spellcooldown_2.Location = New System.Drawing.Point(174, 186)
        Me.spellcooldown_2.Name = "spellcooldown_2"
        Me.spellcooldown_2.Size = New System.Drawing.Size(13, 13)
        Me.spellcooldown_2.TabIndex = 16
        Me.spellcooldown_2.Text = "0"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(12, 219)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(79, 13)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "Spell ID 3 :"
        '
        'spellid_3
        '
        Me.spellid_3.AutoSize = True
        Me.spellid_3.ForeColor = System.Drawing.Color.White
        Me.spellid_3.Location = New System.Drawing.Point(174, 216)
        Me.spellid_3.Name = "spellid_3"
        Me.spellid_3.Size = New System.Drawing.Size(13, 13)
        Me.spellid_3.TabIndex = 18
        Me.spellid_3.Text = "0"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(12, 239)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(73, 13)
        Me.Label85.TabIndex = 19
        Me.Label85.Text = "Trigger 3 :"
        '
        'spelltrigger_3
        '
        Me.spelltrigger_3.AutoSize = True
        Me.spelltrigger_3.ForeColor = System.Drawing.Color.White
        Me.spelltrigger_3.Location = New System.Drawing.Point(174, 236)
        Me.spelltrigger_3.Name = "spelltrigger_3"
        Me.spelltrigger_3.Size = New System.Drawing.Size(13, 13)
        Me.spelltrigger_3.TabIndex = 20
        Me.spelltrigger_3.Text = "0"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(12, 259)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(73, 13)
        Me.Label94.TabIndex = 21
        Me.Label94.Text = "Charges 3 :"
        '
        'spellcharges_3
        '
        Me.spellcharges_3.AutoSize = True
        Me.spellcharges_3.ForeColor = System.Drawing.Color.White
        Me.spellcharges_3.Location = New System.Drawing.Point(174, 256)
        Me.spellcharges_3.Name = "spellcharges_3"
        Me.spellcharges_3.Size = New System.Drawing.Size(13, 13)
        Me.spellcharges_3.TabIndex = 22
        Me.spellcharges_3.Text = "0"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(12, 279)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(79, 13)
        Me.Label113.TabIndex = 23
        Me.Label113.Text = "Cooldown 3 :"
        '
        'spellcooldown_3
        '
        Me.spellcooldown_3.AutoSize = True
        Me.spellcooldown_3.ForeColor = System.Drawing.Color.White
        Me.spellcooldown_3.Location = New System.Drawing.Point(174, 276)
        Me.spellcooldown_3.Name = "spellcooldown_3"
        Me.spellcooldown_3.Size = New System.Drawing.Size(13, 13)
        Me.spellcooldown_3.TabIndex = 24
        Me.spellcooldown_3.Text = "0"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(12, 309)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(79, 13)
        Me.Label77.TabIndex = 25
        Me.Label77.Text = "Spell ID 4 :"
        '
        'spellid_4
        '
        Me.spellid_4.AutoSize = True
        Me.spellid_4.ForeColor = System.Drawing.Color.White
        Me.spellid_4.Location = New System.Drawing.Point(174, 306)
        Me.spellid_4.Name = "spellid_4"
        Me.spellid_4.Size = New System.Drawing.Size(13, 13)
        Me.spellid_4.TabIndex = 26
        Me.spellid_4.Text = "0"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(12, 329)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(73, 13)
        Me.Label86.TabIndex = 27
        Me.Label86.Text = "Trigger 4 :"
        '
        'spelltrigger_4
        '
        Me.spelltrigger_4.AutoSize = True
        Me.spelltrigger_4.ForeColor = System.Drawing.Color.White
        Me.spelltrigger_4.Location = New System.Drawing.Point(174, 326)
        Me.spelltrigger_4.Name = "spelltrigger_4"
        Me.spelltrigger_4.Size = New System.Drawing.Size(13, 13)
        Me.spelltrigger_4.TabIndex = 28
        Me.spelltrigger_4.Text = "0"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(12, 349)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(73, 13)
        Me.Label95.TabIndex = 29
        Me.Label95.Text = "Charges 4 :"
        '
        'spellcharges_4
        '
        Me.spellcharges_4.AutoSize = True
        Me.spellcharges_4.ForeColor = System.Drawing.Color.White
        Me.spellcharges_4.Location = New System.Drawing.Point(174, 346)
        Me.spellcharges_4.Name = "spellcharges_4"
        Me.spellcharges_4.Size = New System.Drawing.Size(13, 13)
        Me.spellcharges_4.TabIndex = 30
        Me.spellcharges_4.Text = "0"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(12, 369)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(79, 13)
        Me.Label114.TabIndex = 31
        Me.Label114.Text = "Cooldown 4 :"
        '
        'spellcooldown_4
        '
        Me.spellcooldown_4.AutoSize = True
        Me.spellcooldown_4.ForeColor = System.Drawing.Color.White
        Me.spellcooldown_4.Location = New System.Drawing.Point(174, 366)
        Me.spellcooldown_4.Name = "spellcooldown_4"
        Me.spellcooldown_4.Size = New System.Drawing.Size(13, 13)
        Me.spellcooldown_4.TabIndex = 32
        Me.spellcooldown_4.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(12, 399)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 13)
        Me.Label78.TabIndex = 33
        Me.Label78.Text = "Spell ID 5 :"
        '
        'spellid_5
        '
        Me.spellid_5.AutoSize = True
        Me.spellid_5.ForeColor = System.Drawing.Color.White
        Me.spellid_5.Location = New System.Drawing.Point(174, 396)
        Me.spellid_5.Name = "spellid_5"
        Me.spellid_5.Size = New System.Drawing.Size(13, 13)
        Me.spellid_5.TabIndex = 34
        Me.spellid_5.Text = "0"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(12, 419)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(73, 13)
        Me.Label87.TabIndex = 35
        Me.Label87.Text = "Trigger 5 :"
        '
        'spelltrigger_5
        '
        Me.spelltrigger_5.AutoSize = True
        Me.spelltrigger_5.ForeColor = System.Drawing.Color.White
        Me.spelltrigger_5.Location = New System.Drawing.Point(174, 416)
        Me.spelltrigger_5.Name = "spelltrigger_5"
        Me.spelltrigger_5.Size = New System.Drawing.Size(13, 13)
        Me.spelltrigger_5.TabIndex = 36
        Me.spelltrigger_5.Text = "0"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(12, 439)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(73, 13)
        Me.Label96.TabIndex = 37
        Me.Label96.Text = "Charges 5 :"
        '
        'spellcharges_5
        '
        Me.spellcharges_5.AutoSize = True
        Me.spellcharges_5.ForeColor = System.Drawing.Color.White
        Me.spellcharges_5.Location = New System.Drawing.Point(174, 436)
        Me.spellcharges_5.Name = "spellcharges_5"
        Me.spellcharges_5.Size = New System.Drawing.Size(13, 13)
        Me.spellcharges_5.TabIndex = 38
        Me.spellcharges_5.Text = "0"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(12, 459)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(79, 13)
        Me.Label115.TabIndex = 39
        Me.Label115.Text = "Cooldown 5 :"
        '
        'spellcooldown_5
        '
        Me.spellcooldown_5.AutoSize = True
        Me.spellcooldown_5.ForeColor = System.Drawing.Color.White
        Me.spellcooldown_5.Location = New System.Drawing.Point(174, 456)
        Me.spellcooldown_5.Name = "spellcooldown_5"
        Me.spellcooldown_5.Size = New System.Drawing.Size(13, 13)
        Me.spellcooldown_5.TabIndex = 40
        Me.spellcooldown_5.Text = "0"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(177, 491)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox17.TabIndex = 41
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox18.Location = New System.Drawing.Point(-1, 491)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox18.TabIndex = 42
        '
        'Form5
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(395, 55)
        Me.Controls.Add(Me.InfluenceTheme1)
        Me.Controls.Add(Me.pick1)
        Me.Controls.Add(Me.pick2)
        Me.Controls.Add(Me.pick3)
        Me.Controls.Add(Me.pick4)
        Me.Controls.Add(Me.pick5)
        Me.Controls.Add(Me.pick6)
        Me.Controls.Add(Me.pick7)
        Me.Controls.Add(Me.Pick8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form5"
        Me.Text = "Item Result"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents InfluenceTheme1 As InfluenceTheme
    Friend WithEvents pick1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox22 As InfluenceComboBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1000 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents entry As System.Windows.Forms.Label
    Friend WithEvents DisplayID As System.Windows.Forms.Label
    Friend WithEvents itemname As System.Windows.Forms.Label
    Friend WithEvents ItemColorHex As System.Windows.Forms.Label
    Friend WithEvents itemDescription As System.Windows.Forms.Label
    Friend WithEvents Quality As System.Windows.Forms.Label
    Friend WithEvents pick2 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents AllowableClass As System.Windows.Forms.Label
    Friend WithEvents Classname As System.Windows.Forms.Label
    Friend WithEvents Racename As System.Windows.Forms.Label
    Friend WithEvents AllowableRace As System.Windows.Forms.Label
    Friend WithEvents class_id As System.Windows.Forms.Label
    Friend WithEvents subclass_id As System.Windows.Forms.Label
    Friend WithEvents maxcount As System.Windows.Forms.Label
    Friend WithEvents RequiredLevel As System.Windows.Forms.Label
    Friend WithEvents ItemLevel As System.Windows.Forms.Label
    Friend WithEvents itemset As System.Windows.Forms.Label
    Friend WithEvents pick3 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents dmg_type1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dmg_type2 As System.Windows.Forms.Label
    Friend WithEvents dmgname1 As System.Windows.Forms.Label
    Friend WithEvents dmgname2 As System.Windows.Forms.Label
    Friend WithEvents dmg_min1 As System.Windows.Forms.Label
    Friend WithEvents dmg_max1 As System.Windows.Forms.Label
    Friend WithEvents dmg_min2 As System.Windows.Forms.Label
    Friend WithEvents dmg_max2 As System.Windows.Forms.Label
    Friend WithEvents Armor As System.Windows.Forms.Label
    Friend WithEvents delay As System.Windows.Forms.Label
    Friend WithEvents pick4 As System.Windows.Forms.Panel
End Class
