Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region "stat_types"
    ''' <summary>
    ''' Turns the stat name in t3 into the stat code shown in stat_type3. t3 is a Label, so this
    ''' runs when code sets its text. A name not listed here leaves stat_type3 as it was, so an
    ''' unknown name keeps the code of the previous stat.
    ''' </summary>
    Private Sub t3_TextChanged(sender As Object, e As EventArgs) Handles t3.TextChanged
        'stat_type3 (stat 3)
        If t3.Text = "Mana" Then
            ' Mana, an empty field and "0" all give "0", so a code of 0 alone cannot tell a Mana
            ' stat from no stat.
            stat_type3.Text = "0"
        ElseIf t3.Text = "Health" Then
            ' No name in this table gives 2, or any code from 8 to 11. These handlers therefore
            ' never write those values into a slot.
            stat_type3.Text = "1"
        ElseIf t3.Text = "Agility" Then
            ' The codes are not contiguous. Health gives 1 and Agility, next, gives 3. Stamina
            ' gives 7 and Defense_Skill_Rating, next, gives 12. A code therefore cannot be worked
            ' out from a name's place in this list.
            stat_type3.Text = "3"
        ElseIf t3.Text = "Strength" Then
            ' Strength, Intellect, Spirit and Stamina take 4 through 7 in list order. Every code
            ' is written out literally, so adding a name between them does not shift the others,
            ' and each code must be set by hand.
            stat_type3.Text = "4"
        ElseIf t3.Text = "Intellect" Then
            stat_type3.Text = "5"
        ElseIf t3.Text = "Spirit" Then
            stat_type3.Text = "6"
        ElseIf t3.Text = "Stamina" Then
            stat_type3.Text = "7"
        ElseIf t3.Text = "Defense_Skill_Rating" Then
            ' From Defense_Skill_Rating at 12 down to Block_Value at 48, each next name gets the
            ' previous code plus one, which makes 37 names for 37 codes. Example: Block_Rating is
            ' three names after Defense_Skill_Rating, so 12 + 3 = 15.
            stat_type3.Text = "12"
        ElseIf t3.Text = "Dodge_Rating" Then
            stat_type3.Text = "13"
        ElseIf t3.Text = "Parry_Rating" Then
            stat_type3.Text = "14"
        ElseIf t3.Text = "Block_Rating" Then
            stat_type3.Text = "15"
        ElseIf t3.Text = "Hit_Melee_Rating" Then
            ' The Hit, Crit, Hit_Taken, Crit_Taken and Haste ratings come in runs of three, always
            ' Melee, then Ranged, then Spell. The runs start at 16, 19, 22, 25 and 28. Example:
            ' Crit_Taken_Ranged_Rating is second in the run starting at 25, so it gets 25 + 1 =
            ' 26.
            stat_type3.Text = "16"
        ElseIf t3.Text = "Hit_Ranged_Rating" Then
            stat_type3.Text = "17"
        ElseIf t3.Text = "Hit_Spell_Rating" Then
            stat_type3.Text = "18"
        ElseIf t3.Text = "Crit_Melee_Rating" Then
            stat_type3.Text = "19"
        ElseIf t3.Text = "Crit_Ranged_Rating" Then
            stat_type3.Text = "20"
        ElseIf t3.Text = "Crit_Spell_Rating" Then
            stat_type3.Text = "21"
        ElseIf t3.Text = "Hit_Taken_Melee_Rating" Then
            stat_type3.Text = "22"
        ElseIf t3.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type3.Text = "23"
        ElseIf t3.Text = "Hit_Taken_Spell_Rating" Then
            stat_type3.Text = "24"
        ElseIf t3.Text = "Crit_Taken_Melee_Rating" Then
            stat_type3.Text = "25"
        ElseIf t3.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type3.Text = "26"
        ElseIf t3.Text = "Crit_Taken_Spell_Rating" Then
            stat_type3.Text = "27"
        ElseIf t3.Text = "Haste_Melee_Rating" Then
            stat_type3.Text = "28"
        ElseIf t3.Text = "Haste_Ranged_Rating" Then
            stat_type3.Text = "29"
        ElseIf t3.Text = "Haste_Spell_Rating" Then
            stat_type3.Text = "30"
        ElseIf t3.Text = "Hit_Rating" Then
            ' The combined ratings, whose names have no Melee, Ranged or Spell, take 31 to 34,
            ' after all the split ratings. Hit_Rating at 31 is a different code from
            ' Hit_Melee_Rating at 16.
            stat_type3.Text = "31"
        ElseIf t3.Text = "Crit_Rating" Then
            stat_type3.Text = "32"
        ElseIf t3.Text = "Hit_Taken_Rating" Then
            stat_type3.Text = "33"
        ElseIf t3.Text = "Crit_Taken_Rating" Then
            stat_type3.Text = "34"
        ElseIf t3.Text = "Resilience_Rating" Then
            stat_type3.Text = "35"
        ElseIf t3.Text = "Haste_Rating" Then
            stat_type3.Text = "36"
        ElseIf t3.Text = "Expertise_Rating" Then
            stat_type3.Text = "37"
        ElseIf t3.Text = "Attack_Power" Then
            stat_type3.Text = "38"
        ElseIf t3.Text = "Ranged_Attack_Power" Then
            stat_type3.Text = "39"
        ElseIf t3.Text = "Feral_Attack_Power" Then
            stat_type3.Text = "40"
        ElseIf t3.Text = "Spell_Healing_Done" Then
            stat_type3.Text = "41"
        ElseIf t3.Text = "Spell_Damage_Done" Then
            stat_type3.Text = "42"
        ElseIf t3.Text = "Mana Regeneration" Then
            ' This is the only name in the table written with a space instead of an underscore.
            ' The comparison is an exact string match with no trimming, so "Mana_Regeneration", or
            ' this name with a trailing space, matches nothing and keeps the previous code.
            stat_type3.Text = "43"
        ElseIf t3.Text = "Armor_Penetration_Rating" Then
            stat_type3.Text = "44"
        ElseIf t3.Text = "Spell_Power" Then
            stat_type3.Text = "45"
        ElseIf t3.Text = "Health_Regen" Then
            stat_type3.Text = "46"
        ElseIf t3.Text = "Spell_Penetration" Then
            stat_type3.Text = "47"
        ElseIf t3.Text = "Block_Value" Then
            stat_type3.Text = "48"
        ElseIf t3.Text = "" Then
            ' The empty and "0" checks are reached only after every named stat has failed to
            ' match. So their place at the end of the chain costs nothing, and moving them up
            ' would not change any result.
            stat_type3.Text = "0"
        ElseIf t3.Text = "0" Then
            ' "0" is the only code accepted back as input. Any other code, such as "48" itself,
            ' matches no branch and leaves stat_type3 unchanged.
            stat_type3.Text = "0"
        End If
        'end of stat_type3
    End Sub

    ''' <summary>
    ''' Same table as t3_TextChanged, for stat 4. A change to a name or code must be made in all
    ''' three handlers, or the same stat will give different codes in different slots.
    ''' </summary>
    Private Sub t4_TextChanged(sender As Object, e As EventArgs) Handles t4.TextChanged
        'stat_type4 (stat 4)
        If t4.Text = "Mana" Then
            ' The If/ElseIf chain stops at the first name equal to t4.Text. Each name appears
            ' once, so the order of branches affects how many comparisons run, not which code is
            ' written.
            stat_type4.Text = "0"
        ElseIf t4.Text = "Health" Then
            stat_type4.Text = "1"
        ElseIf t4.Text = "Agility" Then
            stat_type4.Text = "3"
        ElseIf t4.Text = "Strength" Then
            stat_type4.Text = "4"
        ElseIf t4.Text = "Intellect" Then
            stat_type4.Text = "5"
        ElseIf t4.Text = "Spirit" Then
            stat_type4.Text = "6"
        ElseIf t4.Text = "Stamina" Then
            stat_type4.Text = "7"
        ElseIf t4.Text = "Defense_Skill_Rating" Then
            stat_type4.Text = "12"
        ElseIf t4.Text = "Dodge_Rating" Then
            stat_type4.Text = "13"
        ElseIf t4.Text = "Parry_Rating" Then
            stat_type4.Text = "14"
        ElseIf t4.Text = "Block_Rating" Then
            stat_type4.Text = "15"
        ElseIf t4.Text = "Hit_Melee_Rating" Then
            ' The code is stored as a string, so "16" here is text, and reading the slot as a
            ' number needs a conversion. Each branch writes a non-empty value, so this handler
            ' never leaves stat_type4 empty.
            stat_type4.Text = "16"
        ElseIf t4.Text = "Hit_Ranged_Rating" Then
            stat_type4.Text = "17"
        ElseIf t4.Text = "Hit_Spell_Rating" Then
            stat_type4.Text = "18"
        ElseIf t4.Text = "Crit_Melee_Rating" Then
            stat_type4.Text = "19"
        ElseIf t4.Text = "Crit_Ranged_Rating" Then
            stat_type4.Text = "20"
        ElseIf t4.Text = "Crit_Spell_Rating" Then
            stat_type4.Text = "21"
        ElseIf t4.Text = "Hit_Taken_Melee_Rating" Then
            stat_type4.Text = "22"
        ElseIf t4.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type4.Text = "23"
        ElseIf t4.Text = "Hit_Taken_Spell_Rating" Then
            stat_type4.Text = "24"
        ElseIf t4.Text = "Crit_Taken_Melee_Rating" Then
            stat_type4.Text = "25"
        ElseIf t4.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type4.Text = "26"
        ElseIf t4.Text = "Crit_Taken_Spell_Rating" Then
            stat_type4.Text = "27"
        ElseIf t4.Text = "Haste_Melee_Rating" Then
            stat_type4.Text = "28"
        ElseIf t4.Text = "Haste_Ranged_Rating" Then
            stat_type4.Text = "29"
        ElseIf t4.Text = "Haste_Spell_Rating" Then
            stat_type4.Text = "30"
        ElseIf t4.Text = "Hit_Rating" Then
            stat_type4.Text = "31"
        ElseIf t4.Text = "Crit_Rating" Then
            stat_type4.Text = "32"
        ElseIf t4.Text = "Hit_Taken_Rating" Then
            stat_type4.Text = "33"
        ElseIf t4.Text = "Crit_Taken_Rating" Then
            stat_type4.Text = "34"
        ElseIf t4.Text = "Resilience_Rating" Then
            stat_type4.Text = "35"
        ElseIf t4.Text = "Haste_Rating" Then
            ' Combined and split forms of a stat are not a fixed distance apart. Hit goes from 16
            ' to 31, a gap of 15, while Haste goes from 28 to 36, a gap of 8. So no offset can
            ' turn one form into the other.
            stat_type4.Text = "36"
        ElseIf t4.Text = "Expertise_Rating" Then
            stat_type4.Text = "37"
        ElseIf t4.Text = "Attack_Power" Then
            stat_type4.Text = "38"
        ElseIf t4.Text = "Ranged_Attack_Power" Then
            stat_type4.Text = "39"
        ElseIf t4.Text = "Feral_Attack_Power" Then
            stat_type4.Text = "40"
        ElseIf t4.Text = "Spell_Healing_Done" Then
            stat_type4.Text = "41"
        ElseIf t4.Text = "Spell_Damage_Done" Then
            stat_type4.Text = "42"
        ElseIf t4.Text = "Mana Regeneration" Then
            ' As in the other slots, only the spelling with a space is matched. Setting t4 to the
            ' underscore form leaves stat_type4 as it was.
            stat_type4.Text = "43"
        ElseIf t4.Text = "Armor_Penetration_Rating" Then
            stat_type4.Text = "44"
        ElseIf t4.Text = "Spell_Power" Then
            stat_type4.Text = "45"
        ElseIf t4.Text = "Health_Regen" Then
            stat_type4.Text = "46"
        ElseIf t4.Text = "Spell_Penetration" Then
            stat_type4.Text = "47"
        ElseIf t4.Text = "Block_Value" Then
            stat_type4.Text = "48"
        ElseIf t4.Text = "" Then
            ' Clearing t4 raises TextChanged and lands here, so stat_type4 is reset to 0 rather
            ' than keeping the old code. An unknown name, by contrast, keeps the old code.
            stat_type4.Text = "0"
        ElseIf t4.Text = "0" Then
            ' A t4 of "0" writes the same "0" as an empty one. No other numeric text is
            ' recognised.
            stat_type4.Text = "0"
        End If
        'end of stat_type4
    End Sub

    ''' <summary>
    ''' Same table again, for stat 5. An unknown name leaves stat_type5 unchanged, so it keeps the
    ''' code of the previous stat.
    ''' </summary>
    Private Sub t5_TextChanged(sender As Object, e As EventArgs) Handles t5.TextChanged
        'stat_type5 (stat 5)
        If t5.Text = "Mana" Then
            ' Example for stat 5: setting t5 to "Spirit" writes "6". Setting it next to a name
            ' that no branch matches leaves "6" in stat_type5.
            stat_type5.Text = "0"
        ElseIf t5.Text = "Health" Then
            stat_type5.Text = "1"
        ElseIf t5.Text = "Agility" Then
            stat_type5.Text = "3"
        ElseIf t5.Text = "Strength" Then
            stat_type5.Text = "4"
        ElseIf t5.Text = "Intellect" Then
            stat_type5.Text = "5"
        ElseIf t5.Text = "Spirit" Then
            stat_type5.Text = "6"
        ElseIf t5.Text = "Stamina" Then
            stat_type5.Text = "7"
        ElseIf t5.Text = "Defense_Skill_Rating" Then
            stat_type5.Text = "12"
        ElseIf t5.Text = "Dodge_Rating" Then
            stat_type5.Text = "13"
        ElseIf t5.Text = "Parry_Rating" Then
            stat_type5.Text = "14"
        ElseIf t5.Text = "Block_Rating" Then
            stat_type5.Text = "15"
        ElseIf t5.Text = "Hit_Melee_Rating" Then
            stat_type5.Text = "16"
        ElseIf t5.Text = "Hit_Ranged_Rating" Then
            stat_type5.Text = "17"
        ElseIf t5.Text = "Hit_Spell_Rating" Then
            ' Crit_Melee_Rating opens the crit run at 19. It is three above Hit_Melee_Rating at
            ' 16, because each run holds three names.
            stat_type5.Text = "18"
        ElseIf t5.Text = "Crit_Melee_Rating" Then
            stat_type5.Text = "19"
        ElseIf t5.Text = "Crit_Ranged_Rating" Then
            stat_type5.Text = "20"
        ElseIf t5.Text = "Crit_Spell_Rating" Then
            stat_type5.Text = "21"
        ElseIf t5.Text = "Hit_Taken_Melee_Rating" Then
            stat_type5.Text = "22"
        ElseIf t5.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type5.Text = "23"
        ElseIf t5.Text = "Hit_Taken_Spell_Rating" Then
            stat_type5.Text = "24"
        ElseIf t5.Text = "Crit_Taken_Melee_Rating" Then
            ' Crit_Taken_Melee_Rating gives 25, the start of the fourth run of three.
            ' Crit_Taken_Spell_Rating therefore gets 25 + 2 = 27.
            stat_type5.Text = "25"
        ElseIf t5.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type5.Text = "26"
        ElseIf t5.Text = "Crit_Taken_Spell_Rating" Then
            stat_type5.Text = "27"
        ElseIf t5.Text = "Haste_Melee_Rating" Then
            stat_type5.Text = "28"
        ElseIf t5.Text = "Haste_Ranged_Rating" Then
            stat_type5.Text = "29"
        ElseIf t5.Text = "Haste_Spell_Rating" Then
            stat_type5.Text = "30"
        ElseIf t5.Text = "Hit_Rating" Then
            stat_type5.Text = "31"
        ElseIf t5.Text = "Crit_Rating" Then
            stat_type5.Text = "32"
        ElseIf t5.Text = "Hit_Taken_Rating" Then
            stat_type5.Text = "33"
        ElseIf t5.Text = "Crit_Taken_Rating" Then
            stat_type5.Text = "34"
        ElseIf t5.Text = "Resilience_Rating" Then
            stat_type5.Text = "35"
        ElseIf t5.Text = "Haste_Rating" Then
            stat_type5.Text = "36"
        ElseIf t5.Text = "Expertise_Rating" Then
            stat_type5.Text = "37"
        ElseIf t5.Text = "Attack_Power" Then
            stat_type5.Text = "38"
        ElseIf t5.Text = "Ranged_Attack_Power" Then
            stat_type5.Text = "39"
        ElseIf t5.Text = "Feral_Attack_Power" Then
            stat_type5.Text = "40"
        ElseIf t5.Text = "Spell_Healing_Done" Then
            stat_type5.Text = "41"
        ElseIf t5.Text = "Spell_Damage_Done" Then
            stat_type5.Text = "42"
        ElseIf t5.Text = "Mana Regeneration" Then
            ' Armor_Penetration_Rating at 44 follows Mana Regeneration at 43 in list order, the
            ' same as in stat_type3 and stat_type4.
            stat_type5.Text = "43"
        ElseIf t5.Text = "Armor_Penetration_Rating" Then
            stat_type5.Text = "44"
        ElseIf t5.Text = "Spell_Power" Then
            stat_type5.Text = "45"
        ElseIf t5.Text = "Health_Regen" Then
            stat_type5.Text = "46"
        ElseIf t5.Text = "Spell_Penetration" Then
            stat_type5.Text = "47"
        ElseIf t5.Text = "Block_Value" Then
            ' Block_Value at 48 is the highest code any of the three tables writes. A name added
            ' after it would take a new code that must be written by hand in each handler.
            stat_type5.Text = "48"
        ElseIf t5.Text = "" Then
            ' An empty t5 writes "0", so a slot cleared by code reads as code 0, not as blank.
            stat_type5.Text = "0"
        ElseIf t5.Text = "0" Then
            ' This is the last branch. Any text not matched by this point leaves stat_type5
            ' holding whatever code it had before the change.
            stat_type5.Text = "0"
        End If
        'end of stat_type5
    End Sub
#End Region

End Class
