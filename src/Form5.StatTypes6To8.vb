Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to t6.Text, including changes made from code, since a Label cannot be
    ''' typed into. Text that matches none of the names below leaves stat_type6 holding its previous
    ''' code rather than resetting it.
    ''' </summary>
    Private Sub t6_TextChanged(sender As Object, e As EventArgs) Handles t6.TextChanged
        ' This name-to-code table is repeated in t7_TextChanged and t8_TextChanged. An added or
        ' renumbered stat has to be changed in all three, or slots six to eight will store
        ' different codes for the same name. The names are all distinct, so the order of the
        ' branches does not change the result.
        If t6.Text = "Mana" Then
            ' The match is exact string equality with no trimming. "Mana" matches, but "Mana "
            ' with a trailing space falls through every branch and leaves stat_type6 as it was.
            ' Mana's code 0 is also the one written by the empty and "0" branches at the end, so a
            ' 0 read back from stat_type6 cannot tell a Mana stat from a cleared slot.
            stat_type6.Text = "0"
        ElseIf t6.Text = "Health" Then
            ' A code cannot be computed from a name's position in this list. Mana and Health take
            ' 0 and 1. Agility through Stamina take their 1-based positions, 3 to 7.
            ' Defense_Skill_Rating, eighth in the list, takes 12.
            stat_type6.Text = "1"
        ElseIf t6.Text = "Agility" Then
            ' No name here produces code 2, so stat_type6 never holds it.
            stat_type6.Text = "3"
        ElseIf t6.Text = "Strength" Then
            stat_type6.Text = "4"
        ElseIf t6.Text = "Intellect" Then
            stat_type6.Text = "5"
        ElseIf t6.Text = "Spirit" Then
            stat_type6.Text = "6"
        ElseIf t6.Text = "Stamina" Then
            stat_type6.Text = "7"
        ElseIf t6.Text = "Defense_Skill_Rating" Then
            ' Codes 8 to 11 are likewise never produced; the numbering jumps from Stamina at 7 to
            ' 12.
            stat_type6.Text = "12"
        ElseIf t6.Text = "Dodge_Rating" Then
            ' From Defense_Skill_Rating at 12 to Block_Value at 48, every code is one more than
            ' the branch above it. That run covers 37 names with no gaps, so the next unused code
            ' after it is 49.
            stat_type6.Text = "13"
        ElseIf t6.Text = "Parry_Rating" Then
            stat_type6.Text = "14"
        ElseIf t6.Text = "Block_Rating" Then
            stat_type6.Text = "15"
        ElseIf t6.Text = "Hit_Melee_Rating" Then
            ' Melee, ranged and spell hit each get their own code (16, 17, 18), separate from the
            ' combined Hit_Rating at 31. Choosing Hit_Melee_Rating stores 16, not 31.
            stat_type6.Text = "16"
        ElseIf t6.Text = "Hit_Ranged_Rating" Then
            stat_type6.Text = "17"
        ElseIf t6.Text = "Hit_Spell_Rating" Then
            stat_type6.Text = "18"
        ElseIf t6.Text = "Crit_Melee_Rating" Then
            stat_type6.Text = "19"
        ElseIf t6.Text = "Crit_Ranged_Rating" Then
            stat_type6.Text = "20"
        ElseIf t6.Text = "Crit_Spell_Rating" Then
            stat_type6.Text = "21"
        ElseIf t6.Text = "Hit_Taken_Melee_Rating" Then
            stat_type6.Text = "22"
        ElseIf t6.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type6.Text = "23"
        ElseIf t6.Text = "Hit_Taken_Spell_Rating" Then
            stat_type6.Text = "24"
        ElseIf t6.Text = "Crit_Taken_Melee_Rating" Then
            stat_type6.Text = "25"
        ElseIf t6.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type6.Text = "26"
        ElseIf t6.Text = "Crit_Taken_Spell_Rating" Then
            stat_type6.Text = "27"
        ElseIf t6.Text = "Haste_Melee_Rating" Then
            stat_type6.Text = "28"
        ElseIf t6.Text = "Haste_Ranged_Rating" Then
            stat_type6.Text = "29"
        ElseIf t6.Text = "Haste_Spell_Rating" Then
            stat_type6.Text = "30"
        ElseIf t6.Text = "Hit_Rating" Then
            ' Hit_Rating and the other combined ratings from 31 to 36 are names with codes of
            ' their own. Each branch sets stat_type6 exactly once, so choosing Hit_Rating stores
            ' only 31 and none of the split codes 16 to 18.
            stat_type6.Text = "31"
        ElseIf t6.Text = "Crit_Rating" Then
            stat_type6.Text = "32"
        ElseIf t6.Text = "Hit_Taken_Rating" Then
            stat_type6.Text = "33"
        ElseIf t6.Text = "Crit_Taken_Rating" Then
            stat_type6.Text = "34"
        ElseIf t6.Text = "Resilience_Rating" Then
            stat_type6.Text = "35"
        ElseIf t6.Text = "Haste_Rating" Then
            stat_type6.Text = "36"
        ElseIf t6.Text = "Expertise_Rating" Then
            stat_type6.Text = "37"
        ElseIf t6.Text = "Attack_Power" Then
            stat_type6.Text = "38"
        ElseIf t6.Text = "Ranged_Attack_Power" Then
            stat_type6.Text = "39"
        ElseIf t6.Text = "Feral_Attack_Power" Then
            stat_type6.Text = "40"
        ElseIf t6.Text = "Spell_Healing_Done" Then
            stat_type6.Text = "41"
        ElseIf t6.Text = "Spell_Damage_Done" Then
            stat_type6.Text = "42"
        ElseIf t6.Text = "Mana Regeneration" Then
            stat_type6.Text = "43"
        ElseIf t6.Text = "Armor_Penetration_Rating" Then
            stat_type6.Text = "44"
        ElseIf t6.Text = "Spell_Power" Then
            stat_type6.Text = "45"
        ElseIf t6.Text = "Health_Regen" Then
            stat_type6.Text = "46"
        ElseIf t6.Text = "Spell_Penetration" Then
            stat_type6.Text = "47"
        ElseIf t6.Text = "Block_Value" Then
            stat_type6.Text = "48"
        ElseIf t6.Text = "" Then
            stat_type6.Text = "0"
        ElseIf t6.Text = "0" Then
            stat_type6.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as t6_TextChanged, written into stat_type7. Unknown text keeps the previous
    ''' code, and "", "0" and "Mana" all give "0".
    ''' </summary>
    Private Sub t7_TextChanged(sender As Object, e As EventArgs) Handles t7.TextChanged
        ' This handler reads only t7 and writes only stat_type7. A change in slot seven therefore
        ' leaves the codes of slots six and eight as they are, and each slot's code follows just
        ' its own name control.
        If t7.Text = "Mana" Then
            stat_type7.Text = "0"
        ElseIf t7.Text = "Health" Then
            stat_type7.Text = "1"
        ElseIf t7.Text = "Agility" Then
            stat_type7.Text = "3"
        ElseIf t7.Text = "Strength" Then
            stat_type7.Text = "4"
        ElseIf t7.Text = "Intellect" Then
            stat_type7.Text = "5"
        ElseIf t7.Text = "Spirit" Then
            stat_type7.Text = "6"
        ElseIf t7.Text = "Stamina" Then
            stat_type7.Text = "7"
        ElseIf t7.Text = "Defense_Skill_Rating" Then
            ' Example: t7 goes from "Stamina", which gives 7, to "Defense_Skill_Rating", which
            ' gives 12. If it then becomes text outside the table, such as "Defense", stat_type7
            ' still reads 12.
            stat_type7.Text = "12"
        ElseIf t7.Text = "Dodge_Rating" Then
            stat_type7.Text = "13"
        ElseIf t7.Text = "Parry_Rating" Then
            stat_type7.Text = "14"
        ElseIf t7.Text = "Block_Rating" Then
            stat_type7.Text = "15"
        ElseIf t7.Text = "Hit_Melee_Rating" Then
            stat_type7.Text = "16"
        ElseIf t7.Text = "Hit_Ranged_Rating" Then
            stat_type7.Text = "17"
        ElseIf t7.Text = "Hit_Spell_Rating" Then
            stat_type7.Text = "18"
        ElseIf t7.Text = "Crit_Melee_Rating" Then
            stat_type7.Text = "19"
        ElseIf t7.Text = "Crit_Ranged_Rating" Then
            stat_type7.Text = "20"
        ElseIf t7.Text = "Crit_Spell_Rating" Then
            stat_type7.Text = "21"
        ElseIf t7.Text = "Hit_Taken_Melee_Rating" Then
            stat_type7.Text = "22"
        ElseIf t7.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type7.Text = "23"
        ElseIf t7.Text = "Hit_Taken_Spell_Rating" Then
            stat_type7.Text = "24"
        ElseIf t7.Text = "Crit_Taken_Melee_Rating" Then
            stat_type7.Text = "25"
        ElseIf t7.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type7.Text = "26"
        ElseIf t7.Text = "Crit_Taken_Spell_Rating" Then
            stat_type7.Text = "27"
        ElseIf t7.Text = "Haste_Melee_Rating" Then
            stat_type7.Text = "28"
        ElseIf t7.Text = "Haste_Ranged_Rating" Then
            stat_type7.Text = "29"
        ElseIf t7.Text = "Haste_Spell_Rating" Then
            stat_type7.Text = "30"
        ElseIf t7.Text = "Hit_Rating" Then
            stat_type7.Text = "31"
        ElseIf t7.Text = "Crit_Rating" Then
            stat_type7.Text = "32"
        ElseIf t7.Text = "Hit_Taken_Rating" Then
            stat_type7.Text = "33"
        ElseIf t7.Text = "Crit_Taken_Rating" Then
            stat_type7.Text = "34"
        ElseIf t7.Text = "Resilience_Rating" Then
            stat_type7.Text = "35"
        ElseIf t7.Text = "Haste_Rating" Then
            stat_type7.Text = "36"
        ElseIf t7.Text = "Expertise_Rating" Then
            stat_type7.Text = "37"
        ElseIf t7.Text = "Attack_Power" Then
            stat_type7.Text = "38"
        ElseIf t7.Text = "Ranged_Attack_Power" Then
            stat_type7.Text = "39"
        ElseIf t7.Text = "Feral_Attack_Power" Then
            stat_type7.Text = "40"
        ElseIf t7.Text = "Spell_Healing_Done" Then
            stat_type7.Text = "41"
        ElseIf t7.Text = "Spell_Damage_Done" Then
            stat_type7.Text = "42"
        ElseIf t7.Text = "Mana Regeneration" Then
            ' The space in "Mana Regeneration" must match slot six's table exactly. Otherwise slot
            ' seven would reject a name that slot six accepts, and keep its old code instead.
            stat_type7.Text = "43"
        ElseIf t7.Text = "Armor_Penetration_Rating" Then
            stat_type7.Text = "44"
        ElseIf t7.Text = "Spell_Power" Then
            stat_type7.Text = "45"
        ElseIf t7.Text = "Health_Regen" Then
            stat_type7.Text = "46"
        ElseIf t7.Text = "Spell_Penetration" Then
            stat_type7.Text = "47"
        ElseIf t7.Text = "Block_Value" Then
            stat_type7.Text = "48"
        ElseIf t7.Text = "" Then
            stat_type7.Text = "0"
        ElseIf t7.Text = "0" Then
            stat_type7.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as t6_TextChanged, written into stat_type8. Unknown text keeps the previous
    ''' code, and "", "0" and "Mana" all give "0".
    ''' </summary>
    Private Sub t8_TextChanged(sender As Object, e As EventArgs) Handles t8.TextChanged
        ' Each branch assigns stat_type8 once and then leaves the chain. So at most one write
        ' happens per change, and none at all for unrecognised text.
        If t8.Text = "Mana" Then
            stat_type8.Text = "0"
        ElseIf t8.Text = "Health" Then
            stat_type8.Text = "1"
        ElseIf t8.Text = "Agility" Then
            stat_type8.Text = "3"
        ElseIf t8.Text = "Strength" Then
            stat_type8.Text = "4"
        ElseIf t8.Text = "Intellect" Then
            stat_type8.Text = "5"
        ElseIf t8.Text = "Spirit" Then
            stat_type8.Text = "6"
        ElseIf t8.Text = "Stamina" Then
            stat_type8.Text = "7"
        ElseIf t8.Text = "Defense_Skill_Rating" Then
            stat_type8.Text = "12"
        ElseIf t8.Text = "Dodge_Rating" Then
            stat_type8.Text = "13"
        ElseIf t8.Text = "Parry_Rating" Then
            stat_type8.Text = "14"
        ElseIf t8.Text = "Block_Rating" Then
            stat_type8.Text = "15"
        ElseIf t8.Text = "Hit_Melee_Rating" Then
            stat_type8.Text = "16"
        ElseIf t8.Text = "Hit_Ranged_Rating" Then
            stat_type8.Text = "17"
        ElseIf t8.Text = "Hit_Spell_Rating" Then
            stat_type8.Text = "18"
        ElseIf t8.Text = "Crit_Melee_Rating" Then
            stat_type8.Text = "19"
        ElseIf t8.Text = "Crit_Ranged_Rating" Then
            stat_type8.Text = "20"
        ElseIf t8.Text = "Crit_Spell_Rating" Then
            stat_type8.Text = "21"
        ElseIf t8.Text = "Hit_Taken_Melee_Rating" Then
            stat_type8.Text = "22"
        ElseIf t8.Text = "Hit_Taken_Ranged_Rating" Then
            stat_type8.Text = "23"
        ElseIf t8.Text = "Hit_Taken_Spell_Rating" Then
            stat_type8.Text = "24"
        ElseIf t8.Text = "Crit_Taken_Melee_Rating" Then
            stat_type8.Text = "25"
        ElseIf t8.Text = "Crit_Taken_Ranged_Rating" Then
            stat_type8.Text = "26"
        ElseIf t8.Text = "Crit_Taken_Spell_Rating" Then
            stat_type8.Text = "27"
        ElseIf t8.Text = "Haste_Melee_Rating" Then
            stat_type8.Text = "28"
        ElseIf t8.Text = "Haste_Ranged_Rating" Then
            stat_type8.Text = "29"
        ElseIf t8.Text = "Haste_Spell_Rating" Then
            stat_type8.Text = "30"
        ElseIf t8.Text = "Hit_Rating" Then
            stat_type8.Text = "31"
        ElseIf t8.Text = "Crit_Rating" Then
            stat_type8.Text = "32"
        ElseIf t8.Text = "Hit_Taken_Rating" Then
            stat_type8.Text = "33"
        ElseIf t8.Text = "Crit_Taken_Rating" Then
            stat_type8.Text = "34"
        ElseIf t8.Text = "Resilience_Rating" Then
            stat_type8.Text = "35"
        ElseIf t8.Text = "Haste_Rating" Then
            ' Haste_Rating at 36 is the combined haste name. The split melee, ranged and spell
            ' haste names store 28, 29 and 30.
            stat_type8.Text = "36"
        ElseIf t8.Text = "Expertise_Rating" Then
            stat_type8.Text = "37"
        ElseIf t8.Text = "Attack_Power" Then
            stat_type8.Text = "38"
        ElseIf t8.Text = "Ranged_Attack_Power" Then
            stat_type8.Text = "39"
        ElseIf t8.Text = "Feral_Attack_Power" Then
            stat_type8.Text = "40"
        ElseIf t8.Text = "Spell_Healing_Done" Then
            stat_type8.Text = "41"
        ElseIf t8.Text = "Spell_Damage_Done" Then
            stat_type8.Text = "42"
        ElseIf t8.Text = "Mana Regeneration" Then
            stat_type8.Text = "43"
        ElseIf t8.Text = "Armor_Penetration_Rating" Then
            stat_type8.Text = "44"
        ElseIf t8.Text = "Spell_Power" Then
            stat_type8.Text = "45"
        ElseIf t8.Text = "Health_Regen" Then
            stat_type8.Text = "46"
        ElseIf t8.Text = "Spell_Penetration" Then
            stat_type8.Text = "47"
        ElseIf t8.Text = "Block_Value" Then
            ' Block_Value at 48 is the largest code any of the three tables produces. Every value
            ' this handler writes lies between 0 and 48, and 2 and 8 to 11 are never among them.
            stat_type8.Text = "48"
        ElseIf t8.Text = "" Then
            stat_type8.Text = "0"
        ElseIf t8.Text = "0" Then
            stat_type8.Text = "0"
        End If
    End Sub

End Class
