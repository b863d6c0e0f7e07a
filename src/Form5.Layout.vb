Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(61, 228)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(47, 18)
        Me.Label75.TabIndex = 162
        Me.Label75.Text = "Name :"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label71.Location = New System.Drawing.Point(14, 192)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(85, 18)
        Me.Label71.TabIndex = 161
        Me.Label71.Text = "Socket Bonus"
        '
        'socketColor_3
        '
        Me.socketColor_3.AutoSize = True
        Me.socketColor_3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketColor_3.ForeColor = System.Drawing.Color.White
        Me.socketColor_3.Location = New System.Drawing.Point(215, 135)
        Me.socketColor_3.Name = "socketColor_3"
        Me.socketColor_3.Size = New System.Drawing.Size(15, 18)
        Me.socketColor_3.TabIndex = 160
        Me.socketColor_3.Text = "0"
        '
        'socketColor_2
        '
        Me.socketColor_2.AutoSize = True
        Me.socketColor_2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketColor_2.ForeColor = System.Drawing.Color.White
        Me.socketColor_2.Location = New System.Drawing.Point(215, 101)
        Me.socketColor_2.Name = "socketColor_2"
        Me.socketColor_2.Size = New System.Drawing.Size(15, 18)
        Me.socketColor_2.TabIndex = 159
        Me.socketColor_2.Text = "0"
        '
        'socketColor_1
        '
        Me.socketColor_1.AutoSize = True
        Me.socketColor_1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketColor_1.ForeColor = System.Drawing.Color.White
        Me.socketColor_1.Location = New System.Drawing.Point(215, 65)
        Me.socketColor_1.Name = "socketColor_1"
        Me.socketColor_1.Size = New System.Drawing.Size(15, 18)
        Me.socketColor_1.TabIndex = 158
        Me.socketColor_1.Text = "0"
        '
        'socketColor3
        '
        Me.socketColor3.AutoSize = True
        Me.socketColor3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketColor3.ForeColor = System.Drawing.Color.White
        Me.socketColor3.Location = New System.Drawing.Point(59, 135)
        Me.socketColor3.Name = "socketColor3"
        Me.socketColor3.Size = New System.Drawing.Size(59, 18)
        Me.socketColor3.TabIndex = 157
        Me.socketColor3.Text = "Disabled"
        '
        'socketColor2
        '
        Me.socketColor2.AutoSize = True
        Me.socketColor2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketColor2.ForeColor = System.Drawing.Color.White
        Me.socketColor2.Location = New System.Drawing.Point(59, 101)
        Me.socketColor2.Name = "socketColor2"
        Me.socketColor2.Size = New System.Drawing.Size(59, 18)
        Me.socketColor2.TabIndex = 156
        Me.socketColor2.Text = "Disabled"
        '
        'socketcolor1
        '
        Me.socketcolor1.AutoSize = True
        Me.socketcolor1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.socketcolor1.ForeColor = System.Drawing.Color.White
        Me.socketcolor1.Location = New System.Drawing.Point(59, 69)
        Me.socketcolor1.Name = "socketcolor1"
        Me.socketcolor1.Size = New System.Drawing.Size(59, 18)
        Me.socketcolor1.TabIndex = 152
        Me.socketcolor1.Text = "Disabled"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(206, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(40, 18)
        Me.Label61.TabIndex = 151
        Me.Label61.Text = "Value"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(59, 31)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 18)
        Me.Label60.TabIndex = 150
        Me.Label60.Text = "Name :"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label59.Location = New System.Drawing.Point(12, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(52, 18)
        Me.Label59.TabIndex = 149
        Me.Label59.Text = "Sockets"
        '
        'pick5
        '
        Me.pick5.Controls.Add(Me.Label67)
        Me.pick5.Controls.Add(Me.FlagsExtra)
        Me.pick5.Controls.Add(Me.InventoryTypeName)
        Me.pick5.Controls.Add(Me.typename)
        Me.pick5.Controls.Add(Me.Label34)
        Me.pick5.Controls.Add(Me.Flags)
        Me.pick5.Controls.Add(Me.InventoryType)
        Me.pick5.Controls.Add(Me.Label32)
        Me.pick5.Controls.Add(Me.arcane_res)
        Me.pick5.Controls.Add(Me.frost_res)
        Me.pick5.Controls.Add(Me.shadow_res)
        Me.pick5.Controls.Add(Me.nature_res)
        Me.pick5.Controls.Add(Me.holy_res)
        Me.pick5.Controls.Add(Me.fire_res)
        Me.pick5.Controls.Add(Me.Label57)
        Me.pick5.Controls.Add(Me.Label55)
        Me.pick5.Controls.Add(Me.Label54)
        Me.pick5.Controls.Add(Me.Label51)
        Me.pick5.Controls.Add(Me.Label50)
        Me.pick5.Controls.Add(Me.Label47)
        Me.pick5.Controls.Add(Me.Label46)
        Me.pick5.Controls.Add(Me.Label43)
        Me.pick5.Controls.Add(Me.Label31)
        Me.pick5.Controls.Add(Me.PictureBox10)
        Me.pick5.Controls.Add(Me.PictureBox11)
        Me.pick5.Location = New System.Drawing.Point(0, 51)
        Me.pick5.Name = "pick5"
        Me.pick5.Size = New System.Drawing.Size(395, 10)
        Me.pick5.TabIndex = 44
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(8, 371)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 17)
        Me.Label67.TabIndex = 218
        Me.Label67.Text = "FlagsExtra"
        '
        'FlagsExtra
        '
        Me.FlagsExtra.AutoSize = True
        Me.FlagsExtra.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsExtra.ForeColor = System.Drawing.Color.White
        Me.FlagsExtra.Location = New System.Drawing.Point(246, 368)
        Me.FlagsExtra.Name = "FlagsExtra"
        Me.FlagsExtra.Size = New System.Drawing.Size(15, 18)
        Me.FlagsExtra.TabIndex = 217
        Me.FlagsExtra.Text = "0"
        '
        'InventoryTypeName
        '
        Me.InventoryTypeName.AutoSize = True
        Me.InventoryTypeName.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryTypeName.ForeColor = System.Drawing.Color.White
        Me.InventoryTypeName.Location = New System.Drawing.Point(291, 292)
        Me.InventoryTypeName.Name = "InventoryTypeName"
        Me.InventoryTypeName.Size = New System.Drawing.Size(0, 15)
        Me.InventoryTypeName.TabIndex = 216
        '
        'typename
        '
        Me.typename.AutoSize = True
        Me.typename.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.typename.ForeColor = System.Drawing.Color.White
        Me.typename.Location = New System.Drawing.Point(231, 292)
        Me.typename.Name = "typename"
        Me.typename.Size = New System.Drawing.Size(0, 15)
        Me.typename.TabIndex = 215
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(8, 334)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 17)
        Me.Label34.TabIndex = 214
        Me.Label34.Text = "Flags"
        '
        'Flags
        '
        Me.Flags.AutoSize = True
        Me.Flags.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flags.ForeColor = System.Drawing.Color.White
        Me.Flags.Location = New System.Drawing.Point(246, 331)
        Me.Flags.Name = "Flags"
        Me.Flags.Size = New System.Drawing.Size(15, 18)
        Me.Flags.TabIndex = 213
        Me.Flags.Text = "0"
        '
        'InventoryType
        '
        Me.InventoryType.AutoSize = True
        Me.InventoryType.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryType.ForeColor = System.Drawing.Color.White
        Me.InventoryType.Location = New System.Drawing.Point(194, 292)
        Me.InventoryType.Name = "InventoryType"
        Me.InventoryType.Size = New System.Drawing.Size(0, 18)
        Me.InventoryType.TabIndex = 212
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(7, 292)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(169, 17)
        Me.Label32.TabIndex = 211
        Me.Label32.Text = "Inventory ID / Type / Name :"
        '
        'arcane_res
        '
        Me.arcane_res.AutoSize = True
        Me.arcane_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arcane_res.ForeColor = System.Drawing.Color.White
        Me.arcane_res.Location = New System.Drawing.Point(246, 242)
        Me.arcane_res.Name = "arcane_res"
        Me.arcane_res.Size = New System.Drawing.Size(15, 18)
        Me.arcane_res.TabIndex = 210
        Me.arcane_res.Text = "0"
        '
        'frost_res
        '
        Me.frost_res.AutoSize = True
        Me.frost_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frost_res.ForeColor = System.Drawing.Color.White
        Me.frost_res.Location = New System.Drawing.Point(246, 208)
        Me.frost_res.Name = "frost_res"
        Me.frost_res.Size = New System.Drawing.Size(15, 18)
        Me.frost_res.TabIndex = 209
        Me.frost_res.Text = "0"
        '
        'shadow_res
        '
        Me.shadow_res.AutoSize = True
        Me.shadow_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shadow_res.ForeColor = System.Drawing.Color.White
        Me.shadow_res.Location = New System.Drawing.Point(246, 172)
        Me.shadow_res.Name = "shadow_res"
        Me.shadow_res.Size = New System.Drawing.Size(15, 18)
        Me.shadow_res.TabIndex = 208
        Me.shadow_res.Text = "0"
        '
        'nature_res
        '
        Me.nature_res.AutoSize = True
        Me.nature_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nature_res.ForeColor = System.Drawing.Color.White
        Me.nature_res.Location = New System.Drawing.Point(246, 136)
        Me.nature_res.Name = "nature_res"
        Me.nature_res.Size = New System.Drawing.Size(15, 18)
        Me.nature_res.TabIndex = 207
        Me.nature_res.Text = "0"
        '
        'holy_res
        '
        Me.holy_res.AutoSize = True
        Me.holy_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.holy_res.ForeColor = System.Drawing.Color.White
        Me.holy_res.Location = New System.Drawing.Point(246, 102)
        Me.holy_res.Name = "holy_res"
        Me.holy_res.Size = New System.Drawing.Size(15, 18)
        Me.holy_res.TabIndex = 206
        Me.holy_res.Text = "0"
        '
        'fire_res
        '
        Me.fire_res.AutoSize = True
        Me.fire_res.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fire_res.ForeColor = System.Drawing.Color.White
        Me.fire_res.Location = New System.Drawing.Point(246, 66)
        Me.fire_res.Name = "fire_res"
        Me.fire_res.Size = New System.Drawing.Size(15, 18)
        Me.fire_res.TabIndex = 205
        Me.fire_res.Text = "0"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(237, 38)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 21)
        Me.Label57.TabIndex = 204
        Me.Label57.Text = "Value"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(30, 38)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 21)
        Me.Label55.TabIndex = 203
        Me.Label55.Text = "Type"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(31, 243)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(111, 17)
        Me.Label54.TabIndex = 202
        Me.Label54.Text = "Arcane Resistance :"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(31, 209)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(101, 17)
        Me.Label51.TabIndex = 201
        Me.Label51.Text = "Frost Resistance :"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(31, 173)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(116, 17)
        Me.Label50.TabIndex = 200
        Me.Label50.Text = "Shadow Resistance :"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(31, 137)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(111, 17)
        Me.Label47.TabIndex = 199
        Me.Label47.Text = "Nature Resistance :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(31, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(100, 17)
        Me.Label46.TabIndex = 198
        Me.Label46.Text = "Holy Resistance :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(31, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(94, 17)
        Me.Label43.TabIndex = 197
        Me.Label43.Text = "Fire Resistance :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label31.Location = New System.Drawing.Point(8, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 18)
        Me.Label31.TabIndex = 196
        Me.Label31.Text = "Resistance"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(177, 576)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox10.TabIndex = 194
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox11.Enabled = False
        Me.PictureBox11.Location = New System.Drawing.Point(-1, 576)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox11.TabIndex = 195
        Me.PictureBox11.TabStop = False
        '
        'pick4
        '
        Me.pick4.Controls.Add(Me.stats10)
        Me.pick4.Controls.Add(Me.stats9)
        Me.pick4.Controls.Add(Me.stats8)
        Me.pick4.Controls.Add(Me.stats7)
        Me.pick4.Controls.Add(Me.stats6)
        Me.pick4.Controls.Add(Me.stats5)
        Me.pick4.Controls.Add(Me.stats4)
        Me.pick4.Controls.Add(Me.stats3)
        Me.pick4.Controls.Add(Me.stats2)
        Me.pick4.Controls.Add(Me.stats1)
        Me.pick4.Controls.Add(Me.StatsCount)
        Me.pick4.Controls.Add(Me.Label30)
        Me.pick4.Controls.Add(Me.Label109)
        Me.pick4.Controls.Add(Me.Label108)
        Me.pick4.Controls.Add(Me.Label107)
        Me.pick4.Controls.Add(Me.Label106)
        Me.pick4.Controls.Add(Me.Label105)
        Me.pick4.Controls.Add(Me.Label104)
        Me.pick4.Controls.Add(Me.Label103)
        Me.pick4.Controls.Add(Me.Label102)
        Me.pick4.Controls.Add(Me.Label101)
        Me.pick4.Controls.Add(Me.Label100)
        Me.pick4.Controls.Add(Me.Label29)
        Me.pick4.Controls.Add(Me.Label28)
        Me.pick4.Controls.Add(Me.stat_type10)
        Me.pick4.Controls.Add(Me.stat_type9)
        Me.pick4.Controls.Add(Me.stat_type8)
        Me.pick4.Controls.Add(Me.stat_type7)
        Me.pick4.Controls.Add(Me.stat_type6)
        Me.pick4.Controls.Add(Me.stat_type5)
        Me.pick4.Controls.Add(Me.stat_type4)
        Me.pick4.Controls.Add(Me.stat_type3)
        Me.pick4.Controls.Add(Me.stat_type2)
        Me.pick4.Controls.Add(Me.stat_type1)
        Me.pick4.Controls.Add(Me.Label27)
        Me.pick4.Controls.Add(Me.stat_value10)
        Me.pick4.Controls.Add(Me.stat_value9)
        Me.pick4.Controls.Add(Me.stat_value8)
        Me.pick4.Controls.Add(Me.stat_value7)
        Me.pick4.Controls.Add(Me.stat_value6)
        Me.pick4.Controls.Add(Me.stat_value5)
        Me.pick4.Controls.Add(Me.stat_value4)
        Me.pick4.Controls.Add(Me.stat_value3)
        Me.pick4.Controls.Add(Me.stat_value2)
        Me.pick4.Controls.Add(Me.stat_value1)
        Me.pick4.Controls.Add(Me.Label26)
        Me.pick4.Controls.Add(Me.t10)
        Me.pick4.Controls.Add(Me.t9)
        Me.pick4.Controls.Add(Me.t8)
        Me.pick4.Controls.Add(Me.t7)
        Me.pick4.Controls.Add(Me.t6)
        Me.pick4.Controls.Add(Me.t5)
        Me.pick4.Controls.Add(Me.t4)
        Me.pick4.Controls.Add(Me.t3)
        Me.pick4.Controls.Add(Me.t2)
        Me.pick4.Controls.Add(Me.t1)
        Me.pick4.Controls.Add(Me.PictureBox8)
        Me.pick4.Controls.Add(Me.PictureBox9)
        Me.pick4.Location = New System.Drawing.Point(0, 51)
        Me.pick4.Name = "pick4"
        Me.pick4.Size = New System.Drawing.Size(395, 10)
        Me.pick4.TabIndex = 43
        '
        'stats10
        '
        Me.stats10.AutoSize = True
        Me.stats10.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats10.ForeColor = System.Drawing.Color.White
        Me.stats10.Location = New System.Drawing.Point(358, 376)
        Me.stats10.Name = "stats10"
        Me.stats10.Size = New System.Drawing.Size(13, 15)
        Me.stats10.TabIndex = 249
        Me.stats10.Text = "1"
        '
        'stats9
        '
        Me.stats9.AutoSize = True
        Me.stats9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats9.ForeColor = System.Drawing.Color.White
        Me.stats9.Location = New System.Drawing.Point(358, 340)
        Me.stats9.Name = "stats9"
        Me.stats9.Size = New System.Drawing.Size(13, 15)
        Me.stats9.TabIndex = 248
        Me.stats9.Text = "1"
        '
        'stats8
        '
        Me.stats8.AutoSize = True
        Me.stats8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats8.ForeColor = System.Drawing.Color.White
        Me.stats8.Location = New System.Drawing.Point(358, 303)
        Me.stats8.Name = "stats8"
        Me.stats8.Size = New System.Drawing.Size(13, 15)
        Me.stats8.TabIndex = 247
        Me.stats8.Text = "1"
        '
        'stats7
        '
        Me.stats7.AutoSize = True
        Me.stats7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats7.ForeColor = System.Drawing.Color.White
        Me.stats7.Location = New System.Drawing.Point(358, 267)
        Me.stats7.Name = "stats7"
        Me.stats7.Size = New System.Drawing.Size(13, 15)
        Me.stats7.TabIndex = 246
        Me.stats7.Text = "1"
        '
        'stats6
        '
        Me.stats6.AutoSize = True
        Me.stats6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats6.ForeColor = System.Drawing.Color.White
        Me.stats6.Location = New System.Drawing.Point(358, 233)
        Me.stats6.Name = "stats6"
        Me.stats6.Size = New System.Drawing.Size(13, 15)
        Me.stats6.TabIndex = 245
        Me.stats6.Text = "1"
        '
        'stats5
        '
        Me.stats5.AutoSize = True
        Me.stats5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats5.ForeColor = System.Drawing.Color.White
        Me.stats5.Location = New System.Drawing.Point(358, 197)
        Me.stats5.Name = "stats5"
        Me.stats5.Size = New System.Drawing.Size(13, 15)
        Me.stats5.TabIndex = 244
        Me.stats5.Text = "1"
        '
        'stats4
        '
        Me.stats4.AutoSize = True
        Me.stats4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats4.ForeColor = System.Drawing.Color.White
        Me.stats4.Location = New System.Drawing.Point(358, 156)
        Me.stats4.Name = "stats4"
        Me.stats4.Size = New System.Drawing.Size(13, 15)
        Me.stats4.TabIndex = 243
        Me.stats4.Text = "1"
        '
        'stats3
        '
        Me.stats3.AutoSize = True
        Me.stats3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats3.ForeColor = System.Drawing.Color.White
        Me.stats3.Location = New System.Drawing.Point(358, 120)
        Me.stats3.Name = "stats3"
        Me.stats3.Size = New System.Drawing.Size(13, 15)
        Me.stats3.TabIndex = 242
        Me.stats3.Text = "1"
        '
        'stats2
        '
        Me.stats2.AutoSize = True
        Me.stats2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats2.ForeColor = System.Drawing.Color.White
        Me.stats2.Location = New System.Drawing.Point(358, 86)
        Me.stats2.Name = "stats2"
        Me.stats2.Size = New System.Drawing.Size(13, 15)
        Me.stats2.TabIndex = 241
        Me.stats2.Text = "1"
        '
        'stats1
        '
        Me.stats1.AutoSize = True
        Me.stats1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats1.ForeColor = System.Drawing.Color.White
        Me.stats1.Location = New System.Drawing.Point(358, 50)
        Me.stats1.Name = "stats1"
        Me.stats1.Size = New System.Drawing.Size(13, 15)
        Me.stats1.TabIndex = 240
        Me.stats1.Text = "1"
        '
        'StatsCount
        '
        Me.StatsCount.AutoSize = True
        Me.StatsCount.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsCount.ForeColor = System.Drawing.Color.DodgerBlue
        Me.StatsCount.Location = New System.Drawing.Point(237, 449)
        Me.StatsCount.Name = "StatsCount"
        Me.StatsCount.Size = New System.Drawing.Size(22, 18)
        Me.StatsCount.TabIndex = 239
        Me.StatsCount.Text = "10"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label30.Location = New System.Drawing.Point(107, 449)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(131, 18)
        Me.Label30.TabIndex = 238
        Me.Label30.Text = "Enabled Stats Count :"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(276, 377)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(76, 15)
        Me.Label109.TabIndex = 237
        Me.Label109.Text = "Enabled Stats"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(276, 341)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 15)
        Me.Label108.TabIndex = 236
        Me.Label108.Text = "Enabled Stats"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(276, 304)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(76, 15)
        Me.Label107.TabIndex = 235
        Me.Label107.Text = "Enabled Stats"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(276, 268)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(76, 15)
        Me.Label106.TabIndex = 234
        Me.Label106.Text = "Enabled Stats"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(276, 234)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(76, 15)
        Me.Label105.TabIndex = 233
        Me.Label105.Text = "Enabled Stats"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(276, 198)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(76, 15)
        Me.Label104.TabIndex = 232
        Me.Label104.Text = "Enabled Stats"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(276, 157)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(76, 15)
        Me.Label103.TabIndex = 231
        Me.Label103.Text = "Enabled Stats"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(276, 121)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(76, 15)
        Me.Label102.TabIndex = 230
        Me.Label102.Text = "Enabled Stats"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(276, 87)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(76, 15)
        Me.Label101.TabIndex = 229
        Me.Label101.Text = "Enabled Stats"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(276, 51)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(76, 15)
        Me.Label100.TabIndex = 228
        Me.Label100.Text = "Enabled Stats"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(276, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(114, 13)
        Me.Label29.TabIndex = 227
        Me.Label29.Text = "Enabled / Disabled"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(244, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 13)
        Me.Label28.TabIndex = 226
        Me.Label28.Text = "ID"
        '
        'stat_type10
        '
        Me.stat_type10.AutoSize = True
        Me.stat_type10.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type10.ForeColor = System.Drawing.Color.White
        Me.stat_type10.Location = New System.Drawing.Point(244, 374)
        Me.stat_type10.Name = "stat_type10"
        Me.stat_type10.Size = New System.Drawing.Size(15, 18)
        Me.stat_type10.TabIndex = 225
        Me.stat_type10.Text = "0"
        '
        'stat_type9
        '
        Me.stat_type9.AutoSize = True
        Me.stat_type9.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type9.ForeColor = System.Drawing.Color.White
        Me.stat_type9.Location = New System.Drawing.Point(244, 338)
        Me.stat_type9.Name = "stat_type9"
        Me.stat_type9.Size = New System.Drawing.Size(15, 18)
        Me.stat_type9.TabIndex = 224
        Me.stat_type9.Text = "0"
        '
        'stat_type8
        '
        Me.stat_type8.AutoSize = True
        Me.stat_type8.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type8.ForeColor = System.Drawing.Color.White
        Me.stat_type8.Location = New System.Drawing.Point(244, 301)
        Me.stat_type8.Name = "stat_type8"
        Me.stat_type8.Size = New System.Drawing.Size(15, 18)
        Me.stat_type8.TabIndex = 223
        Me.stat_type8.Text = "0"
        '
        'stat_type7
        '
        Me.stat_type7.AutoSize = True
        Me.stat_type7.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type7.ForeColor = System.Drawing.Color.White
        Me.stat_type7.Location = New System.Drawing.Point(244, 265)
        Me.stat_type7.Name = "stat_type7"
        Me.stat_type7.Size = New System.Drawing.Size(15, 18)
        Me.stat_type7.TabIndex = 222
        Me.stat_type7.Text = "0"
        '
        'stat_type6
        '
        Me.stat_type6.AutoSize = True
        Me.stat_type6.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type6.ForeColor = System.Drawing.Color.White
        Me.stat_type6.Location = New System.Drawing.Point(244, 231)
        Me.stat_type6.Name = "stat_type6"
        Me.stat_type6.Size = New System.Drawing.Size(15, 18)
        Me.stat_type6.TabIndex = 221
        Me.stat_type6.Text = "0"
        '
        'stat_type5
        '
        Me.stat_type5.AutoSize = True
        Me.stat_type5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type5.ForeColor = System.Drawing.Color.White
        Me.stat_type5.Location = New System.Drawing.Point(244, 195)
        Me.stat_type5.Name = "stat_type5"
        Me.stat_type5.Size = New System.Drawing.Size(15, 18)
        Me.stat_type5.TabIndex = 220
        Me.stat_type5.Text = "0"
        '
        'stat_type4
        '
        Me.stat_type4.AutoSize = True
        Me.stat_type4.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type4.ForeColor = System.Drawing.Color.White
        Me.stat_type4.Location = New System.Drawing.Point(244, 154)
        Me.stat_type4.Name = "stat_type4"
        Me.stat_type4.Size = New System.Drawing.Size(15, 18)
        Me.stat_type4.TabIndex = 219
        Me.stat_type4.Text = "0"
        '
        'stat_type3
        '
        Me.stat_type3.AutoSize = True
        Me.stat_type3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type3.ForeColor = System.Drawing.Color.White
        Me.stat_type3.Location = New System.Drawing.Point(244, 118)
        Me.stat_type3.Name = "stat_type3"
        Me.stat_type3.Size = New System.Drawing.Size(15, 18)
        Me.stat_type3.TabIndex = 218
        Me.stat_type3.Text = "0"
        '
        'stat_type2
        '
        Me.stat_type2.AutoSize = True
        Me.stat_type2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type2.ForeColor = System.Drawing.Color.White
        Me.stat_type2.Location = New System.Drawing.Point(244, 84)
        Me.stat_type2.Name = "stat_type2"
        Me.stat_type2.Size = New System.Drawing.Size(15, 18)
        Me.stat_type2.TabIndex = 217
        Me.stat_type2.Text = "0"
        '
        'stat_type1
        '
        Me.stat_type1.AutoSize = True
        Me.stat_type1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_type1.ForeColor = System.Drawing.Color.White
        Me.stat_type1.Location = New System.Drawing.Point(244, 48)
        Me.stat_type1.Name = "stat_type1"
        Me.stat_type1.Size = New System.Drawing.Size(15, 18)
        Me.stat_type1.TabIndex = 216
        Me.stat_type1.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(158, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 215
        Me.Label27.Text = "Value"
        '
        'stat_value10
        '
        Me.stat_value10.AutoSize = True
        Me.stat_value10.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value10.ForeColor = System.Drawing.Color.White
        Me.stat_value10.Location = New System.Drawing.Point(158, 374)
        Me.stat_value10.Name = "stat_value10"
        Me.stat_value10.Size = New System.Drawing.Size(15, 18)
        Me.stat_value10.TabIndex = 214
        Me.stat_value10.Text = "0"
        '
        'stat_value9
        '
        Me.stat_value9.AutoSize = True
        Me.stat_value9.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value9.ForeColor = System.Drawing.Color.White
        Me.stat_value9.Location = New System.Drawing.Point(158, 338)
        Me.stat_value9.Name = "stat_value9"
        Me.stat_value9.Size = New System.Drawing.Size(15, 18)
        Me.stat_value9.TabIndex = 213
        Me.stat_value9.Text = "0"
        '
        'stat_value8
        '
        Me.stat_value8.AutoSize = True
        Me.stat_value8.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value8.ForeColor = System.Drawing.Color.White
        Me.stat_value8.Location = New System.Drawing.Point(158, 301)
        Me.stat_value8.Name = "stat_value8"
        Me.stat_value8.Size = New System.Drawing.Size(15, 18)
        Me.stat_value8.TabIndex = 212
        Me.stat_value8.Text = "0"
        '
        'stat_value7
        '
        Me.stat_value7.AutoSize = True
        Me.stat_value7.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value7.ForeColor = System.Drawing.Color.White
        Me.stat_value7.Location = New System.Drawing.Point(158, 265)
        Me.stat_value7.Name = "stat_value7"
        Me.stat_value7.Size = New System.Drawing.Size(15, 18)
        Me.stat_value7.TabIndex = 211
        Me.stat_value7.Text = "0"
        '
        'stat_value6
        '
        Me.stat_value6.AutoSize = True
        Me.stat_value6.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value6.ForeColor = System.Drawing.Color.White
        Me.stat_value6.Location = New System.Drawing.Point(158, 231)
        Me.stat_value6.Name = "stat_value6"
        Me.stat_value6.Size = New System.Drawing.Size(15, 18)
        Me.stat_value6.TabIndex = 210
        Me.stat_value6.Text = "0"
        '
        'stat_value5
        '
        Me.stat_value5.AutoSize = True
        Me.stat_value5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value5.ForeColor = System.Drawing.Color.White
        Me.stat_value5.Location = New System.Drawing.Point(158, 195)
        Me.stat_value5.Name = "stat_value5"
        Me.stat_value5.Size = New System.Drawing.Size(15, 18)
        Me.stat_value5.TabIndex = 209
        Me.stat_value5.Text = "0"
        '
        'stat_value4
        '
        Me.stat_value4.AutoSize = True
        Me.stat_value4.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value4.ForeColor = System.Drawing.Color.White
        Me.stat_value4.Location = New System.Drawing.Point(158, 154)
        Me.stat_value4.Name = "stat_value4"
        Me.stat_value4.Size = New System.Drawing.Size(15, 18)
        Me.stat_value4.TabIndex = 208
        Me.stat_value4.Text = "0"
        '
        'stat_value3
        '
        Me.stat_value3.AutoSize = True
        Me.stat_value3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value3.ForeColor = System.Drawing.Color.White
        Me.stat_value3.Location = New System.Drawing.Point(158, 118)
        Me.stat_value3.Name = "stat_value3"
        Me.stat_value3.Size = New System.Drawing.Size(15, 18)
        Me.stat_value3.TabIndex = 207
        Me.stat_value3.Text = "0"
        '
        'stat_value2
        '
        Me.stat_value2.AutoSize = True
        Me.stat_value2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value2.ForeColor = System.Drawing.Color.White
        Me.stat_value2.Location = New System.Drawing.Point(158, 84)
        Me.stat_value2.Name = "stat_value2"
        Me.stat_value2.Size = New System.Drawing.Size(15, 18)
        Me.stat_value2.TabIndex = 206
        Me.stat_value2.Text = "0"
        '
        'stat_value1
        '
        Me.stat_value1.AutoSize = True
        Me.stat_value1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stat_value1.ForeColor = System.Drawing.Color.White
        Me.stat_value1.Location = New System.Drawing.Point(158, 48)
        Me.stat_value1.Name = "stat_value1"
        Me.stat_value1.Size = New System.Drawing.Size(15, 18)
        Me.stat_value1.TabIndex = 205
        Me.stat_value1.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(8, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 204
        Me.Label26.Text = "Name"
        '
        't10
        '
        Me.t10.AutoSize = True
        Me.t10.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10.ForeColor = System.Drawing.Color.White
        Me.t10.Location = New System.Drawing.Point(12, 376)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(13, 15)
        Me.t10.TabIndex = 203
        Me.t10.Text = "0"
        '
        't9
        '
        Me.t9.AutoSize = True
        Me.t9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t9.ForeColor = System.Drawing.Color.White
        Me.t9.Location = New System.Drawing.Point(12, 340)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(13, 15)
        Me.t9.TabIndex = 202
        Me.t9.Text = "0"
        '
        't8
        '
        Me.t8.AutoSize = True
        Me.t8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8.ForeColor = System.Drawing.Color.White
        Me.t8.Location = New System.Drawing.Point(12, 303)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(13, 15)
        Me.t8.TabIndex = 201
        Me.t8.Text = "0"
        '
        't7
        '
        Me.t7.AutoSize = True
        Me.t7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t7.ForeColor = System.Drawing.Color.White
        Me.t7.Location = New System.Drawing.Point(12, 267)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(13, 15)
        Me.t7.TabIndex = 200
        Me.t7.Text = "0"
        '
        't6
        '
        Me.t6.AutoSize = True
        Me.t6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.ForeColor = System.Drawing.Color.White
        Me.t6.Location = New System.Drawing.Point(12, 233)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(13, 15)
        Me.t6.TabIndex = 199
        Me.t6.Text = "0"
        '
        't5
        '
        Me.t5.AutoSize = True
        Me.t5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.ForeColor = System.Drawing.Color.White
        Me.t5.Location = New System.Drawing.Point(12, 197)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(13, 15)
        Me.t5.TabIndex = 198
        Me.t5.Text = "0"
        '
        't4
        '
        Me.t4.AutoSize = True
        Me.t4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.ForeColor = System.Drawing.Color.White
        Me.t4.Location = New System.Drawing.Point(12, 156)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(13, 15)
        Me.t4.TabIndex = 197
        Me.t4.Text = "0"
        '
        't3
        '
        Me.t3.AutoSize = True
        Me.t3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.ForeColor = System.Drawing.Color.White
        Me.t3.Location = New System.Drawing.Point(12, 120)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(13, 15)
        Me.t3.TabIndex = 196
        Me.t3.Text = "0"
        '
        't2
        '
        Me.t2.AutoSize = True
        Me.t2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.White
        Me.t2.Location = New System.Drawing.Point(12, 86)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(13, 15)
        Me.t2.TabIndex = 195
        Me.t2.Text = "0"
        '
        't1
        '
        Me.t1.AutoSize = True
        Me.t1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.White
        Me.t1.Location = New System.Drawing.Point(12, 50)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(13, 15)
        Me.t1.TabIndex = 194
        Me.t1.Text = "0"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.scroll_up
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(177, 478)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox8.TabIndex = 192
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.resistances_frame
        Me.PictureBox9.Enabled = False
        Me.PictureBox9.Location = New System.Drawing.Point(-1, 478)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(398, 34)
        Me.PictureBox9.TabIndex = 193
        Me.PictureBox9.TabStop = False
        '
        'pick3
        '
        Me.pick3.Controls.Add(Me.ContainerSlots)
        Me.pick3.Controls.Add(Me.Label80)
        Me.pick3.Controls.Add(Me.delay)
        Me.pick3.Controls.Add(Me.Armor)
        Me.pick3.Controls.Add(Me.dmg_max2)
        Me.pick3.Controls.Add(Me.dmg_min2)
        Me.pick3.Controls.Add(Me.dmg_max1)
        Me.pick3.Controls.Add(Me.dmg_min1)
        Me.pick3.Controls.Add(Me.dmgname2)
        Me.pick3.Controls.Add(Me.dmgname1)
        Me.pick3.Controls.Add(Me.dmg_type2)
        Me.pick3.Controls.Add(Me.Label10)
        Me.pick3.Controls.Add(Me.Label11)
        Me.pick3.Controls.Add(Me.Label12)
        Me.pick3.Controls.Add(Me.Label13)
        Me.pick3.Controls.Add(Me.Label21)
        Me.pick3.Controls.Add(Me.Label1)
        Me.pick3.Controls.Add(Me.Label9)
        Me.pick3.Controls.Add(Me.dmg_type1)
        Me.pick3.Controls.Add(Me.Label33)
        Me.pick3.Controls.Add(Me.Label35)
        Me.pick3.Controls.Add(Me.Label36)
        Me.pick3.Controls.Add(Me.Label38)
        Me.pick3.Controls.Add(Me.Label39)
        Me.pick3.Controls.Add(Me.PictureBox6)
        Me.pick3.Controls.Add(Me.PictureBox7)
        Me.pick3.Location = New System.Drawing.Point(0, 51)
        Me.pick3.Name = "pick3"
        Me.pick3.Size = New System.Drawing.Size(395, 570)
        Me.pick3.TabIndex = 42
        '
        'delay
        '
        Me.delay.AutoSize = True
        Me.delay.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay.ForeColor = System.Drawing.Color.White
        Me.delay.Location = New System.Drawing.Point(174, 53)
        Me.delay.Name = "delay"
        Me.delay.Size = New System.Drawing.Size(36, 18)
        Me.delay.TabIndex = 216
        Me.delay.Text = "1000"
        '
        'Armor
        '
        Me.Armor.AutoSize = True
        Me.Armor.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Armor.ForeColor = System.Drawing.Color.White
        Me.Armor.Location = New System.Drawing.Point(174, 21)
        Me.Armor.Name = "Armor"
        Me.Armor.Size = New System.Drawing.Size(15, 18)
        Me.Armor.TabIndex = 215
        Me.Armor.Text = "0"
        '
        'dmg_max2
        '
        Me.dmg_max2.AutoSize = True
        Me.dmg_max2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmg_max2.ForeColor = System.Drawing.Color.White
        Me.dmg_max2.Location = New System.Drawing.Point(174, 437)
        Me.dmg_max2.Name = "dmg_max2"
        Me.dmg_max2.Size = New System.Drawing.Size(15, 18)
        Me.dmg_max2.TabIndex = 214
        Me.dmg_max2.Text = "0"
        '
        'dmg_min2
        '
        Me.dmg_min2.AutoSize = True
        Me.dmg_min2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmg_min2.ForeColor = System.Drawing.Color.White
        Me.dmg_min2.Location = New System.Drawing.Point(174, 405)
        Me.dmg_min2.Name = "dmg_min2"
        Me.dmg_min2.Size = New System.Drawing.Size(15, 18)
        Me.dmg_min2.TabIndex = 213
        Me.dmg_min2.Text = "0"
        '
        'dmg_max1
        '
        Me.dmg_max1.AutoSize = True
        Me.dmg_max1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmg_max1.ForeColor = System.Drawing.Color.White
        Me.dmg_max1.Location = New System.Drawing.Point(174, 245)
        Me.dmg_max1.Name = "dmg_max1"
        Me.dmg_max1.Size = New System.Drawing.Size(15, 18)
        Me.dmg_max1.TabIndex = 212
        Me.dmg_max1.Text = "0"
        '
        'dmg_min1
        '
        Me.dmg_min1.AutoSize = True
        Me.dmg_min1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmg_min1.ForeColor = System.Drawing.Color.White
        Me.dmg_min1.Location = New System.Drawing.Point(174, 213)
        Me.dmg_min1.Name = "dmg_min1"
        Me.dmg_min1.Size = New System.Drawing.Size(15, 18)
        Me.dmg_min1.TabIndex = 211
        Me.dmg_min1.Text = "0"
        '
        'dmgname2
        '
        Me.dmgname2.AutoSize = True
        Me.dmgname2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmgname2.ForeColor = System.Drawing.Color.White
        Me.dmgname2.Location = New System.Drawing.Point(174, 373)
        Me.dmgname2.Name = "dmgname2"
        Me.dmgname2.Size = New System.Drawing.Size(58, 18)
        Me.dmgname2.TabIndex = 210
        Me.dmgname2.Text = "Physical"
        '
        'dmgname1
        '
        Me.dmgname1.AutoSize = True
        Me.dmgname1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmgname1.ForeColor = System.Drawing.Color.White
        Me.dmgname1.Location = New System.Drawing.Point(174, 181)
        Me.dmgname1.Name = "dmgname1"
        Me.dmgname1.Size = New System.Drawing.Size(58, 18)
        Me.dmgname1.TabIndex = 209
        Me.dmgname1.Text = "Physical"
        '
        'dmg_type2
        '
        Me.dmg_type2.AutoSize = True
        Me.dmg_type2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmg_type2.ForeColor = System.Drawing.Color.White
        Me.dmg_type2.Location = New System.Drawing.Point(174, 341)
        Me.dmg_type2.Name = "dmg_type2"
        Me.dmg_type2.Size = New System.Drawing.Size(15, 18)
        Me.dmg_type2.TabIndex = 208
        Me.dmg_type2.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(12, 376)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 207
        Me.Label10.Text = "Type Name 2 : "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(12, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 206
        Me.Label11.Text = "Type ID 2 :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(12, 299)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "Damage Type 2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(12, 440)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 13)
        Me.Label13.TabIndex = 204
        Me.Label13.Text = "Maximum Damage 2 :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(12, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 13)
        Me.Label21.TabIndex = 203
        Me.Label21.Text = "Minimum Damage 2 :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 202
        Me.Label1.Text = "Type Name 1 : "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
    End Sub

End Class
