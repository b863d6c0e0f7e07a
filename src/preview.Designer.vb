<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class preview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(preview))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GeckoWebBrowser1 = New Skybound.Gecko.GeckoWebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.itemname = New System.Windows.Forms.Label()
        Me.resultitemname = New System.Windows.Forms.Label()
        Me.resultitemcolor = New System.Windows.Forms.Label()
        Me.resultitemquality = New System.Windows.Forms.Label()
        Me.itemquality = New System.Windows.Forms.Label()
        Me.resultitemlevel = New System.Windows.Forms.Label()
        Me.itemlevel = New System.Windows.Forms.Label()
        Me.resultitembound = New System.Windows.Forms.Label()
        Me.Itembound = New System.Windows.Forms.Label()
        Me.resultiteminventorytype = New System.Windows.Forms.Label()
        Me.iteminventorytype = New System.Windows.Forms.Label()
        Me.resultitemtype = New System.Windows.Forms.Label()
        Me.itemtype = New System.Windows.Forms.Label()
        Me.resultitemarmor = New System.Windows.Forms.Label()
        Me.itemarmor = New System.Windows.Forms.Label()
        Me.resultitemstats1 = New System.Windows.Forms.Label()
        Me.itemstats1 = New System.Windows.Forms.Label()
        Me.resultitemstats2 = New System.Windows.Forms.Label()
        Me.itemstats2 = New System.Windows.Forms.Label()
        Me.resultitemstats3 = New System.Windows.Forms.Label()
        Me.itemstats3 = New System.Windows.Forms.Label()
        Me.resultitemstats4 = New System.Windows.Forms.Label()
        Me.itemstats4 = New System.Windows.Forms.Label()
        Me.resultitemstats5 = New System.Windows.Forms.Label()
        Me.itemstats5 = New System.Windows.Forms.Label()
        Me.resultitemstats6 = New System.Windows.Forms.Label()
        Me.itemstats6 = New System.Windows.Forms.Label()
        Me.resultitemstats7 = New System.Windows.Forms.Label()
        Me.itemstats7 = New System.Windows.Forms.Label()
        Me.resultitemstats8 = New System.Windows.Forms.Label()
        Me.itemstats8 = New System.Windows.Forms.Label()
        Me.resultitemstats9 = New System.Windows.Forms.Label()
        Me.itemstats9 = New System.Windows.Forms.Label()
        Me.resultitemstats10 = New System.Windows.Forms.Label()
        Me.itemstats10 = New System.Windows.Forms.Label()
        Me.resultitemDurability = New System.Windows.Forms.Label()
        Me.itemDurability = New System.Windows.Forms.Label()
        Me.resultitemrequiredlevel = New System.Windows.Forms.Label()
        Me.itemrequiredlevel = New System.Windows.Forms.Label()
        Me.copper = New System.Windows.Forms.Label()
        Me.silver = New System.Windows.Forms.Label()
        Me.gold = New System.Windows.Forms.Label()
        Me.bgcolor = New System.Windows.Forms.Label()
        Me.powerjs = New System.Windows.Forms.Label()
        Me.line7 = New System.Windows.Forms.Label()
        Me.beforequality = New System.Windows.Forms.Label()
        Me.beforecolor = New System.Windows.Forms.Label()
        Me.aftercolor = New System.Windows.Forms.Label()
        Me.afterquality = New System.Windows.Forms.Label()
        Me.beforequality1 = New System.Windows.Forms.Label()
        Me.line11 = New System.Windows.Forms.Label()
        Me.beforeitemlevel = New System.Windows.Forms.Label()
        Me.afteritemlevel = New System.Windows.Forms.Label()
        Me.showing = New System.Windows.Forms.Label()
        Me.beforebound = New System.Windows.Forms.Label()
        Me.afterbound = New System.Windows.Forms.Label()
        Me.beforeinventorytype = New System.Windows.Forms.Label()
        Me.afterinventorytype = New System.Windows.Forms.Label()
        Me.beforeitemtype = New System.Windows.Forms.Label()
        Me.afteritemtype = New System.Windows.Forms.Label()
        Me.beforearmor = New System.Windows.Forms.Label()
        Me.afterarmor = New System.Windows.Forms.Label()
        Me.nocolor = New System.Windows.Forms.Label()
        Me.beforestat1 = New System.Windows.Forms.Label()
        Me.yescolor = New System.Windows.Forms.Label()
        Me.afterstat1 = New System.Windows.Forms.Label()
        Me.Beforedurability = New System.Windows.Forms.Label()
        Me.afterdurability = New System.Windows.Forms.Label()
        Me.Durabilityunder = New System.Windows.Forms.Label()
        Me.beforereqlevel = New System.Windows.Forms.Label()
        Me.afterreqlevel = New System.Windows.Forms.Label()
        Me.beforegold = New System.Windows.Forms.Label()
        Me.aftergold = New System.Windows.Forms.Label()
        Me.beforesilver = New System.Windows.Forms.Label()
        Me.aftersilver = New System.Windows.Forms.Label()
        Me.beforecopper = New System.Windows.Forms.Label()
        Me.aftercopper = New System.Windows.Forms.Label()
        Me.endofhtml = New System.Windows.Forms.Label()
        Me.afteritemname = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Armor_Creator.My.Resources.Resources.Question_Mark
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GeckoWebBrowser1
        '
        Me.GeckoWebBrowser1.Location = New System.Drawing.Point(56, 28)
        Me.GeckoWebBrowser1.Name = "GeckoWebBrowser1"
        Me.GeckoWebBrowser1.Size = New System.Drawing.Size(631, 600)
        Me.GeckoWebBrowser1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(334, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(334, 67)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(334, 97)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(334, 126)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(334, 155)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(230, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(179, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Visible = False
        '
        'itemname
        '
        Me.itemname.AutoSize = True
        Me.itemname.Location = New System.Drawing.Point(464, 43)
        Me.itemname.Name = "itemname"
        Me.itemname.Size = New System.Drawing.Size(0, 13)
        Me.itemname.TabIndex = 10
        Me.itemname.Visible = False
        '
        'resultitemname
        '
        Me.resultitemname.AutoSize = True
        Me.resultitemname.Location = New System.Drawing.Point(750, 43)
        Me.resultitemname.Name = "resultitemname"
        Me.resultitemname.Size = New System.Drawing.Size(0, 13)
        Me.resultitemname.TabIndex = 11
        Me.resultitemname.Visible = False
        '
        'resultitemcolor
        '
        Me.resultitemcolor.AutoSize = True
        Me.resultitemcolor.Location = New System.Drawing.Point(750, 66)
        Me.resultitemcolor.Name = "resultitemcolor"
        Me.resultitemcolor.Size = New System.Drawing.Size(0, 13)
        Me.resultitemcolor.TabIndex = 13
        Me.resultitemcolor.Visible = False
        '
        'resultitemquality
        '
        Me.resultitemquality.AutoSize = True
        Me.resultitemquality.Location = New System.Drawing.Point(750, 19)
        Me.resultitemquality.Name = "resultitemquality"
        Me.resultitemquality.Size = New System.Drawing.Size(0, 13)
        Me.resultitemquality.TabIndex = 15
        Me.resultitemquality.Visible = False
        '
        'itemquality
        '
        Me.itemquality.AutoSize = True
        Me.itemquality.Location = New System.Drawing.Point(464, 19)
        Me.itemquality.Name = "itemquality"
        Me.itemquality.Size = New System.Drawing.Size(0, 13)
        Me.itemquality.TabIndex = 14
        Me.itemquality.Visible = False
        '
        'resultitemlevel
        '
        Me.resultitemlevel.AutoSize = True
        Me.resultitemlevel.Location = New System.Drawing.Point(750, 88)
        Me.resultitemlevel.Name = "resultitemlevel"
        Me.resultitemlevel.Size = New System.Drawing.Size(0, 13)
        Me.resultitemlevel.TabIndex = 17
        Me.resultitemlevel.Visible = False
        '
        'itemlevel
        '
        Me.itemlevel.AutoSize = True
        Me.itemlevel.Location = New System.Drawing.Point(464, 88)
        Me.itemlevel.Name = "itemlevel"
        Me.itemlevel.Size = New System.Drawing.Size(56, 13)
        Me.itemlevel.TabIndex = 16
        Me.itemlevel.Text = "Item Level"
        Me.itemlevel.Visible = False
        '
        'resultitembound
        '
        Me.resultitembound.AutoSize = True
        Me.resultitembound.Location = New System.Drawing.Point(750, 107)
        Me.resultitembound.Name = "resultitembound"
        Me.resultitembound.Size = New System.Drawing.Size(0, 13)
        Me.resultitembound.TabIndex = 19
        Me.resultitembound.Visible = False
        '
        'Itembound
        '
        Me.Itembound.AutoSize = True
        Me.Itembound.Location = New System.Drawing.Point(464, 107)
        Me.Itembound.Name = "Itembound"
        Me.Itembound.Size = New System.Drawing.Size(61, 13)
        Me.Itembound.TabIndex = 18
        Me.Itembound.Text = "Item Bound"
        Me.Itembound.Visible = False
        '
        'resultiteminventorytype
        '
        Me.resultiteminventorytype.AutoSize = True
        Me.resultiteminventorytype.Location = New System.Drawing.Point(750, 127)
        Me.resultiteminventorytype.Name = "resultiteminventorytype"
        Me.resultiteminventorytype.Size = New System.Drawing.Size(0, 13)
        Me.resultiteminventorytype.TabIndex = 21
        Me.resultiteminventorytype.Visible = False
        '
        'iteminventorytype
        '
        Me.iteminventorytype.AutoSize = True
        Me.iteminventorytype.Location = New System.Drawing.Point(464, 127)
        Me.iteminventorytype.Name = "iteminventorytype"
        Me.iteminventorytype.Size = New System.Drawing.Size(96, 13)
        Me.iteminventorytype.TabIndex = 20
        Me.iteminventorytype.Text = "Item inventory type"
        Me.iteminventorytype.Visible = False
        '
        'resultitemtype
        '
        Me.resultitemtype.AutoSize = True
        Me.resultitemtype.Location = New System.Drawing.Point(750, 145)
        Me.resultitemtype.Name = "resultitemtype"
        Me.resultitemtype.Size = New System.Drawing.Size(0, 13)
        Me.resultitemtype.TabIndex = 23
        Me.resultitemtype.Visible = False
        '
        'itemtype
        '
        Me.itemtype.AutoSize = True
        Me.itemtype.Location = New System.Drawing.Point(464, 145)
        Me.itemtype.Name = "itemtype"
        Me.itemtype.Size = New System.Drawing.Size(50, 13)
        Me.itemtype.TabIndex = 22
        Me.itemtype.Text = "Item type"
        Me.itemtype.Visible = False
        '
        'resultitemarmor
        '
        Me.resultitemarmor.AutoSize = True
        Me.resultitemarmor.Location = New System.Drawing.Point(750, 165)
        Me.resultitemarmor.Name = "resultitemarmor"
        Me.resultitemarmor.Size = New System.Drawing.Size(0, 13)
        Me.resultitemarmor.TabIndex = 25
        Me.resultitemarmor.Visible = False
        '
        'itemarmor
        '
        Me.itemarmor.AutoSize = True
        Me.itemarmor.Location = New System.Drawing.Point(464, 165)
        Me.itemarmor.Name = "itemarmor"
        Me.itemarmor.Size = New System.Drawing.Size(56, 13)
        Me.itemarmor.TabIndex = 24
        Me.itemarmor.Text = "Item armor"
        Me.itemarmor.Visible = False
        '
        'resultitemstats1
        '
        Me.resultitemstats1.AutoSize = True
        Me.resultitemstats1.Location = New System.Drawing.Point(750, 189)
        Me.resultitemstats1.Name = "resultitemstats1"
        Me.resultitemstats1.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats1.TabIndex = 27
        Me.resultitemstats1.Visible = False
        '
        'itemstats1
        '
        Me.itemstats1.AutoSize = True
        Me.itemstats1.Location = New System.Drawing.Point(464, 189)
        Me.itemstats1.Name = "itemstats1"
        Me.itemstats1.Size = New System.Drawing.Size(63, 13)
        Me.itemstats1.TabIndex = 26
        Me.itemstats1.Text = "Item Stats 1"
        Me.itemstats1.Visible = False
        '
        'resultitemstats2
        '
        Me.resultitemstats2.AutoSize = True
        Me.resultitemstats2.Location = New System.Drawing.Point(750, 213)
        Me.resultitemstats2.Name = "resultitemstats2"
        Me.resultitemstats2.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats2.TabIndex = 29
        Me.resultitemstats2.Visible = False
        '
        'itemstats2
        '
        Me.itemstats2.AutoSize = True
        Me.itemstats2.Location = New System.Drawing.Point(464, 213)
        Me.itemstats2.Name = "itemstats2"
        Me.itemstats2.Size = New System.Drawing.Size(63, 13)
        Me.itemstats2.TabIndex = 28
        Me.itemstats2.Text = "Item Stats 2"
        Me.itemstats2.Visible = False
        '
        'resultitemstats3
        '
        Me.resultitemstats3.AutoSize = True
        Me.resultitemstats3.Location = New System.Drawing.Point(750, 240)
        Me.resultitemstats3.Name = "resultitemstats3"
        Me.resultitemstats3.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats3.TabIndex = 31
        Me.resultitemstats3.Visible = False
        '
        'itemstats3
        '
        Me.itemstats3.AutoSize = True
        Me.itemstats3.Location = New System.Drawing.Point(464, 240)
        Me.itemstats3.Name = "itemstats3"
        Me.itemstats3.Size = New System.Drawing.Size(63, 13)
        Me.itemstats3.TabIndex = 30
        Me.itemstats3.Text = "Item Stats 3"
        Me.itemstats3.Visible = False
        '
        'resultitemstats4
        '
        Me.resultitemstats4.AutoSize = True
        Me.resultitemstats4.Location = New System.Drawing.Point(750, 264)
        Me.resultitemstats4.Name = "resultitemstats4"
        Me.resultitemstats4.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats4.TabIndex = 33
        Me.resultitemstats4.Visible = False
        '
        'itemstats4
        '
        Me.itemstats4.AutoSize = True
        Me.itemstats4.Location = New System.Drawing.Point(464, 264)
        Me.itemstats4.Name = "itemstats4"
        Me.itemstats4.Size = New System.Drawing.Size(63, 13)
        Me.itemstats4.TabIndex = 32
        Me.itemstats4.Text = "Item Stats 4"
        Me.itemstats4.Visible = False
        '
        'resultitemstats5
        '
        Me.resultitemstats5.AutoSize = True
        Me.resultitemstats5.Location = New System.Drawing.Point(750, 288)
        Me.resultitemstats5.Name = "resultitemstats5"
        Me.resultitemstats5.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats5.TabIndex = 35
        Me.resultitemstats5.Visible = False
        '
        'itemstats5
        '
        Me.itemstats5.AutoSize = True
        Me.itemstats5.Location = New System.Drawing.Point(464, 288)
        Me.itemstats5.Name = "itemstats5"
        Me.itemstats5.Size = New System.Drawing.Size(63, 13)
        Me.itemstats5.TabIndex = 34
        Me.itemstats5.Text = "Item Stats 5"
        Me.itemstats5.Visible = False
        '
        'resultitemstats6
        '
        Me.resultitemstats6.AutoSize = True
        Me.resultitemstats6.Location = New System.Drawing.Point(750, 313)
        Me.resultitemstats6.Name = "resultitemstats6"
        Me.resultitemstats6.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats6.TabIndex = 37
        Me.resultitemstats6.Visible = False
        '
        'itemstats6
        '
        Me.itemstats6.AutoSize = True
        Me.itemstats6.Location = New System.Drawing.Point(464, 313)
        Me.itemstats6.Name = "itemstats6"
        Me.itemstats6.Size = New System.Drawing.Size(63, 13)
        Me.itemstats6.TabIndex = 36
        Me.itemstats6.Text = "Item Stats 6"
        Me.itemstats6.Visible = False
        '
        'resultitemstats7
        '
        Me.resultitemstats7.AutoSize = True
        Me.resultitemstats7.Location = New System.Drawing.Point(750, 342)
        Me.resultitemstats7.Name = "resultitemstats7"
        Me.resultitemstats7.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats7.TabIndex = 39
        Me.resultitemstats7.Visible = False
        '
        'itemstats7
        '
        Me.itemstats7.AutoSize = True
        Me.itemstats7.Location = New System.Drawing.Point(464, 342)
        Me.itemstats7.Name = "itemstats7"
        Me.itemstats7.Size = New System.Drawing.Size(63, 13)
        Me.itemstats7.TabIndex = 38
        Me.itemstats7.Text = "Item Stats 7"
        Me.itemstats7.Visible = False
        '
        'resultitemstats8
        '
        Me.resultitemstats8.AutoSize = True
        Me.resultitemstats8.Location = New System.Drawing.Point(750, 370)
        Me.resultitemstats8.Name = "resultitemstats8"
        Me.resultitemstats8.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats8.TabIndex = 41
        Me.resultitemstats8.Visible = False
        '
        'itemstats8
        '
        Me.itemstats8.AutoSize = True
        Me.itemstats8.Location = New System.Drawing.Point(464, 370)
        Me.itemstats8.Name = "itemstats8"
        Me.itemstats8.Size = New System.Drawing.Size(63, 13)
        Me.itemstats8.TabIndex = 40
        Me.itemstats8.Text = "Item Stats 8"
        Me.itemstats8.Visible = False
        '
        'resultitemstats9
        '
        Me.resultitemstats9.AutoSize = True
        Me.resultitemstats9.Location = New System.Drawing.Point(750, 399)
        Me.resultitemstats9.Name = "resultitemstats9"
        Me.resultitemstats9.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats9.TabIndex = 43
        Me.resultitemstats9.Visible = False
        '
        'itemstats9
        '
        Me.itemstats9.AutoSize = True
        Me.itemstats9.Location = New System.Drawing.Point(464, 399)
        Me.itemstats9.Name = "itemstats9"
        Me.itemstats9.Size = New System.Drawing.Size(63, 13)
        Me.itemstats9.TabIndex = 42
        Me.itemstats9.Text = "Item Stats 9"
        Me.itemstats9.Visible = False
        '
        'resultitemstats10
        '
        Me.resultitemstats10.AutoSize = True
        Me.resultitemstats10.Location = New System.Drawing.Point(750, 425)
        Me.resultitemstats10.Name = "resultitemstats10"
        Me.resultitemstats10.Size = New System.Drawing.Size(0, 13)
        Me.resultitemstats10.TabIndex = 45
        Me.resultitemstats10.Visible = False
        '
        'itemstats10
        '
        Me.itemstats10.AutoSize = True
        Me.itemstats10.Location = New System.Drawing.Point(464, 425)
        Me.itemstats10.Name = "itemstats10"
        Me.itemstats10.Size = New System.Drawing.Size(69, 13)
        Me.itemstats10.TabIndex = 44
        Me.itemstats10.Text = "Item Stats 10"
        Me.itemstats10.Visible = False
        '
        'resultitemDurability
        '
        Me.resultitemDurability.AutoSize = True
        Me.resultitemDurability.Location = New System.Drawing.Point(750, 451)
        Me.resultitemDurability.Name = "resultitemDurability"
        Me.resultitemDurability.Size = New System.Drawing.Size(0, 13)
        Me.resultitemDurability.TabIndex = 47
        Me.resultitemDurability.Visible = False
        '
        'itemDurability
        '
        Me.itemDurability.AutoSize = True
        Me.itemDurability.Location = New System.Drawing.Point(464, 451)
        Me.itemDurability.Name = "itemDurability"
        Me.itemDurability.Size = New System.Drawing.Size(73, 13)
        Me.itemDurability.TabIndex = 46
        Me.itemDurability.Text = "Item Durability"
        Me.itemDurability.Visible = False
        '
        'resultitemrequiredlevel
        '
        Me.resultitemrequiredlevel.AutoSize = True
        Me.resultitemrequiredlevel.Location = New System.Drawing.Point(750, 481)
        Me.resultitemrequiredlevel.Name = "resultitemrequiredlevel"
        Me.resultitemrequiredlevel.Size = New System.Drawing.Size(0, 13)
        Me.resultitemrequiredlevel.TabIndex = 49
        Me.resultitemrequiredlevel.Visible = False
        '
        'itemrequiredlevel
        '
        Me.itemrequiredlevel.AutoSize = True
        Me.itemrequiredlevel.Location = New System.Drawing.Point(464, 481)
        Me.itemrequiredlevel.Name = "itemrequiredlevel"
        Me.itemrequiredlevel.Size = New System.Drawing.Size(102, 13)
        Me.itemrequiredlevel.TabIndex = 48
        Me.itemrequiredlevel.Text = "Item Required Level"
        Me.itemrequiredlevel.Visible = False
        '
        'copper
        '
        Me.copper.AutoSize = True
        Me.copper.Location = New System.Drawing.Point(750, 555)
        Me.copper.Name = "copper"
        Me.copper.Size = New System.Drawing.Size(40, 13)
        Me.copper.TabIndex = 52
        Me.copper.Text = "copper"
        Me.copper.Visible = False
        '
        'silver
        '
        Me.silver.AutoSize = True
        Me.silver.Location = New System.Drawing.Point(750, 530)
        Me.silver.Name = "silver"
        Me.silver.Size = New System.Drawing.Size(31, 13)
        Me.silver.TabIndex = 51
        Me.silver.Text = "silver"
        Me.silver.Visible = False
        '
        'gold
        '
        Me.gold.AutoSize = True
        Me.gold.Location = New System.Drawing.Point(750, 506)
        Me.gold.Name = "gold"
        Me.gold.Size = New System.Drawing.Size(27, 13)
        Me.gold.TabIndex = 50
        Me.gold.Text = "gold"
        Me.gold.Visible = False
        '
        'bgcolor
        '
        Me.bgcolor.AutoSize = True
        Me.bgcolor.Location = New System.Drawing.Point(1098, 19)
        Me.bgcolor.Name = "bgcolor"
        Me.bgcolor.Size = New System.Drawing.Size(179, 13)
        Me.bgcolor.TabIndex = 53
        Me.bgcolor.Text = "<body bgcolor=""#2b2b2b""></body>"
        Me.bgcolor.Visible = False
        '
        'powerjs
        '
        Me.powerjs.AutoSize = True
        Me.powerjs.Location = New System.Drawing.Point(1098, 49)
        Me.powerjs.Name = "powerjs"
        Me.powerjs.Size = New System.Drawing.Size(158, 13)
        Me.powerjs.TabIndex = 54
        Me.powerjs.Text = "<script src=""power.js""></script>"
        Me.powerjs.Visible = False
        '
        'line7
        '
        Me.line7.AutoSize = True
        Me.line7.Location = New System.Drawing.Point(1098, 73)
        Me.line7.Name = "line7"
        Me.line7.Size = New System.Drawing.Size(1327, 13)
        Me.line7.TabIndex = 55
        Me.line7.Text = resources.GetString("line7.Text")
        Me.line7.Visible = False
        '
        'beforequality
        '
        Me.beforequality.AutoSize = True
        Me.beforequality.Location = New System.Drawing.Point(617, 19)
        Me.beforequality.Name = "beforequality"
        Me.beforequality.Size = New System.Drawing.Size(48, 13)
        Me.beforequality.TabIndex = 57
        Me.beforequality.Text = "class=""q"
        Me.beforequality.Visible = False
        '
        'beforecolor
        '
        Me.beforecolor.AutoSize = True
        Me.beforecolor.Location = New System.Drawing.Point(617, 66)
        Me.beforecolor.Name = "beforecolor"
        Me.beforecolor.Size = New System.Drawing.Size(110, 13)
        Me.beforecolor.TabIndex = 58
        Me.beforecolor.Text = "<span style=""color : #"
        Me.beforecolor.Visible = False
        '
        'aftercolor
        '
        Me.aftercolor.AutoSize = True
        Me.aftercolor.Location = New System.Drawing.Point(865, 66)
        Me.aftercolor.Name = "aftercolor"
        Me.aftercolor.Size = New System.Drawing.Size(33, 13)
        Me.aftercolor.TabIndex = 59
        Me.aftercolor.Text = """><b "
        Me.aftercolor.Visible = False
        '
        'afterquality
        '
        Me.afterquality.AutoSize = True
        Me.afterquality.Location = New System.Drawing.Point(902, 19)
        Me.afterquality.Name = "afterquality"
        Me.afterquality.Size = New System.Drawing.Size(18, 13)
        Me.afterquality.TabIndex = 60
        Me.afterquality.Text = """>"
        Me.afterquality.Visible = False
        '
        'beforequality1
        '
        Me.beforequality1.AutoSize = True
        Me.beforequality1.Location = New System.Drawing.Point(540, 4)
        Me.beforequality1.Name = "beforequality1"
        Me.beforequality1.Size = New System.Drawing.Size(42, 13)
        Me.beforequality1.TabIndex = 61
        Me.beforequality1.Text = "class="""
        Me.beforequality1.Visible = False
        '
        'line11
        '
        Me.line11.AutoSize = True
        Me.line11.Location = New System.Drawing.Point(1098, 97)
        Me.line11.Name = "line11"
        Me.line11.Size = New System.Drawing.Size(148, 13)
        Me.line11.TabIndex = 62
        Me.line11.Text = "<span style=""color: #ffd100"">"
        Me.line11.Visible = False
        '
        'beforeitemlevel
        '
        Me.beforeitemlevel.AutoSize = True
        Me.beforeitemlevel.Location = New System.Drawing.Point(647, 88)
        Me.beforeitemlevel.Name = "beforeitemlevel"
        Me.beforeitemlevel.Size = New System.Drawing.Size(80, 13)
        Me.beforeitemlevel.TabIndex = 63
        Me.beforeitemlevel.Text = "<br>Item Level "
        Me.beforeitemlevel.Visible = False
        '
        'afteritemlevel
        '
        Me.afteritemlevel.AutoSize = True
        Me.afteritemlevel.Location = New System.Drawing.Point(861, 88)
        Me.afteritemlevel.Name = "afteritemlevel"
        Me.afteritemlevel.Size = New System.Drawing.Size(47, 13)
        Me.afteritemlevel.TabIndex = 64
        Me.afteritemlevel.Text = "</span>"
        Me.afteritemlevel.Visible = False
        '
        'showing
        '
        Me.showing.AutoSize = True
        Me.showing.Location = New System.Drawing.Point(454, 556)
        Me.showing.Name = "showing"
        Me.showing.Size = New System.Drawing.Size(0, 13)
        Me.showing.TabIndex = 65
        Me.showing.Visible = False
        '
        'beforebound
        '
        Me.beforebound.AutoSize = True
        Me.beforebound.Location = New System.Drawing.Point(658, 107)
        Me.beforebound.Name = "beforebound"
        Me.beforebound.Size = New System.Drawing.Size(28, 13)
        Me.beforebound.TabIndex = 66
        Me.beforebound.Text = "<br>"
        Me.beforebound.Visible = False
        '
        'afterbound
        '
        Me.afterbound.AutoSize = True
        Me.afterbound.Location = New System.Drawing.Point(902, 107)
        Me.afterbound.Name = "afterbound"
        Me.afterbound.Size = New System.Drawing.Size(168, 13)
        Me.afterbound.TabIndex = 67
        Me.afterbound.Text = "<table width=""100%""><tbody><tr>"
        Me.afterbound.Visible = False
        '
        'beforeinventorytype
        '
        Me.beforeinventorytype.AutoSize = True
        Me.beforeinventorytype.Location = New System.Drawing.Point(658, 127)
        Me.beforeinventorytype.Name = "beforeinventorytype"
        Me.beforeinventorytype.Size = New System.Drawing.Size(28, 13)
        Me.beforeinventorytype.TabIndex = 68
        Me.beforeinventorytype.Text = "<td>"
        Me.beforeinventorytype.Visible = False
        '
        'afterinventorytype
        '
        Me.afterinventorytype.AutoSize = True
        Me.afterinventorytype.Location = New System.Drawing.Point(933, 127)
        Me.afterinventorytype.Name = "afterinventorytype"
        Me.afterinventorytype.Size = New System.Drawing.Size(33, 13)
        Me.afterinventorytype.TabIndex = 69
        Me.afterinventorytype.Text = "</td>"
        Me.afterinventorytype.Visible = False
        '
        'beforeitemtype
        '
        Me.beforeitemtype.AutoSize = True
        Me.beforeitemtype.Location = New System.Drawing.Point(617, 145)
        Me.beforeitemtype.Name = "beforeitemtype"
        Me.beforeitemtype.Size = New System.Drawing.Size(118, 13)
        Me.beforeitemtype.TabIndex = 70
        Me.beforeitemtype.Text = "<th><span class=""q1"">"
        Me.beforeitemtype.Visible = False
        '
        'afteritemtype
        '
        Me.afteritemtype.AutoSize = True
        Me.afteritemtype.Location = New System.Drawing.Point(859, 145)
        Me.afteritemtype.Name = "afteritemtype"
        Me.afteritemtype.Size = New System.Drawing.Size(179, 13)
        Me.afteritemtype.TabIndex = 71
        Me.afteritemtype.Text = "</span></th></tr></tbody></table>"
        Me.afteritemtype.Visible = False
        '
        'beforearmor
        '
        Me.beforearmor.AutoSize = True
        Me.beforearmor.Location = New System.Drawing.Point(647, 165)
        Me.beforearmor.Name = "beforearmor"
        Me.beforearmor.Size = New System.Drawing.Size(42, 13)
        Me.beforearmor.TabIndex = 72
        Me.beforearmor.Text = "<span>"
        Me.beforearmor.Visible = False
        '
        'afterarmor
        '
        Me.afterarmor.AutoSize = True
        Me.afterarmor.Location = New System.Drawing.Point(869, 165)
        Me.afterarmor.Name = "afterarmor"
        Me.afterarmor.Size = New System.Drawing.Size(98, 13)
        Me.afterarmor.TabIndex = 73
        Me.afterarmor.Text = " Armor</span><br>"
        Me.afterarmor.Visible = False
        '
        'nocolor
        '
        Me.nocolor.AutoSize = True
        Me.nocolor.Location = New System.Drawing.Point(463, 518)
        Me.nocolor.Name = "nocolor"
        Me.nocolor.Size = New System.Drawing.Size(65, 13)
        Me.nocolor.TabIndex = 74
        Me.nocolor.Text = "class=""q1"">"
        Me.nocolor.Visible = False
        '
        'beforestat1
        '
        Me.beforestat1.AutoSize = True
        Me.beforestat1.Location = New System.Drawing.Point(650, 189)
        Me.beforestat1.Name = "beforestat1"
        Me.beforestat1.Size = New System.Drawing.Size(39, 13)
        Me.beforestat1.TabIndex = 75
        Me.beforestat1.Text = "<span "
        Me.beforestat1.Visible = False
        '
        'yescolor
        '
        Me.yescolor.AutoSize = True
        Me.yescolor.Location = New System.Drawing.Point(493, 554)
        Me.yescolor.Name = "yescolor"
        Me.yescolor.Size = New System.Drawing.Size(101, 13)
        Me.yescolor.TabIndex = 76
        Me.yescolor.Text = " class=""q2"">Equip: "
        Me.yescolor.Visible = False
        '
        'afterstat1
        '
        Me.afterstat1.AutoSize = True
        Me.afterstat1.Location = New System.Drawing.Point(881, 189)
        Me.afterstat1.Name = "afterstat1"
        Me.afterstat1.Size = New System.Drawing.Size(68, 13)
        Me.afterstat1.TabIndex = 77
        Me.afterstat1.Text = "</span><br>"
        Me.afterstat1.Visible = False
        '
        'Beforedurability
        '
        Me.Beforedurability.AutoSize = True
        Me.Beforedurability.Location = New System.Drawing.Point(658, 451)
        Me.Beforedurability.Name = "Beforedurability"
        Me.Beforedurability.Size = New System.Drawing.Size(74, 13)
        Me.Beforedurability.TabIndex = 78
        Me.Beforedurability.Text = "<br>Durability "
        Me.Beforedurability.Visible = False
        '
        'afterdurability
        '
        Me.afterdurability.AutoSize = True
        Me.afterdurability.Location = New System.Drawing.Point(887, 451)
        Me.afterdurability.Name = "afterdurability"
        Me.afterdurability.Size = New System.Drawing.Size(139, 13)
        Me.afterdurability.TabIndex = 79
        Me.afterdurability.Text = "</td></tr></tbody></table>"
        Me.afterdurability.Visible = False
        '
        'Durabilityunder
        '
        Me.Durabilityunder.AutoSize = True
        Me.Durabilityunder.Location = New System.Drawing.Point(582, 518)
        Me.Durabilityunder.Name = "Durabilityunder"
        Me.Durabilityunder.Size = New System.Drawing.Size(18, 13)
        Me.Durabilityunder.TabIndex = 80
        Me.Durabilityunder.Text = " / "
        Me.Durabilityunder.Visible = False
        '
        'beforereqlevel
        '
        Me.beforereqlevel.AutoSize = True
        Me.beforereqlevel.Location = New System.Drawing.Point(454, 468)
        Me.beforereqlevel.Name = "beforereqlevel"
        Me.beforereqlevel.Size = New System.Drawing.Size(293, 13)
        Me.beforereqlevel.TabIndex = 81
        Me.beforereqlevel.Text = "<table style=""width: 100%;""><tbody><tr><td>Requires Level "
        Me.beforereqlevel.Visible = False
        '
        'afterreqlevel
        '
        Me.afterreqlevel.AutoSize = True
        Me.afterreqlevel.Location = New System.Drawing.Point(916, 480)
        Me.afterreqlevel.Name = "afterreqlevel"
        Me.afterreqlevel.Size = New System.Drawing.Size(187, 13)
        Me.afterreqlevel.TabIndex = 82
        Me.afterreqlevel.Text = "<div class=""whtt-sellprice"">Sell Price: "
        Me.afterreqlevel.Visible = False
        '
        'beforegold
        '
        Me.beforegold.AutoSize = True
        Me.beforegold.Location = New System.Drawing.Point(617, 506)
        Me.beforegold.Name = "beforegold"
        Me.beforegold.Size = New System.Drawing.Size(136, 13)
        Me.beforegold.TabIndex = 83
        Me.beforegold.Text = "<span class=""moneygold"">"
        Me.beforegold.Visible = False
        '
        'aftergold
        '
        Me.aftergold.AutoSize = True
        Me.aftergold.Location = New System.Drawing.Point(818, 506)
        Me.aftergold.Name = "aftergold"
        Me.aftergold.Size = New System.Drawing.Size(50, 13)
        Me.aftergold.TabIndex = 84
        Me.aftergold.Text = "</span> "
        Me.aftergold.Visible = False
        '
        'beforesilver
        '
        Me.beforesilver.AutoSize = True
        Me.beforesilver.Location = New System.Drawing.Point(617, 530)
        Me.beforesilver.Name = "beforesilver"
        Me.beforesilver.Size = New System.Drawing.Size(140, 13)
        Me.beforesilver.TabIndex = 85
        Me.beforesilver.Text = "<span class=""moneysilver"">"
        Me.beforesilver.Visible = False
        '
        'aftersilver
        '
        Me.aftersilver.AutoSize = True
        Me.aftersilver.Location = New System.Drawing.Point(818, 530)
        Me.aftersilver.Name = "aftersilver"
        Me.aftersilver.Size = New System.Drawing.Size(47, 13)
        Me.aftersilver.TabIndex = 86
        Me.aftersilver.Text = "</span>"
        Me.aftersilver.Visible = False
        '
        'beforecopper
        '
        Me.beforecopper.AutoSize = True
        Me.beforecopper.Location = New System.Drawing.Point(658, 554)
        Me.beforecopper.Name = "beforecopper"
        Me.beforecopper.Size = New System.Drawing.Size(149, 13)
        Me.beforecopper.TabIndex = 87
        Me.beforecopper.Text = "<span class=""moneycopper"">"
        Me.beforecopper.Visible = False
        '
        'aftercopper
        '
        Me.aftercopper.AutoSize = True
        Me.aftercopper.Location = New System.Drawing.Point(818, 555)
        Me.aftercopper.Name = "aftercopper"
        Me.aftercopper.Size = New System.Drawing.Size(236, 13)
        Me.aftercopper.TabIndex = 88
        Me.aftercopper.Text = "</span></div></td></tr></tbody></table></td>"
        Me.aftercopper.Visible = False
        '
        'endofhtml
        '
        Me.endofhtml.AutoSize = True
        Me.endofhtml.Location = New System.Drawing.Point(957, 250)
        Me.endofhtml.Name = "endofhtml"
        Me.endofhtml.Size = New System.Drawing.Size(487, 52)
        Me.endofhtml.TabIndex = 89
        Me.endofhtml.Text = resources.GetString("endofhtml.Text")
        Me.endofhtml.Visible = False
        '
        'afteritemname
        '
        Me.afteritemname.AutoSize = True
        Me.afteritemname.Location = New System.Drawing.Point(859, 43)
        Me.afteritemname.Name = "afteritemname"
        Me.afteritemname.Size = New System.Drawing.Size(70, 13)
        Me.afteritemname.TabIndex = 90
        Me.afteritemname.Text = "</b></span>"
        Me.afteritemname.Visible = False
        '
        'preview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(351, 455)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.afteritemname)
        Me.Controls.Add(Me.endofhtml)
        Me.Controls.Add(Me.aftercopper)
        Me.Controls.Add(Me.beforecopper)
        Me.Controls.Add(Me.aftersilver)
        Me.Controls.Add(Me.beforesilver)
        Me.Controls.Add(Me.aftergold)
        Me.Controls.Add(Me.beforegold)
        Me.Controls.Add(Me.afterreqlevel)
        Me.Controls.Add(Me.beforereqlevel)
        Me.Controls.Add(Me.Durabilityunder)
        Me.Controls.Add(Me.afterdurability)
        Me.Controls.Add(Me.Beforedurability)
        Me.Controls.Add(Me.afterstat1)
        Me.Controls.Add(Me.yescolor)
        Me.Controls.Add(Me.beforestat1)
        Me.Controls.Add(Me.nocolor)
        Me.Controls.Add(Me.afterarmor)
        Me.Controls.Add(Me.beforearmor)
        Me.Controls.Add(Me.afteritemtype)
        Me.Controls.Add(Me.beforeitemtype)
        Me.Controls.Add(Me.afterinventorytype)
        Me.Controls.Add(Me.beforeinventorytype)
        Me.Controls.Add(Me.afterbound)
        Me.Controls.Add(Me.beforebound)
        Me.Controls.Add(Me.showing)
        Me.Controls.Add(Me.afteritemlevel)
        Me.Controls.Add(Me.beforeitemlevel)
        Me.Controls.Add(Me.line11)
        Me.Controls.Add(Me.beforequality1)
        Me.Controls.Add(Me.afterquality)
        Me.Controls.Add(Me.aftercolor)
        Me.Controls.Add(Me.beforecolor)
        Me.Controls.Add(Me.beforequality)
        Me.Controls.Add(Me.line7)
        Me.Controls.Add(Me.powerjs)
        Me.Controls.Add(Me.bgcolor)
        Me.Controls.Add(Me.copper)
        Me.Controls.Add(Me.silver)
        Me.Controls.Add(Me.gold)
        Me.Controls.Add(Me.resultitemrequiredlevel)
        Me.Controls.Add(Me.itemrequiredlevel)
        Me.Controls.Add(Me.resultitemDurability)
        Me.Controls.Add(Me.itemDurability)
        Me.Controls.Add(Me.resultitemstats10)
        Me.Controls.Add(Me.itemstats10)
        Me.Controls.Add(Me.resultitemstats9)
        Me.Controls.Add(Me.itemstats9)
        Me.Controls.Add(Me.resultitemstats8)
        Me.Controls.Add(Me.itemstats8)
        Me.Controls.Add(Me.resultitemstats7)
        Me.Controls.Add(Me.itemstats7)
        Me.Controls.Add(Me.resultitemstats6)
        Me.Controls.Add(Me.itemstats6)
        Me.Controls.Add(Me.resultitemstats5)
        Me.Controls.Add(Me.itemstats5)
        Me.Controls.Add(Me.resultitemstats4)
        Me.Controls.Add(Me.itemstats4)
        Me.Controls.Add(Me.resultitemstats3)
        Me.Controls.Add(Me.itemstats3)
        Me.Controls.Add(Me.resultitemstats2)
        Me.Controls.Add(Me.itemstats2)
        Me.Controls.Add(Me.resultitemstats1)
        Me.Controls.Add(Me.itemstats1)
        Me.Controls.Add(Me.resultitemarmor)
        Me.Controls.Add(Me.itemarmor)
        Me.Controls.Add(Me.resultitemtype)
        Me.Controls.Add(Me.itemtype)
        Me.Controls.Add(Me.resultiteminventorytype)
        Me.Controls.Add(Me.iteminventorytype)
        Me.Controls.Add(Me.resultitembound)
        Me.Controls.Add(Me.Itembound)
        Me.Controls.Add(Me.resultitemlevel)
        Me.Controls.Add(Me.itemlevel)
        Me.Controls.Add(Me.resultitemquality)
        Me.Controls.Add(Me.itemquality)
        Me.Controls.Add(Me.resultitemcolor)
        Me.Controls.Add(Me.resultitemname)
        Me.Controls.Add(Me.itemname)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GeckoWebBrowser1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(587, 657)
        Me.MinimumSize = New System.Drawing.Size(367, 494)
        Me.Name = "preview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item Preview"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GeckoWebBrowser1 As Skybound.Gecko.GeckoWebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents itemname As System.Windows.Forms.Label
    Friend WithEvents resultitemname As System.Windows.Forms.Label
    Friend WithEvents resultitemcolor As System.Windows.Forms.Label
    Friend WithEvents resultitemquality As System.Windows.Forms.Label
    Friend WithEvents itemquality As System.Windows.Forms.Label
    Friend WithEvents resultitemlevel As System.Windows.Forms.Label
    Friend WithEvents itemlevel As System.Windows.Forms.Label
    Friend WithEvents resultitembound As System.Windows.Forms.Label
    Friend WithEvents Itembound As System.Windows.Forms.Label
    Friend WithEvents resultiteminventorytype As System.Windows.Forms.Label
    Friend WithEvents iteminventorytype As System.Windows.Forms.Label
    Friend WithEvents resultitemtype As System.Windows.Forms.Label
    Friend WithEvents itemtype As System.Windows.Forms.Label
    Friend WithEvents resultitemarmor As System.Windows.Forms.Label
    Friend WithEvents itemarmor As System.Windows.Forms.Label
    Friend WithEvents resultitemstats1 As System.Windows.Forms.Label
    Friend WithEvents itemstats1 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats2 As System.Windows.Forms.Label
    Friend WithEvents itemstats2 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats3 As System.Windows.Forms.Label
    Friend WithEvents itemstats3 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats4 As System.Windows.Forms.Label
    Friend WithEvents itemstats4 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats5 As System.Windows.Forms.Label
    Friend WithEvents itemstats5 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats6 As System.Windows.Forms.Label
    Friend WithEvents itemstats6 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats7 As System.Windows.Forms.Label
    Friend WithEvents itemstats7 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats8 As System.Windows.Forms.Label
    Friend WithEvents itemstats8 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats9 As System.Windows.Forms.Label
    Friend WithEvents itemstats9 As System.Windows.Forms.Label
    Friend WithEvents resultitemstats10 As System.Windows.Forms.Label
    Friend WithEvents itemstats10 As System.Windows.Forms.Label
    Friend WithEvents resultitemDurability As System.Windows.Forms.Label
    Friend WithEvents itemDurability As System.Windows.Forms.Label
    Friend WithEvents resultitemrequiredlevel As System.Windows.Forms.Label
    Friend WithEvents itemrequiredlevel As System.Windows.Forms.Label
    Friend WithEvents copper As System.Windows.Forms.Label
    Friend WithEvents silver As System.Windows.Forms.Label
    Friend WithEvents gold As System.Windows.Forms.Label
    Friend WithEvents bgcolor As Label
    Friend WithEvents powerjs As Label
    Friend WithEvents line7 As Label
    Friend WithEvents beforequality As Label
    Friend WithEvents beforecolor As Label
    Friend WithEvents aftercolor As Label
    Friend WithEvents afterquality As Label
    Friend WithEvents beforequality1 As Label
    Friend WithEvents line11 As Label
    Friend WithEvents beforeitemlevel As Label
    Friend WithEvents afteritemlevel As Label
    Friend WithEvents showing As Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents beforebound As Label
    Friend WithEvents afterbound As Label
    Friend WithEvents beforeinventorytype As Label
    Friend WithEvents afterinventorytype As Label
    Friend WithEvents beforeitemtype As Label
    Friend WithEvents afteritemtype As Label
    Friend WithEvents beforearmor As Label
    Friend WithEvents afterarmor As Label
    Friend WithEvents nocolor As Label
    Friend WithEvents beforestat1 As Label
    Friend WithEvents yescolor As Label
    Friend WithEvents afterstat1 As Label
    Friend WithEvents Beforedurability As Label
    Friend WithEvents afterdurability As Label
    Friend WithEvents Durabilityunder As Label
    Friend WithEvents beforereqlevel As Label
    Friend WithEvents afterreqlevel As Label
    Friend WithEvents beforegold As Label
    Friend WithEvents aftergold As Label
    Friend WithEvents beforesilver As Label
    Friend WithEvents aftersilver As Label
    Friend WithEvents beforecopper As Label
    Friend WithEvents aftercopper As Label
    Friend WithEvents endofhtml As Label
    Friend WithEvents afteritemname As Label
End Class
