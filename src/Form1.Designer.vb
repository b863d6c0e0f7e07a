<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.textbox20 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.entrybox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.displayidbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qualitybox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.InfluenceComboBox7 = New Armor_Creator.InfluenceComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox1 = New Armor_Creator.InfluenceTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox7 = New Armor_Creator.InfluenceTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox6 = New Armor_Creator.InfluenceTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox5 = New Armor_Creator.InfluenceTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.colorbutton = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox30 = New Armor_Creator.InfluenceTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox31 = New Armor_Creator.InfluenceTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox32 = New Armor_Creator.InfluenceTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox33 = New Armor_Creator.InfluenceTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox34 = New Armor_Creator.InfluenceTextBox()
        Me.quotemark = New System.Windows.Forms.Label()
        Me.resultbutton = New System.Windows.Forms.Button()
        Me.sqlbutton = New System.Windows.Forms.Button()
        Me.previewbutton = New System.Windows.Forms.Button()
        Me.dbcbutton = New System.Windows.Forms.Button()
        Me.settingsbutton = New System.Windows.Forms.Button()
        Me.updatebutton = New System.Windows.Forms.Button()
        Me.donatebutton = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item name :"
        '
        'textbox20
        '
        Me.textbox20.Location = New System.Drawing.Point(127, 12)
        Me.textbox20.Name = "textbox20"
        Me.textbox20.Size = New System.Drawing.Size(180, 20)
        Me.textbox20.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Entry (empty = next) :"
        '
        'entrybox
        '
        Me.entrybox.Location = New System.Drawing.Point(127, 39)
        Me.entrybox.Name = "entrybox"
        Me.entrybox.Size = New System.Drawing.Size(180, 20)
        Me.entrybox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Display ID :"
        '
        'displayidbox
        '
        Me.displayidbox.Location = New System.Drawing.Point(127, 66)
        Me.displayidbox.Name = "displayidbox"
        Me.displayidbox.Size = New System.Drawing.Size(180, 20)
        Me.displayidbox.TabIndex = 5
        Me.displayidbox.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Quality :"
        '
        'qualitybox
        '
        Me.qualitybox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qualitybox.Items.AddRange(New Object() {"Poor", "Common", "Uncommon", "Rare", "Epic", "Legendary", "Artifact", "Heirloom"})
        Me.qualitybox.Location = New System.Drawing.Point(127, 93)
        Me.qualitybox.Name = "qualitybox"
        Me.qualitybox.Size = New System.Drawing.Size(180, 20)
        Me.qualitybox.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Item type :"
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Items.AddRange(New Object() {"Miscellaneous", "Cloth", "Leather", "Mail", "Plate", "Shield", "Axe", "Two-Handed Axe", "Bow", "Gun", "Mace", "Two-Handed Mace", "Polearm", "Sword", "Two-Handed Sword", "Staff", "Fist Weapon", "Dagger", "Thrown", "Crossbow", "Wand"})
        Me.ComboBox19.Location = New System.Drawing.Point(127, 120)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox19.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Inventory type :"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Items.AddRange(New Object() {"Head", "Shoulder", "Chest", "Hands", "Legs", "Wrists", "Waist", "Feet", "Back", "Shirt", "Tabard", "Robe", "Neck", "Finger", "Trinket", "Weapon", "Main Hand", "Two Hand", "Off Hand", "Shield", "Wand / Gun", "Bow", "Thrown", "Relic"})
        Me.ComboBox22.Location = New System.Drawing.Point(127, 147)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox22.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Bonding :"
        '
        'InfluenceComboBox7
        '
        Me.InfluenceComboBox7.Items.AddRange(New Object() {"No bounds", "Binds when picked up", "Binds when equipped", "Binds when used", "Quest item"})
        Me.InfluenceComboBox7.Location = New System.Drawing.Point(127, 174)
        Me.InfluenceComboBox7.Name = "InfluenceComboBox7"
        Me.InfluenceComboBox7.Size = New System.Drawing.Size(180, 20)
        Me.InfluenceComboBox7.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Item level :"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(127, 201)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(180, 20)
        Me.TextBox22.TabIndex = 15
        Me.TextBox22.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Required level :"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(127, 228)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(180, 20)
        Me.TextBox21.TabIndex = 17
        Me.TextBox21.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Durability :"
        '
        'InfluenceTextBox1
        '
        Me.InfluenceTextBox1.Location = New System.Drawing.Point(127, 255)
        Me.InfluenceTextBox1.Name = "InfluenceTextBox1"
        Me.InfluenceTextBox1.Size = New System.Drawing.Size(180, 20)
        Me.InfluenceTextBox1.TabIndex = 19
        Me.InfluenceTextBox1.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Sell gold :"
        '
        'InfluenceTextBox7
        '
        Me.InfluenceTextBox7.Location = New System.Drawing.Point(127, 282)
        Me.InfluenceTextBox7.Name = "InfluenceTextBox7"
        Me.InfluenceTextBox7.Size = New System.Drawing.Size(180, 20)
        Me.InfluenceTextBox7.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Sell silver :"
        '
        'InfluenceTextBox6
        '
        Me.InfluenceTextBox6.Location = New System.Drawing.Point(127, 309)
        Me.InfluenceTextBox6.Name = "InfluenceTextBox6"
        Me.InfluenceTextBox6.Size = New System.Drawing.Size(180, 20)
        Me.InfluenceTextBox6.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 339)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Sell copper :"
        '
        'InfluenceTextBox5
        '
        Me.InfluenceTextBox5.Location = New System.Drawing.Point(127, 336)
        Me.InfluenceTextBox5.Name = "InfluenceTextBox5"
        Me.InfluenceTextBox5.Size = New System.Drawing.Size(180, 20)
        Me.InfluenceTextBox5.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Name colour :"
        '
        'colorbutton
        '
        Me.colorbutton.Location = New System.Drawing.Point(127, 363)
        Me.colorbutton.Name = "colorbutton"
        Me.colorbutton.Size = New System.Drawing.Size(180, 23)
        Me.colorbutton.TabIndex = 27
        Me.colorbutton.BackColor = System.Drawing.Color.Black
        Me.colorbutton.Text = "Pick Colour"
        Me.colorbutton.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(330, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Stats (name / value) :"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(330, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox1.TabIndex = 29
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(526, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 30
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(330, 66)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox2.TabIndex = 31
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(526, 66)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox2.TabIndex = 32
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(330, 93)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox3.TabIndex = 33
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(526, 93)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 20)
        Me.TextBox3.TabIndex = 34
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Location = New System.Drawing.Point(330, 120)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox4.TabIndex = 35
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(526, 120)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox4.TabIndex = 36
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Location = New System.Drawing.Point(330, 147)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox5.TabIndex = 37
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(526, 147)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox5.TabIndex = 38
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Location = New System.Drawing.Point(330, 174)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox6.TabIndex = 39
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(526, 174)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(60, 20)
        Me.TextBox6.TabIndex = 40
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Location = New System.Drawing.Point(330, 201)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox7.TabIndex = 41
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(526, 201)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 20)
        Me.TextBox7.TabIndex = 42
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Location = New System.Drawing.Point(330, 228)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox8.TabIndex = 43
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(526, 228)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox8.TabIndex = 44
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Location = New System.Drawing.Point(330, 255)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox9.TabIndex = 45
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(526, 255)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 20)
        Me.TextBox9.TabIndex = 46
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Location = New System.Drawing.Point(330, 282)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox10.TabIndex = 47
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(526, 282)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(60, 20)
        Me.TextBox10.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(605, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Host :"
        '
        'InfluenceTextBox30
        '
        Me.InfluenceTextBox30.Location = New System.Drawing.Point(720, 12)
        Me.InfluenceTextBox30.Name = "InfluenceTextBox30"
        Me.InfluenceTextBox30.Size = New System.Drawing.Size(130, 20)
        Me.InfluenceTextBox30.TabIndex = 50
        Me.InfluenceTextBox30.Text = "localhost"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(605, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 13)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Port :"
        '
        'InfluenceTextBox31
        '
        Me.InfluenceTextBox31.Location = New System.Drawing.Point(720, 39)
        Me.InfluenceTextBox31.Name = "InfluenceTextBox31"
        Me.InfluenceTextBox31.Size = New System.Drawing.Size(130, 20)
        Me.InfluenceTextBox31.TabIndex = 52
        Me.InfluenceTextBox31.Text = "3306"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(605, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 13)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "User :"
        '
        'InfluenceTextBox32
        '
        Me.InfluenceTextBox32.Location = New System.Drawing.Point(720, 66)
        Me.InfluenceTextBox32.Name = "InfluenceTextBox32"
        Me.InfluenceTextBox32.Size = New System.Drawing.Size(130, 20)
        Me.InfluenceTextBox32.TabIndex = 54
        Me.InfluenceTextBox32.Text = "root"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(605, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 13)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "Password :"
        '
        'InfluenceTextBox33
        '
        Me.InfluenceTextBox33.Location = New System.Drawing.Point(720, 93)
        Me.InfluenceTextBox33.Name = "InfluenceTextBox33"
        Me.InfluenceTextBox33.Size = New System.Drawing.Size(130, 20)
        Me.InfluenceTextBox33.TabIndex = 56
        Me.InfluenceTextBox33.UseSystemPasswordChar = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(605, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 13)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "Database :"
        '
        'InfluenceTextBox34
        '
        Me.InfluenceTextBox34.Location = New System.Drawing.Point(720, 120)
        Me.InfluenceTextBox34.Name = "InfluenceTextBox34"
        Me.InfluenceTextBox34.Size = New System.Drawing.Size(130, 20)
        Me.InfluenceTextBox34.TabIndex = 58
        Me.InfluenceTextBox34.Text = "world"
        '
        'quotemark
        '
        Me.quotemark.Location = New System.Drawing.Point(605, 147)
        Me.quotemark.Name = "quotemark"
        Me.quotemark.Size = New System.Drawing.Size(10, 13)
        Me.quotemark.TabIndex = 59
        Me.quotemark.Text = "'"
        Me.quotemark.Visible = False
        '
        'resultbutton
        '
        Me.resultbutton.Location = New System.Drawing.Point(605, 330)
        Me.resultbutton.Name = "resultbutton"
        Me.resultbutton.Size = New System.Drawing.Size(130, 26)
        Me.resultbutton.TabIndex = 60
        Me.resultbutton.Text = "Result"
        Me.resultbutton.UseVisualStyleBackColor = True
        '
        'sqlbutton
        '
        Me.sqlbutton.Location = New System.Drawing.Point(605, 360)
        Me.sqlbutton.Name = "sqlbutton"
        Me.sqlbutton.Size = New System.Drawing.Size(130, 26)
        Me.sqlbutton.TabIndex = 61
        Me.sqlbutton.Text = "Generate SQL"
        Me.sqlbutton.UseVisualStyleBackColor = True
        '
        'previewbutton
        '
        Me.previewbutton.Location = New System.Drawing.Point(605, 390)
        Me.previewbutton.Name = "previewbutton"
        Me.previewbutton.Size = New System.Drawing.Size(130, 26)
        Me.previewbutton.TabIndex = 62
        Me.previewbutton.Text = "Preview"
        Me.previewbutton.UseVisualStyleBackColor = True
        '
        'dbcbutton
        '
        Me.dbcbutton.Location = New System.Drawing.Point(605, 420)
        Me.dbcbutton.Name = "dbcbutton"
        Me.dbcbutton.Size = New System.Drawing.Size(130, 26)
        Me.dbcbutton.TabIndex = 63
        Me.dbcbutton.Text = "Item DBC"
        Me.dbcbutton.UseVisualStyleBackColor = True
        '
        'settingsbutton
        '
        Me.settingsbutton.Location = New System.Drawing.Point(605, 450)
        Me.settingsbutton.Name = "settingsbutton"
        Me.settingsbutton.Size = New System.Drawing.Size(130, 26)
        Me.settingsbutton.TabIndex = 64
        Me.settingsbutton.Text = "Settings"
        Me.settingsbutton.UseVisualStyleBackColor = True
        '
        'updatebutton
        '
        Me.updatebutton.Location = New System.Drawing.Point(605, 480)
        Me.updatebutton.Name = "updatebutton"
        Me.updatebutton.Size = New System.Drawing.Size(130, 26)
        Me.updatebutton.TabIndex = 65
        Me.updatebutton.Text = "Update Link"
        Me.updatebutton.UseVisualStyleBackColor = True
        '
        'donatebutton
        '
        Me.donatebutton.Location = New System.Drawing.Point(605, 510)
        Me.donatebutton.Name = "donatebutton"
        Me.donatebutton.Size = New System.Drawing.Size(130, 26)
        Me.donatebutton.TabIndex = 66
        Me.donatebutton.Text = "Donate"
        Me.donatebutton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 550)
        Me.Controls.Add(Me.donatebutton)
        Me.Controls.Add(Me.updatebutton)
        Me.Controls.Add(Me.settingsbutton)
        Me.Controls.Add(Me.dbcbutton)
        Me.Controls.Add(Me.previewbutton)
        Me.Controls.Add(Me.sqlbutton)
        Me.Controls.Add(Me.resultbutton)
        Me.Controls.Add(Me.quotemark)
        Me.Controls.Add(Me.InfluenceTextBox34)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.InfluenceTextBox33)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.InfluenceTextBox32)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.InfluenceTextBox31)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.InfluenceTextBox30)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.colorbutton)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.InfluenceTextBox5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.InfluenceTextBox6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.InfluenceTextBox7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.InfluenceTextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.InfluenceComboBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.qualitybox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.displayidbox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.entrybox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.textbox20)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Armor Creator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents textbox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents entrybox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents displayidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qualitybox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents InfluenceComboBox7 As Armor_Creator.InfluenceComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox1 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox7 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox6 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox5 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents colorbutton As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox30 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox31 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox32 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox33 As Armor_Creator.InfluenceTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox34 As Armor_Creator.InfluenceTextBox
    Friend WithEvents quotemark As System.Windows.Forms.Label
    Friend WithEvents resultbutton As System.Windows.Forms.Button
    Friend WithEvents sqlbutton As System.Windows.Forms.Button
    Friend WithEvents previewbutton As System.Windows.Forms.Button
    Friend WithEvents dbcbutton As System.Windows.Forms.Button
    Friend WithEvents settingsbutton As System.Windows.Forms.Button
    Friend WithEvents updatebutton As System.Windows.Forms.Button
    Friend WithEvents donatebutton As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
