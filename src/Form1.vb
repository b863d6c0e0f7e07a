''' <summary>
''' Main window. The item is filled in here and handed to Form5, whose labels the SQL, preview and
''' result windows read.
''' </summary>
Public Class Form1

    ' Item type ids, in the order of ComboBox19's entries: armour is class 4, weapons class 2.
    ReadOnly typeclass() As Integer = {4, 4, 4, 4, 4, 4, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2}
    ''' <summary>
    ''' Read in parallel with typeclass: one index gives both ids. For example, entry 6 gives class
    ''' 2, subclass 0, and entry 5 gives class 4, subclass 6. Both arrays hold 21 entries, so
    ''' ComboBox19 must list exactly that many types in the same order.
    ''' </summary>
    ReadOnly typesubclass() As Integer = {0, 1, 2, 3, 4, 6, 0, 1, 2, 3, 4, 5, 6, 7, 8, 10, 13, 15, 16, 18, 19}
    ' Inventory type ids, in the order of ComboBox22's slot names.
    ReadOnly inventorytypeid() As Integer = {1, 3, 5, 10, 7, 9, 6, 8, 16, 4, 19, 20, 2, 11, 12, 13, 21, 17, 22, 14, 26, 15, 25, 28}

    ''' <summary>The ten stat name boxes, in stat slot order.</summary>
    Private ReadOnly Property statnameboxes As ComboBox()
        Get
            ' A fresh array is built on each read. Its order matches TextBox1 to TextBox10 in
            ' HandToForm5, so slot i pairs a name box with its value box.
            Return {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10}
        End Get
    End Property

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Entry 0 is the empty string. HandToForm5 treats an empty name as a disabled stat slot.
        ' The stat name text itself, not an id, is what gets handed on.
        Dim statnames() As Object = {"", "Mana", "Health", "Agility", "Strength", "Intellect", "Spirit", "Stamina", "Defense_Skill_Rating", "Dodge_Rating", "Parry_Rating", "Block_Rating", "Hit_Melee_Rating", "Hit_Ranged_Rating", "Hit_Spell_Rating", "Crit_Melee_Rating", "Crit_Ranged_Rating", "Crit_Spell_Rating", "Hit_Taken_Melee_Rating", "Hit_Taken_Ranged_Rating", "Hit_Taken_Spell_Rating", "Crit_Taken_Melee_Rating", "Crit_Taken_Ranged_Rating", "Crit_Taken_Spell_Rating", "Haste_Melee_Rating", "Haste_Ranged_Rating", "Haste_Spell_Rating", "Hit_Rating", "Crit_Rating", "Hit_Taken_Rating", "Crit_Taken_Rating", "Resilience_Rating", "Haste_Rating", "Expertise_Rating", "Attack_Power", "Ranged_Attack_Power", "Feral_Attack_Power", "Spell_Healing_Done", "Spell_Damage_Done", "Mana Regeneration", "Armor_Penetration_Rating", "Spell_Power", "Health_Regen", "Spell_Penetration", "Block_Value"}
        For Each stat As ComboBox In statnameboxes
            stat.Items.AddRange(statnames)
        Next
        ' Each selection is set here because HandToForm5 indexes the id arrays by SelectedIndex.
        ' At -1 those lookups would throw.
        qualitybox.SelectedIndex = 1
        ComboBox19.SelectedIndex = 0
        ComboBox22.SelectedIndex = 0
        InfluenceComboBox7.SelectedIndex = 0
    End Sub

    ''' <summary>Six lower-case hex digits RRGGBB, "000000" for black.</summary>
    Public Function resultcolorhex(c As Color) As String
        ' The "x2" format pads each byte to two lower-case digits, so Color (255, 128, 0) gives
        ' "ff8000". Alpha is dropped.
        Return c.R.ToString("x2") & c.G.ToString("x2") & c.B.ToString("x2")
    End Function

    Private Sub colorbutton_Click(sender As Object, e As EventArgs) Handles colorbutton.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then colorbutton.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>Copies every field into Form5's labels, whose handlers work out the ids.</summary>
    Private Sub HandToForm5()
        Form5.itemname.Text = textbox20.Text
        Form5.entry.Text = entrybox.Text
        Form5.DisplayID.Text = displayidbox.Text
        ' The integer index is converted implicitly to text, so the quality is passed as its
        ' position in qualitybox.
        Form5.Quality.Text = qualitybox.SelectedIndex
        Dim names() As ComboBox = statnameboxes
        Dim values() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
        Dim types() As Label = {Form5.t1, Form5.t2, Form5.t3, Form5.t4, Form5.t5, Form5.t6, Form5.t7, Form5.t8, Form5.t9, Form5.t10}
        Dim statvalues() As Label = {Form5.stat_value1, Form5.stat_value2, Form5.stat_value3, Form5.stat_value4, Form5.stat_value5, Form5.stat_value6, Form5.stat_value7, Form5.stat_value8, Form5.stat_value9, Form5.stat_value10}
        Dim enabled() As Label = {Form5.Label100, Form5.Label101, Form5.Label102, Form5.Label103, Form5.Label104, Form5.Label105, Form5.Label106, Form5.Label107, Form5.Label108, Form5.Label109}
        ' Each of the ten slots copies the stat name and the raw value text. A slot whose name box
        ' is empty is labelled "Disabled Stats" whatever its value.
        For i As Integer = 0 To 9
            types(i).Text = names(i).Text
            statvalues(i).Text = values(i).Text
            enabled(i).Text = If(names(i).Text = "", "Disabled Stats", "Enabled Stats")
        Next
        Form5.ItemLevel.Text = TextBox22.Text
        Form5.RequiredLevel.Text = TextBox21.Text
        Form5.MaxDurability.Text = InfluenceTextBox1.Text
        Form5.SellGold.Text = InfluenceTextBox7.Text
        Form5.SellSilver.Text = InfluenceTextBox6.Text
        Form5.SellCopper.Text = InfluenceTextBox5.Text
        ' The colour is read from ColorDialog1, not from the button's BackColor.
        Dim colorhex As String = resultcolorhex(ColorDialog1.Color)
        ' Black, whether chosen or left as is, produces no prefix. Orange (255, 128, 0) gives
        ' "|cffff8000".
        Form5.ItemColorHex.Text = If(colorhex = "000000", "", "|cff" & colorhex)
        Form5.InventoryTypeName.Text = ComboBox22.Text
        ' ComboBox22's index picks the id from the 24-entry table. For example, index 2 gives
        ' inventory type 5.
        Form5.InventoryType.Text = inventorytypeid(ComboBox22.SelectedIndex)
        Form5.typename.Text = ComboBox19.Text
        Form5.class_id.Text = typeclass(ComboBox19.SelectedIndex)
        Form5.subclass_id.Text = typesubclass(ComboBox19.SelectedIndex)
        Form5.bondingname.Text = InfluenceComboBox7.Text
        ' The bonding value handed on is the combo position, not a looked-up id.
        Form5.bonding.Text = InfluenceComboBox7.SelectedIndex
    End Sub

    Private Sub resultbutton_Click(sender As Object, e As EventArgs) Handles resultbutton.Click
        ' Result, SQL and preview each call HandToForm5 first, so the window they open reads the
        ' current fields rather than an earlier copy.
        HandToForm5()
        Form5.Show()
    End Sub

    Private Sub sqlbutton_Click(sender As Object, e As EventArgs) Handles sqlbutton.Click
        HandToForm5()
        ' With the main window disabled, its fields cannot change while Form3 is open.
        Me.Enabled = False
        Form3.Show()
    End Sub

    Private Sub previewbutton_Click(sender As Object, e As EventArgs) Handles previewbutton.Click
        HandToForm5()
        preview.Show()
    End Sub

    Private Sub dbcbutton_Click(sender As Object, e As EventArgs) Handles dbcbutton.Click
        ' No data is handed over here, so this window sees whatever Form5 last held.
        itemdbcform.Show()
    End Sub

    Private Sub settingsbutton_Click(sender As Object, e As EventArgs) Handles settingsbutton.Click
        SettingsForm.Show()
    End Sub

    Private Sub updatebutton_Click(sender As Object, e As EventArgs) Handles updatebutton.Click
        ' The main window is minimized rather than disabled, so it stays usable while Form6 is
        ' shown.
        Me.WindowState = FormWindowState.Minimized
        Form6.Show()
    End Sub

    Private Sub donatebutton_Click(sender As Object, e As EventArgs) Handles donatebutton.Click
        donate.Show()
    End Sub
End Class
