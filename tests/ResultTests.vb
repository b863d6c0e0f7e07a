''' <summary>
''' Checks Form5, the result window that Form1's result button fills from the item that Item.Fill
''' enters. The tests cover how stat names, colour, price, slot and type become the window's fields.
''' They also cover how the section combo box and the close pictures resize the window, the
''' display-id lookup, and where the damage fields sit in their panel. Each test works on the shared
''' default Form5 and closes it at the end.
''' </summary>
Public Class ResultTests
    <Fact>
    Public Sub OpensAsTheStripWithTheStatsMapped()
        Ui.Run(Sub()
                   Item.Fill("Plate of Tests", Color.Red)
                   Forms.Form1.resultbutton.PerformClick()
                   Dim result As Form5 = Forms.Form5
                   ' The window opens as the collapsed strip, with Hide selected and a size of 395
                   ' by 55.
                   Assert.Equal("Hide", result.ComboBox22.Text)
                   Assert.Equal(New Size(395, 55), result.Size)
                   ' Stamina, Haste_Rating and Strength map to 7, 36 and 4; the empty fourth stat
                   ' gives 0 and is not counted, so StatsCount is 3.
                   Assert.Equal({"7", "36", "4", "0"}, {result.stat_type1.Text, result.stat_type2.Text, result.stat_type3.Text, result.stat_type4.Text})
                   Assert.Equal({"25", "12", "10", "0"}, {result.stat_value1.Text, result.stat_value2.Text, result.stat_value3.Text, result.stat_value4.Text})
                   Assert.Equal("3", result.StatsCount.Text)
                   ' Red 255,0,0 becomes |cff followed by ff0000, and qualitybox index 4 gives
                   ' Quality 4.
                   Assert.Equal({"Plate of Tests", "|cffff0000", "4"}, {result.itemname.Text, result.ItemColorHex.Text, result.Quality.Text})
                   ' The Chest slot gives inventory type 5, plate armour gives class 4 and
                   ' subclass 4, and the pickup binding gives 1.
                   Assert.Equal({"Chest", "5", "Plate", "4", "4", "1"}, {result.InventoryTypeName.Text, result.InventoryType.Text, result.typename.Text, result.class_id.Text, result.subclass_id.Text, result.bonding.Text})
                   result.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SellPriceJoinsTwoDigitsACoin()
        Ui.Run(Sub()
                   Item.Fill("Priced", Color.Black)
                   Forms.Form1.resultbutton.PerformClick()
                   ' Each coin takes two digits, gold first: 1, 5 and 30 give 01, 05 and 30,
                   ' joined as 010530. A black name colour leaves ItemColorHex empty.
                   Assert.Equal("010530", Forms.Form5.SellPrice.Text)
                   Assert.Equal("", Forms.Form5.ItemColorHex.Text)
                   ' An empty silver field counts as zero; with copper set to 0 the price becomes
                   ' 010000.
                   Forms.Form1.InfluenceTextBox6.Text = ""
                   Forms.Form1.InfluenceTextBox5.Text = "0"
                   Forms.Form1.resultbutton.PerformClick()
                   Assert.Equal("010000", Forms.Form5.SellPrice.Text)
                   Forms.Form5.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EachSectionShowsItsPanelAndCollapsesToTheStrip()
        Ui.Run(Sub()
                   Item.Fill("Sections", Color.Red)
                   Forms.Form1.resultbutton.PerformClick()
                   Dim result As Form5 = Forms.Form5
                   ' Each tuple holds a section panel, the picture that collapses it, and the
                   ' window height that selecting that section must give.
                   Dim sections = {(result.pick1, result.PictureBox5, 355), (result.pick2, result.PictureBox3, 456), (result.pick3, result.PictureBox6, 615), (result.pick4, result.PictureBox8, 563),
                                   (result.pick5, result.PictureBox10, 660), (result.pick6, result.PictureBox12, 381), (result.pick7, result.PictureBox14, 575), (result.Pick8, result.PictureBox17, 576)}
                   For i As Integer = 0 To 7
                       ' Index 0 is Hide, so section i sits at index i + 1; only its own panel may
                       ' be visible.
                       result.ComboBox22.SelectedIndex = i + 1
                       Assert.Equal(sections(i).Item3, result.Height)
                       Assert.True(sections(i).Item1.Visible)
                       Assert.Equal(1, sections.Count(Function(s) s.Item1.Visible))
                       ' Clicking the panel's picture returns the window to the 395 by 55 strip
                       ' and hides the panel.
                       Item.Click(sections(i).Item2)
                       Assert.Equal(New Size(395, 55), result.Size)
                       Assert.False(sections(i).Item1.Visible)
                   Next
                   result.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindButtonNamesTheSlotOfTheDisplayId()
        Ui.Run(Sub()
                   Item.Fill("Found", Color.Red)
                   Forms.Form1.resultbutton.PerformClick()
                   Dim result As Form5 = Forms.Form5
                   ' The Chest display id set by Item.Fill is found and named in lime; an id that
                   ' is in no slot list gives Unknown in red.
                   Item.Click(result.PictureBox16)
                   Assert.Equal("Chest", result.Label64.Text)
                   Assert.Equal(Color.Lime, result.Label64.ForeColor)
                   result.DisplayID.Text = "987654321"
                   Item.Click(result.PictureBox16)
                   Assert.Equal("Unknown", result.Label64.Text)
                   Assert.Equal(Color.Red, result.Label64.ForeColor)
                   result.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DamageValuesStandInTheirBlockBesideTheirCaptions()
        Ui.Run(Sub()
                   Dim result As Form5 = Forms.Form5
                   For Each damage In {(result.dmg_min1, "Minimum Damage 1 :"), (result.dmg_max1, "Maximum Damage 1 :"), (result.dmg_min2, "Minimum Damage 2 :"), (result.dmg_max2, "Maximum Damage 2 :")}
                       ' Each damage field's caption is the one control in the pick3 panel at left
                       ' 12 and three pixels below the field's top.
                       Dim caption As Control = result.pick3.Controls.Cast(Of Control).Single(Function(c) c.Left = 12 AndAlso c.Top = damage.Item1.Top + 3)
                       Assert.Equal(damage.Item2, caption.Text)
                       ' The fields of the second damage pair lie below Label12, and those of the
                       ' first pair lie above it.
                       Assert.Equal(damage.Item2.EndsWith("2 :"), damage.Item1.Top > result.Label12.Top)
                   Next
                   result.Close()
               End Sub)
    End Sub
End Class
