' Event handlers that keep Form5's stat, entry and buy-price fields in a consistent shape as the
' user edits them. Stat names typed into t9 and t10 are turned into numeric stat codes in
' stat_type9 and stat_type10. Cleared fields are refilled, the enable labels set per-slot flags,
' and the gold, silver and copper parts are zero-padded and joined into buyPrice. Several handlers
' assign to the control that raised the event, so TextChanged fires again. That second pass is
' what finishes the work: for example, it recomputes buyPrice from the padded value. Quality is
' copied into the preview form as it changes.
Imports MySql.Data.MySqlClient
Imports Skybound.Gecko


Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the stat name in t9 into its numeric code in stat_type9 by exact string matching, so
    ''' "Spell_Power" gives "45" and "Stamina" gives "7". Text that matches none of the branches,
    ''' such as a partly typed name, leaves stat_type9 at its previous value. Codes 2 and 8 to 11
    ''' are never produced by this chain.
    ''' </summary>
    Private Sub t9_TextChanged(sender As Object, e As EventArgs) Handles t9.TextChanged
        If t9.Text = "Mana" Then
            stat_type9.Text = "0"
        ElseIf t9.Text = "Health" Then
            stat_type9.Text = "1"
        ElseIf t9.Text = "Agility" Then
            stat_type9.Text = "3"
        ElseIf t9.Text = "Strength" Then
            stat_type9.Text = "4"
        ElseIf t9.Text = "Intellect" Then
            stat_type9.Text = "5"
        ElseIf t9.Text = "Spirit" Then
            stat_type9.Text = "6"
        ElseIf t9.Text = "Stamina" Then
            stat_type9.Text = "7"
            '3.3.5
        ElseIf t9.Text = "Defense_Skill_Rating" Then
            stat_type9.Text = "12"
        ElseIf t9.Text = "Dodge_Rating" Then
            stat_type9.Text = "13"
        ElseIf t9.Text = "Parry_Rating" Then
            stat_type9.Text = "14"
        ElseIf t9.Text = "Block_Rating" Then
            stat_type9.Text = "15"
        ElseIf t9.Text = "Hit_Melee_Rating" Then
            stat_type9.Text = "16"
        ElseIf t9.Text = "Hit_Ranged_Rating" Then
            stat_type9.Text = "17"
        ElseIf t9.Text = "Hit_Spell_Rating" Then
            stat_type9.Text = "18"
        ElseIf t9.Text = "Crit_Melee_Rating" Then
            stat_type9.Text = "19"
        ElseIf t9.Text = "Crit_Ranged_Rating" Then
            stat_type9.Text = "20"
        ElseIf t9.Text = "Crit_Spell_Rating" Then
            stat_type9.Text = "21"
        ElseIf t9.Text = "Hit_Taken_Melee_Rating" Then
            stat_type9.Text = "22"
        ElseIf t9.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type9.Text = "23"
        ElseIf t9.Text = "Hit_Taken_Spell_Rating" Then
            stat_type9.Text = "24"
        ElseIf t9.Text = "Crit_Taken_Melee_Rating" Then
            stat_type9.Text = "25"
        ElseIf t9.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type9.Text = "26"
        ElseIf t9.Text = "Crit_Taken_Spell_Rating" Then
            stat_type9.Text = "27"
        ElseIf t9.Text = "Haste_Melee_Rating" Then
            stat_type9.Text = "28"
        ElseIf t9.Text = "Haste_Ranged_Rating" Then
            stat_type9.Text = "29"
        ElseIf t9.Text = "Haste_Spell_Rating" Then
            stat_type9.Text = "30"
        ElseIf t9.Text = "Hit_Rating" Then
            stat_type9.Text = "31"
        ElseIf t9.Text = "Crit_Rating" Then
            stat_type9.Text = "32"
        ElseIf t9.Text = "Hit_Taken_Rating" Then
            stat_type9.Text = "33"
        ElseIf t9.Text = "Crit_Taken_Rating" Then
            stat_type9.Text = "34"
        ElseIf t9.Text = "Resilience_Rating" Then
            stat_type9.Text = "35"
        ElseIf t9.Text = "Haste_Rating" Then
            stat_type9.Text = "36"
        ElseIf t9.Text = "Expertise_Rating" Then
            stat_type9.Text = "37"
        ElseIf t9.Text = "Attack_Power" Then
            stat_type9.Text = "38"
        ElseIf t9.Text = "Ranged_Attack_Power" Then
            stat_type9.Text = "39"
        ElseIf t9.Text = "Feral_Attack_Power" Then
            stat_type9.Text = "40"
        ElseIf t9.Text = "Spell_Healing_Done" Then
            stat_type9.Text = "41"
        ElseIf t9.Text = "Spell_Damage_Done" Then
            stat_type9.Text = "42"
        ElseIf t9.Text = "Mana Regeneration" Then
            stat_type9.Text = "43"
        ElseIf t9.Text = "Armor_Penetration_Rating" Then
            stat_type9.Text = "44"
        ElseIf t9.Text = "Spell_Power" Then
            stat_type9.Text = "45"
        ElseIf t9.Text = "Health_Regen" Then
            stat_type9.Text = "46"
        ElseIf t9.Text = "Spell_Penetration" Then
            stat_type9.Text = "47"
        ElseIf t9.Text = "Block_Value" Then
            stat_type9.Text = "48"
        ElseIf t9.Text = "" Then
            stat_type9.Text = "0"
        ElseIf t9.Text = "0" Then
            stat_type9.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same table as t9_TextChanged, but it writes stat_type10; a change to the name-to-code list
    ''' has to be made in both handlers to keep the two slots in step.
    ''' </summary>
    Private Sub t10_TextChanged(sender As Object, e As EventArgs) Handles t10.TextChanged
        If t10.Text = "Mana" Then
            stat_type10.Text = "0"
        ElseIf t10.Text = "Health" Then
            stat_type10.Text = "1"
        ElseIf t10.Text = "Agility" Then
            stat_type10.Text = "3"
        ElseIf t10.Text = "Strength" Then
            stat_type10.Text = "4"
        ElseIf t10.Text = "Intellect" Then
            stat_type10.Text = "5"
        ElseIf t10.Text = "Spirit" Then
            stat_type10.Text = "6"
        ElseIf t10.Text = "Stamina" Then
            stat_type10.Text = "7"
            '3.3.5
        ElseIf t10.Text = "Defense_Skill_Rating" Then
            stat_type10.Text = "12"
        ElseIf t10.Text = "Dodge_Rating" Then
            stat_type10.Text = "13"
        ElseIf t10.Text = "Parry_Rating" Then
            stat_type10.Text = "14"
        ElseIf t10.Text = "Block_Rating" Then
            stat_type10.Text = "15"
        ElseIf t10.Text = "Hit_Melee_Rating" Then
            stat_type10.Text = "16"
        ElseIf t10.Text = "Hit_Ranged_Rating" Then
            stat_type10.Text = "17"
        ElseIf t10.Text = "Hit_Spell_Rating" Then
            stat_type10.Text = "18"
        ElseIf t10.Text = "Crit_Melee_Rating" Then
            stat_type10.Text = "19"
        ElseIf t10.Text = "Crit_Ranged_Rating" Then
            stat_type10.Text = "20"
        ElseIf t10.Text = "Crit_Spell_Rating" Then
            stat_type10.Text = "21"
        ElseIf t10.Text = "Hit_Taken_Melee_Rating" Then
            stat_type10.Text = "22"
        ElseIf t10.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type10.Text = "23"
        ElseIf t10.Text = "Hit_Taken_Spell_Rating" Then
            stat_type10.Text = "24"
        ElseIf t10.Text = "Crit_Taken_Melee_Rating" Then
            stat_type10.Text = "25"
        ElseIf t10.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type10.Text = "26"
        ElseIf t10.Text = "Crit_Taken_Spell_Rating" Then
            stat_type10.Text = "27"
        ElseIf t10.Text = "Haste_Melee_Rating" Then
            stat_type10.Text = "28"
        ElseIf t10.Text = "Haste_Ranged_Rating" Then
            stat_type10.Text = "29"
        ElseIf t10.Text = "Haste_Spell_Rating" Then
            stat_type10.Text = "30"
        ElseIf t10.Text = "Hit_Rating" Then
            stat_type10.Text = "31"
        ElseIf t10.Text = "Crit_Rating" Then
            stat_type10.Text = "32"
        ElseIf t10.Text = "Hit_Taken_Rating" Then
            stat_type10.Text = "33"
        ElseIf t10.Text = "Crit_Taken_Rating" Then
            stat_type10.Text = "34"
        ElseIf t10.Text = "Resilience_Rating" Then
            stat_type10.Text = "35"
        ElseIf t10.Text = "Haste_Rating" Then
            stat_type10.Text = "36"
        ElseIf t10.Text = "Expertise_Rating" Then
            stat_type10.Text = "37"
        ElseIf t10.Text = "Attack_Power" Then
            stat_type10.Text = "38"
        ElseIf t10.Text = "Ranged_Attack_Power" Then
            stat_type10.Text = "39"
        ElseIf t10.Text = "Feral_Attack_Power" Then
            stat_type10.Text = "40"
        ElseIf t10.Text = "Spell_Healing_Done" Then
            stat_type10.Text = "41"
        ElseIf t10.Text = "Spell_Damage_Done" Then
            stat_type10.Text = "42"
        ElseIf t10.Text = "Mana Regeneration" Then
            stat_type10.Text = "43"
        ElseIf t10.Text = "Armor_Penetration_Rating" Then
            stat_type10.Text = "44"
        ElseIf t10.Text = "Spell_Power" Then
            stat_type10.Text = "45"
        ElseIf t10.Text = "Health_Regen" Then
            stat_type10.Text = "46"
        ElseIf t10.Text = "Spell_Penetration" Then
            stat_type10.Text = "47"
        ElseIf t10.Text = "Block_Value" Then
            stat_type10.Text = "48"
        ElseIf t10.Text = "" Then
            stat_type10.Text = "0"
        ElseIf t10.Text = "0" Then
            stat_type10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Keeps entry from staying empty or "0" by falling back to entry1's text. It also moves the
    ''' box depending on whether it holds the literal subquery text.
    ''' </summary>
    Private Sub entry_TextChanged(sender As Object, e As EventArgs) Handles entry.TextChanged
        ' Setting "0" here raises TextChanged again, and that nested pass takes the next branch
        ' and copies entry1's text in. So a cleared field ends up with entry1's value, not with
        ' "0".
        If entry.Text = "" Then
            entry.Text = "0"
        End If
        If entry.Text = "0" Then
            entry.Text = entry1.Text
        End If
        ' Only this exact string, including its spacing and alias, puts the box at (107, 120). Any
        ' other value, including a plain number, puts it at (174, 117).
        If entry.Text = "(SELECT MAX( entry )+1 FROM item_template cust)" Then
            entry.Location = New Point(107, 120)
        Else
            entry.Location = New Point(174, 117)
        End If
    End Sub

    ''' <summary>
    ''' Clearing a stat value writes "0" back. The assignment fires this handler once more, and that
    ''' pass sees "0" and stops, so the field never stays empty. stat_value2 to stat_value10 below
    ''' behave the same way.
    ''' </summary>
    Private Sub stat_value1_TextChanged(sender As Object, e As EventArgs) Handles stat_value1.TextChanged
        If stat_value1.Text = "" Then
            stat_value1.Text = "0"
        End If
    End Sub

    Private Sub stat_value2_TextChanged(sender As Object, e As EventArgs) Handles stat_value2.TextChanged
        If stat_value2.Text = "" Then
            stat_value2.Text = "0"
        End If
    End Sub

    Private Sub stat_value3_TextChanged(sender As Object, e As EventArgs) Handles stat_value3.TextChanged
        If stat_value3.Text = "" Then
            stat_value3.Text = "0"
        End If
    End Sub

    Private Sub stat_value4_TextChanged(sender As Object, e As EventArgs) Handles stat_value4.TextChanged
        If stat_value4.Text = "" Then
            stat_value4.Text = "0"
        End If
    End Sub

    Private Sub stat_value5_TextChanged(sender As Object, e As EventArgs) Handles stat_value5.TextChanged
        If stat_value5.Text = "" Then
            stat_value5.Text = "0"
        End If
    End Sub

    Private Sub stat_value6_TextChanged(sender As Object, e As EventArgs) Handles stat_value6.TextChanged
        If stat_value6.Text = "" Then
            stat_value6.Text = "0"
        End If
    End Sub

    Private Sub stat_value7_TextChanged(sender As Object, e As EventArgs) Handles stat_value7.TextChanged
        If stat_value7.Text = "" Then
            stat_value7.Text = "0"
        End If
    End Sub

    Private Sub stat_value8_TextChanged(sender As Object, e As EventArgs) Handles stat_value8.TextChanged
        If stat_value8.Text = "" Then
            stat_value8.Text = "0"
        End If
    End Sub

    Private Sub stat_value9_TextChanged(sender As Object, e As EventArgs) Handles stat_value9.TextChanged
        If stat_value9.Text = "" Then
            stat_value9.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Last of the ten value slots; matching stat_type and t fields are handled separately.
    ''' </summary>
    Private Sub stat_value10_TextChanged(sender As Object, e As EventArgs) Handles stat_value10.TextChanged
        If stat_value10.Text = "" Then
            stat_value10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Only the text "0" changes Classname. Any other value leaves Classname showing whatever it
    ''' held before, so switching away from "0" does not clear "Custom".
    ''' </summary>
    Private Sub AllowableClass_TextChanged(sender As Object, e As EventArgs) Handles AllowableClass.TextChanged
        If AllowableClass.Text = "0" Then
            Classname.Text = "Custom"
        End If
    End Sub

    ''' <summary>
    ''' Same rule as AllowableClass: "0" sets Racename to "Custom" and other values leave it
    ''' untouched.
    ''' </summary>
    Private Sub AllowableRace_TextChanged(sender As Object, e As EventArgs) Handles AllowableRace.TextChanged
        If AllowableRace.Text = "0" Then
            Racename.Text = "Custom"
        End If
    End Sub

    ''' <summary>
    ''' Reaching the preview form through My.Forms uses its default instance and creates it if it
    ''' does not exist yet. Each change to Quality therefore lands in that single shared preview.
    ''' </summary>
    Private Sub Quality_TextChanged(sender As Object, e As EventArgs) Handles Quality.TextChanged
        My.Forms.preview.itemquality.Text = Quality.Text
    End Sub

    ''' <summary>
    ''' Label100 to Label108 drive the flags stats1 to stats9, one label per flag. Only the exact
    ''' text "Enabled Stats" gives "1"; any other text, including an empty label, gives "0". Both
    ''' branches set StatsCount to "Loading..." so that the count shows as stale whenever a slot is
    ''' toggled either way.
    ''' </summary>
    Private Sub Label100_TextChanged(sender As Object, e As EventArgs) Handles Label100.TextChanged
        If Label100.Text = "Enabled Stats" Then
            stats1.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats1.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    Private Sub Label101_TextChanged(sender As Object, e As EventArgs) Handles Label101.TextChanged
        If Label101.Text = "Enabled Stats" Then
            stats2.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats2.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    Private Sub Label102_TextChanged(sender As Object, e As EventArgs) Handles Label102.TextChanged
        If Label102.Text = "Enabled Stats" Then
            stats3.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats3.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the fourth slot, writing stats4.
    ''' </summary>
    Private Sub Label103_TextChanged(sender As Object, e As EventArgs) Handles Label103.TextChanged
        If Label103.Text = "Enabled Stats" Then
            stats4.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats4.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub


    Private Sub Label104_TextChanged(sender As Object, e As EventArgs) Handles Label104.TextChanged
        If Label104.Text = "Enabled Stats" Then
            stats5.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats5.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    Private Sub Label105_TextChanged(sender As Object, e As EventArgs) Handles Label105.TextChanged
        If Label105.Text = "Enabled Stats" Then
            stats6.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats6.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    Private Sub Label106_TextChanged(sender As Object, e As EventArgs) Handles Label106.TextChanged
        If Label106.Text = "Enabled Stats" Then
            stats7.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats7.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    Private Sub Label107_TextChanged(sender As Object, e As EventArgs) Handles Label107.TextChanged
        If Label107.Text = "Enabled Stats" Then
            stats8.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats8.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    ''' <summary>
    ''' Last label in the series, writing stats9.
    ''' </summary>
    Private Sub Label108_TextChanged(sender As Object, e As EventArgs) Handles Label108.TextChanged
        If Label108.Text = "Enabled Stats" Then
            stats9.Text = "1"
            StatsCount.Text = "Loading..."
        Else
            stats9.Text = "0"
            StatsCount.Text = "Loading..."
        End If
    End Sub

    ''' <summary>
    ''' Keeps the gold part non-empty and two digits wide, and rebuilds buyPrice from the three
    ''' parts. For example, gold "5", silver "20" and copper "3" end up as "05", "20" and "03", so
    ''' buyPrice reads "052003". When silver and copper are both two digits, that string reads as
    ''' gold×10000 + silver×100 + copper. The concatenation does no carrying, so silver or copper
    ''' longer than two digits shifts the digits to their left.
    ''' </summary>
    Private Sub buyGold_TextChanged(sender As Object, e As EventArgs) Handles buyGold.TextChanged
        If buyGold.Text = "" Then
            buyGold.Text = "00"
        End If
        ' buyPrice is computed here before any padding. When the branches below pad a single
        ' digit, the assignment raises TextChanged again, and that second pass recomputes buyPrice
        ' with the padded text. The final buyPrice therefore holds the two-digit form.
        buyPrice.Text = buyGold.Text & buySilver.Text & buyCopper.Text
        ' Only the single digits 0 to 9 are padded. Values of two or more digits pass through
        ' unchanged, and the re-fired pass matches no branch, which ends the cycle.
        If buyGold.Text = "0" Then
            buyGold.Text = "00"
        ElseIf buyGold.Text = "1" Then
            buyGold.Text = "01"
        ElseIf buyGold.Text = "2" Then
            buyGold.Text = "02"
        ElseIf buyGold.Text = "3" Then
            buyGold.Text = "03"
        ElseIf buyGold.Text = "4" Then
            buyGold.Text = "04"
        ElseIf buyGold.Text = "5" Then
            buyGold.Text = "05"
        ElseIf buyGold.Text = "6" Then
            buyGold.Text = "06"
        ElseIf buyGold.Text = "7" Then
            buyGold.Text = "07"
        ElseIf buyGold.Text = "8" Then
            buyGold.Text = "08"
        ElseIf buyGold.Text = "9" Then
            buyGold.Text = "09"
        End If
    End Sub

    ''' <summary>
    ''' Shrinks pick7 one pixel per pass until its height is 10 or less, then leaves it hidden. The
    ''' form is set to 395 by 55 inside the loop, so the resize repeats on every pass. For example,
    ''' a height of 50 takes 40 passes and ends at 10. If pick7 is already 10 or shorter, the loop
    ''' body never runs and nothing is hidden or resized. The loop runs without yielding to the
    ''' message loop, so only the final state is ever drawn.
    ''' </summary>
    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Do Until pick7.Height <= 10
            pick7.Height -= 1
            pick7.Hide()
            Me.Width = 395
            Me.Height = 55
        Loop
    End Sub

    ''' <summary>
    ''' Same rules as buyGold for the middle two digits of buyPrice: empty becomes "00", and a
    ''' single digit is padded through a re-fired pass.
    ''' </summary>
    Private Sub buySilver_TextChanged(sender As Object, e As EventArgs) Handles buySilver.TextChanged
        If buySilver.Text = "" Then
            buySilver.Text = "00"
        End If
        ' Reads the current gold and copper text as it stands. If either has not been padded yet,
        ' buyPrice keeps that shorter form until that part's own handler runs.
        buyPrice.Text = buyGold.Text & buySilver.Text & buyCopper.Text
        If buySilver.Text = "0" Then
            buySilver.Text = "00"
        ElseIf buySilver.Text = "1" Then
            buySilver.Text = "01"
        ElseIf buySilver.Text = "2" Then
            buySilver.Text = "02"
        ElseIf buySilver.Text = "3" Then
            buySilver.Text = "03"
        ElseIf buySilver.Text = "4" Then
            buySilver.Text = "04"
        ElseIf buySilver.Text = "5" Then
            buySilver.Text = "05"
        ElseIf buySilver.Text = "6" Then
            buySilver.Text = "06"
        ElseIf buySilver.Text = "7" Then
            buySilver.Text = "07"
        ElseIf buySilver.Text = "8" Then
            buySilver.Text = "08"
        ElseIf buySilver.Text = "9" Then
            buySilver.Text = "09"
        End If
    End Sub

    ''' <summary>
    ''' Same rules for the copper part, which fills the last two digits of buyPrice.
    ''' </summary>
    Private Sub buyCopper_TextChanged(sender As Object, e As EventArgs) Handles buyCopper.TextChanged
        If buyCopper.Text = "" Then
            buyCopper.Text = "00"
        End If
        ' Copper is the rightmost part, so a one-digit copper value would leave buyPrice a digit
        ' short. The padding pass below restores the width.
        buyPrice.Text = buyGold.Text & buySilver.Text & buyCopper.Text
        If buyCopper.Text = "0" Then
            buyCopper.Text = "00"
        ElseIf buyCopper.Text = "1" Then
            buyCopper.Text = "01"
        ElseIf buyCopper.Text = "2" Then
            buyCopper.Text = "02"
        ElseIf buyCopper.Text = "3" Then
            buyCopper.Text = "03"
        ElseIf buyCopper.Text = "4" Then
            buyCopper.Text = "04"
        ElseIf buyCopper.Text = "5" Then
            buyCopper.Text = "05"
        ElseIf buyCopper.Text = "6" Then
            buyCopper.Text = "06"
        ElseIf buyCopper.Text = "7" Then
            buyCopper.Text = "07"
        ElseIf buyCopper.Text = "8" Then
            buyCopper.Text = "08"
        ElseIf buyCopper.Text = "9" Then
            buyCopper.Text = "09"
        End If
    End Sub

    ''' <summary>
    ''' Forces buyPrice to always show the concatenation of the three parts, so anything typed into
    ''' it directly is replaced. A Control's TextChanged fires only when Text actually changes, so
    ''' the second pass assigns the same string and the cycle stops.
    ''' </summary>
    Private Sub buyPrice_TextChanged(sender As Object, e As EventArgs) Handles buyPrice.TextChanged
        buyPrice.Text = buyGold.Text & buySilver.Text & buyCopper.Text
    End Sub

End Class
