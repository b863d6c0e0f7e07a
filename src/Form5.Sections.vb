' Form5 is a borderless-style editor window whose sections are the panels pick1 through Pick8, one
' at a time. PictureBox2 acts as a drag handle: MouseDown stores the cursor's offset in the shared
' X and Y fields, and MouseMove reuses that offset to move the form. ComboBox22 shows one panel,
' hides the rest and sizes the form to fit it, while the PictureBox click handlers shrink a panel
' and collapse the form back to a 395 by 55 strip. Closing by the user only hides the window. The
' t1 and t2 text boxes turn stat names into numeric codes in stat_type1 and stat_type2.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the form so that the point grabbed in MouseDown stays under the cursor. MousePosition
    ''' is in screen coordinates, so subtracting the stored offset gives the new top-left corner.
    ''' For example, with the form at (100,100) and a click at (130,110), the offset is (30,10);
    ''' when the cursor reaches (200,150) the form moves to (170,140).
    ''' </summary>
    Private Sub PictureBox2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' Moves happen only while the left button is held, so plain hovering over the handle does
        ' nothing. MouseDown must have run first, or X and Y hold whatever offset they last had.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Point = MousePosition
            Point.X = Point.X - X
            Point.Y = Point.Y - Y
            Location = Point
        End If
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner in the X and Y fields that
    ''' MouseDown shares with MouseMove. The offset is taken for any mouse button, but only a
    ''' left-button drag uses it.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    ''' <summary>
    ''' Each option matches the combo text exactly. It hides every other panel, shows the chosen
    ''' one, sets the form to width 395 and the panel's own height, then grows that panel one pixel
    ''' per pass until it reaches that height. Text matching no option changes nothing.
    ''' </summary>
    Private Sub ComboBox22_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' In a single-line If, both statements after Then belong to the condition. "Hide"
        ' therefore only resizes the form to the 55-pixel strip and leaves each panel's visibility
        ' as it was.
        If ComboBox22.Text = "Hide" Then Me.Width = 395 : Me.Height = 55
        If ComboBox22.Text = "Item ( Name, Description, DisplayID, Color, Entry, Quality )" Then
            pick3.Hide()
            pick4.Hide()
            pick2.Hide()
            pick5.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick1.Show()
            Me.Height = 355
            Me.Width = 395
            ' The panel grows from its current height in one-pixel steps. After a close handler
            ' has left it at 10, reaching 355 takes 345 passes. If it is already 355 or taller,
            ' the loop body never runs.
            Do Until pick1.Height >= 355
                pick1.Height += 1
                pick1.Show()
            Loop
            ' Leaves at once so that none of the later option comparisons run after a match.
            Exit Sub
        End If

        If ComboBox22.Text = "Item ( Races, Classes, Type, MaxCount, Req Lvl, ILvl, ISet )" Then
            pick3.Hide()
            pick1.Hide()
            pick4.Hide()
            pick5.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick2.Show()
            Me.Height = 456
            Me.Width = 395
            Do Until pick2.Height >= 456
                pick2.Height += 1
                pick2.Show()
            Loop
            Exit Sub
        End If

        If ComboBox22.Text = "Item ( Armor, Delay, Dmg Type/Values )" Then
            pick1.Hide()
            pick2.Hide()
            pick4.Hide()
            pick5.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick3.Show()
            Me.Height = 615
            Me.Width = 395
            Do Until pick3.Height >= 615
                pick3.Height += 1
                pick3.Show()
            Loop
            Exit Sub
        End If

        If ComboBox22.Text = "Item Stats" Then
            pick1.Hide()
            pick3.Hide()
            pick2.Hide()
            pick5.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick4.Show()
            Me.Height = 563
            Me.Width = 395
            Do Until pick4.Height >= 563
                pick4.Height += 1
                pick4.Show()
            Loop
            Exit Sub
        End If

        ' This option uses the largest height, 660, for both the form and pick5.
        If ComboBox22.Text = "Item ( Resistance, Inventory Type, Flags / Extra )" Then
            pick1.Hide()
            pick3.Hide()
            pick2.Hide()
            pick4.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick5.Show()
            Me.Height = 660
            Me.Width = 395
            Do Until pick5.Height >= 660
                pick5.Height += 1
                pick5.Show()
            Loop
            Exit Sub
        End If

        If ComboBox22.Text = "Item Sockets" Then
            pick1.Hide()
            pick3.Hide()
            pick2.Hide()
            pick4.Hide()
            pick5.Hide()
            pick7.Hide()
            Pick8.Hide()
            pick6.Show()
            Me.Height = 381
            Me.Width = 395
            Do Until pick6.Height >= 381
                pick6.Height += 1
                pick6.Show()
            Loop
            Exit Sub
        End If

        If ComboBox22.Text = "Item (Prices, ExtendedCost, Duralility, Duration, Block Value )" Then
            pick1.Hide()
            pick3.Hide()
            pick2.Hide()
            pick4.Hide()
            pick5.Hide()
            pick6.Hide()
            Pick8.Hide()
            pick7.Show()
            Me.Height = 575
            Me.Width = 395
            Do Until pick7.Height >= 575
                pick7.Height += 1
                pick7.Show()
            Loop
            Exit Sub
        End If

        If ComboBox22.Text = "Item Spells" Then
            pick1.Hide()
            pick3.Hide()
            pick2.Hide()
            pick4.Hide()
            pick5.Hide()
            pick6.Hide()
            pick7.Hide()
            Pick8.Show()
            Me.Height = 576
            Me.Width = 395
            Do Until Pick8.Height >= 576
                Pick8.Height += 1
                Pick8.Show()
            Loop
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Shrinks pick1 one pixel per pass until its height is 10 or less, hiding it and collapsing
    ''' the form on every pass. From 355 that takes 345 passes and ends at exactly 10, which is
    ''' where a later grow loop in ComboBox22 starts again.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        ' If pick1 is already at 10 or below, the body never runs: the panel stays visible and the
        ' form keeps its size.
        Do Until pick1.Height <= 10
            pick1.Height -= 1
            pick1.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    ''' <summary>
    ''' Starts the window collapsed, with the combo box reading "Hide".
    ''' </summary>
    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label64.Text = "Unknown"
        ' Assigning Text may not raise SelectedIndexChanged, so the next two lines set the
        ' collapsed size directly instead of relying on the combo handler.
        ComboBox22.Text = "Hide"
        Me.Width = 395
        Me.Height = 55
    End Sub

    ''' <summary>
    ''' Same shrink-and-collapse pass as PictureBox5, applied to pick2.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Do Until pick2.Height <= 10
            pick2.Height -= 1
            pick2.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        Do Until pick3.Height <= 10
            pick3.Height -= 1
            pick3.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click
        Do Until pick4.Height <= 10
            pick4.Height -= 1
            pick4.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    Private Sub PictureBox10_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox10.Click
        Do Until pick5.Height <= 10
            pick5.Height -= 1
            pick5.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    Private Sub PictureBox12_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox12.Click
        Do Until pick6.Height <= 10
            pick6.Height -= 1
            pick6.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    ''' <summary>
    ''' Turns a user's close into a hide, so the form object and everything typed into it stay alive
    ''' and can be shown again. Closes for any other reason, such as application exit or system
    ''' shutdown, go ahead normally.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' The base call runs first so FormClosing subscribers can set Cancel themselves. Checking
        ' e.Cancel afterwards keeps their cancellation from being treated as a close to intercept.
        MyBase.OnFormClosing(e)
        If e.Cancel = False AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True ' ignores the close user request
            Me.Hide() ' make form invisible instead
        End If
    End Sub

    ''' <summary>
    ''' Maps the stat name typed or picked in t1 to its numeric code in stat_type1, stopping at the
    ''' first exact match. Text that matches no entry leaves stat_type1 holding its previous code,
    ''' so a half-typed name keeps the last valid value.
    ''' </summary>
    Private Sub t1_TextChanged(sender As System.Object, e As System.EventArgs) Handles t1.TextChanged
        If t1.Text = "Mana" Then stat_type1.Text = "0" : Exit Sub
        If t1.Text = "Health" Then stat_type1.Text = "1" : Exit Sub
        If t1.Text = "Agility" Then stat_type1.Text = "3" : Exit Sub
        If t1.Text = "Strength" Then stat_type1.Text = "4" : Exit Sub
        If t1.Text = "Intellect" Then stat_type1.Text = "5" : Exit Sub
        If t1.Text = "Spirit" Then stat_type1.Text = "6" : Exit Sub
        If t1.Text = "Stamina" Then stat_type1.Text = "7" : Exit Sub
        If t1.Text = "Defense_Skill_Rating" Then stat_type1.Text = "12" : Exit Sub
        If t1.Text = "Dodge_Rating" Then stat_type1.Text = "13" : Exit Sub
        If t1.Text = "Parry_Rating" Then stat_type1.Text = "14" : Exit Sub
        If t1.Text = "Block_Rating" Then stat_type1.Text = "15" : Exit Sub
        If t1.Text = "Hit_Melee_Rating" Then stat_type1.Text = "16" : Exit Sub
        If t1.Text = "Hit_Ranged_Rating" Then stat_type1.Text = "17" : Exit Sub
        If t1.Text = "Hit_Spell_Rating" Then stat_type1.Text = "18" : Exit Sub
        If t1.Text = "Crit_Melee_Rating" Then stat_type1.Text = "19" : Exit Sub
        If t1.Text = "Crit_Ranged_Rating" Then stat_type1.Text = "20" : Exit Sub
        If t1.Text = "Crit_Spell_Rating" Then stat_type1.Text = "21" : Exit Sub
        If t1.Text = "Hit_Taken_Melee_Rating" Then stat_type1.Text = "22" : Exit Sub
        If t1.Text = "Hit_Taken_Ranged_Rating" Then stat_type1.Text = "23" : Exit Sub
        If t1.Text = "Hit_Taken_Spell_Rating" Then stat_type1.Text = "24" : Exit Sub
        If t1.Text = "Crit_Taken_Melee_Rating" Then stat_type1.Text = "25" : Exit Sub
        If t1.Text = "Crit_Taken_Ranged_Rating" Then stat_type1.Text = "26" : Exit Sub
        If t1.Text = "Crit_Taken_Spell_Rating" Then stat_type1.Text = "27" : Exit Sub
        If t1.Text = "Haste_Melee_Rating" Then stat_type1.Text = "28" : Exit Sub
        If t1.Text = "Haste_Ranged_Rating" Then stat_type1.Text = "29" : Exit Sub
        If t1.Text = "Haste_Spell_Rating" Then stat_type1.Text = "30" : Exit Sub
        If t1.Text = "Hit_Rating" Then stat_type1.Text = "31" : Exit Sub
        If t1.Text = "Crit_Rating" Then stat_type1.Text = "32" : Exit Sub
        If t1.Text = "Hit_Taken_Rating" Then stat_type1.Text = "33" : Exit Sub
        If t1.Text = "Crit_Taken_Rating" Then stat_type1.Text = "34" : Exit Sub
        If t1.Text = "Resilience_Rating" Then stat_type1.Text = "35" : Exit Sub
        If t1.Text = "Haste_Rating" Then stat_type1.Text = "36" : Exit Sub
        If t1.Text = "Expertise_Rating" Then stat_type1.Text = "37" : Exit Sub
        If t1.Text = "Attack_Power" Then stat_type1.Text = "38" : Exit Sub
        If t1.Text = "Ranged_Attack_Power" Then stat_type1.Text = "39" : Exit Sub
        If t1.Text = "Feral_Attack_Power" Then stat_type1.Text = "40" : Exit Sub
        If t1.Text = "Spell_Healing_Done" Then stat_type1.Text = "41" : Exit Sub
        If t1.Text = "Spell_Damage_Done" Then stat_type1.Text = "42" : Exit Sub
        ' This entry is written with a space, unlike the underscore-joined names around it, and t1
        ' must match it character for character.
        If t1.Text = "Mana Regeneration" Then stat_type1.Text = "43" : Exit Sub
        If t1.Text = "Armor_Penetration_Rating" Then stat_type1.Text = "44" : Exit Sub
        If t1.Text = "Spell_Power" Then stat_type1.Text = "45" : Exit Sub
        If t1.Text = "Health_Regen" Then stat_type1.Text = "46" : Exit Sub
        If t1.Text = "Spell_Penetration" Then stat_type1.Text = "47" : Exit Sub
        If t1.Text = "Block_Value" Then stat_type1.Text = "48" : Exit Sub
        ' Empty text and "0" both give code 0, the same code as "Mana". Clearing the box therefore
        ' cannot be told apart from choosing Mana by reading stat_type1 alone.
        If t1.Text = "" Then stat_type1.Text = "0" : Exit Sub
        If t1.Text = "0" Then stat_type1.Text = "0" : Exit Sub
    End Sub


    ''' <summary>
    ''' Same name-to-code table as t1, writing to stat_type2. A change to either table has to be
    ''' repeated in the other to keep the two stat slots consistent.
    ''' </summary>
    Private Sub t2_TextChanged(sender As System.Object, e As System.EventArgs) Handles t2.TextChanged
        If t2.Text = "Mana" Then stat_type2.Text = "0" : Exit Sub
        If t2.Text = "Health" Then stat_type2.Text = "1" : Exit Sub
        If t2.Text = "Agility" Then stat_type2.Text = "3" : Exit Sub
        If t2.Text = "Strength" Then stat_type2.Text = "4" : Exit Sub
        If t2.Text = "Intellect" Then stat_type2.Text = "5" : Exit Sub
        If t2.Text = "Spirit" Then stat_type2.Text = "6" : Exit Sub
        If t2.Text = "Stamina" Then stat_type2.Text = "7" : Exit Sub
        If t2.Text = "Defense_Skill_Rating" Then stat_type2.Text = "12" : Exit Sub
        If t2.Text = "Dodge_Rating" Then stat_type2.Text = "13" : Exit Sub
        If t2.Text = "Parry_Rating" Then stat_type2.Text = "14" : Exit Sub
        If t2.Text = "Block_Rating" Then stat_type2.Text = "15" : Exit Sub
        If t2.Text = "Hit_Melee_Rating" Then stat_type2.Text = "16" : Exit Sub
        If t2.Text = "Hit_Ranged_Rating" Then stat_type2.Text = "17" : Exit Sub
        If t2.Text = "Hit_Spell_Rating" Then stat_type2.Text = "18" : Exit Sub
        If t2.Text = "Crit_Melee_Rating" Then stat_type2.Text = "19" : Exit Sub
        If t2.Text = "Crit_Ranged_Rating" Then stat_type2.Text = "20" : Exit Sub
        If t2.Text = "Crit_Spell_Rating" Then stat_type2.Text = "21" : Exit Sub
        If t2.Text = "Hit_Taken_Melee_Rating" Then stat_type2.Text = "22" : Exit Sub
        If t2.Text = "Hit_Taken_Ranged_Rating" Then stat_type2.Text = "23" : Exit Sub
        If t2.Text = "Hit_Taken_Spell_Rating" Then stat_type2.Text = "24" : Exit Sub
        If t2.Text = "Crit_Taken_Melee_Rating" Then stat_type2.Text = "25" : Exit Sub
        If t2.Text = "Crit_Taken_Ranged_Rating" Then stat_type2.Text = "26" : Exit Sub
        If t2.Text = "Crit_Taken_Spell_Rating" Then stat_type2.Text = "27" : Exit Sub
        If t2.Text = "Haste_Melee_Rating" Then stat_type2.Text = "28" : Exit Sub
        If t2.Text = "Haste_Ranged_Rating" Then stat_type2.Text = "29" : Exit Sub
        If t2.Text = "Haste_Spell_Rating" Then stat_type2.Text = "30" : Exit Sub
        If t2.Text = "Hit_Rating" Then stat_type2.Text = "31" : Exit Sub
        If t2.Text = "Crit_Rating" Then stat_type2.Text = "32" : Exit Sub
        If t2.Text = "Hit_Taken_Rating" Then stat_type2.Text = "33" : Exit Sub
        If t2.Text = "Crit_Taken_Rating" Then stat_type2.Text = "34" : Exit Sub
        If t2.Text = "Resilience_Rating" Then stat_type2.Text = "35" : Exit Sub
        If t2.Text = "Haste_Rating" Then stat_type2.Text = "36" : Exit Sub
        If t2.Text = "Expertise_Rating" Then stat_type2.Text = "37" : Exit Sub
        If t2.Text = "Attack_Power" Then stat_type2.Text = "38" : Exit Sub
        If t2.Text = "Ranged_Attack_Power" Then stat_type2.Text = "39" : Exit Sub
        If t2.Text = "Feral_Attack_Power" Then stat_type2.Text = "40" : Exit Sub
        If t2.Text = "Spell_Healing_Done" Then stat_type2.Text = "41" : Exit Sub
        If t2.Text = "Spell_Damage_Done" Then stat_type2.Text = "42" : Exit Sub
        If t2.Text = "Mana Regeneration" Then stat_type2.Text = "43" : Exit Sub
        If t2.Text = "Armor_Penetration_Rating" Then stat_type2.Text = "44" : Exit Sub
        If t2.Text = "Spell_Power" Then stat_type2.Text = "45" : Exit Sub
        If t2.Text = "Health_Regen" Then stat_type2.Text = "46" : Exit Sub
        If t2.Text = "Spell_Penetration" Then stat_type2.Text = "47" : Exit Sub
        If t2.Text = "Block_Value" Then stat_type2.Text = "48" : Exit Sub
        ' As with t1, an empty t2 or "0" falls back to code 0, the same as "Mana".
        If t2.Text = "" Then stat_type2.Text = "0" : Exit Sub
        If t2.Text = "0" Then stat_type2.Text = "0" : Exit Sub
    End Sub
End Class
