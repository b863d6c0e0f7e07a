' Keeps the form's derived fields in step with edits through TextChanged handlers. These handlers
' write to other controls, so they set one another off. The coin boxes pad single digits and
' rebuild SellPrice. Label109 toggles stats10 and resets StatsCount, whose own handler then sums
' the ten stats boxes. PictureBox16 maps DisplayID to a slot name in Label64, whose handler
' colours it.
Imports System.Media
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient


Partial Public Class Form5
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' SellPrice is plain string concatenation of gold, silver and copper, not a numeric sum.
	''' Assigning SellGold.Text inside this handler raises TextChanged again, so the padded value
	''' re-enters and recomputes SellPrice. Example: with silver "10" and copper "20", typing "5"
	''' gives "51020" first, then the "05" assignment re-enters and yields "051020".
	''' </summary>
	Private Sub SellGold_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SellGold.TextChanged
		' An emptied box becomes "00", which re-enters this handler before the price below is
		' built.
		If SellGold.Text = "" Then
			SellGold.Text = "00"
		End If
		SellPrice.Text = SellGold.Text + SellSilver.Text + SellCopper.Text
		' Only the single characters "0" to "9" are padded. Longer or non-digit text stays as
		' typed and goes into SellPrice unchanged.
		If SellGold.Text = "0" Then
			SellGold.Text = "00"
		ElseIf SellGold.Text = "1" Then
			SellGold.Text = "01"
		ElseIf SellGold.Text = "2" Then
			SellGold.Text = "02"
		ElseIf SellGold.Text = "3" Then
			SellGold.Text = "03"
		ElseIf SellGold.Text = "4" Then
			SellGold.Text = "04"
		ElseIf SellGold.Text = "5" Then
			SellGold.Text = "05"
		ElseIf SellGold.Text = "6" Then
			SellGold.Text = "06"
		ElseIf SellGold.Text = "7" Then
			SellGold.Text = "07"
		ElseIf SellGold.Text = "8" Then
			SellGold.Text = "08"
		ElseIf SellGold.Text = "9" Then
			SellGold.Text = "09"
		End If
	End Sub

	''' <summary>
	''' Same rule as the gold handler, for the middle part of SellPrice.
	''' </summary>
	Private Sub SellSilver_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SellSilver.TextChanged
		If SellSilver.Text = "" Then
			SellSilver.Text = "00"
		End If
		SellPrice.Text = SellGold.Text + SellSilver.Text + SellCopper.Text
		If SellSilver.Text = "0" Then
			SellSilver.Text = "00"
		ElseIf SellSilver.Text = "1" Then
			SellSilver.Text = "01"
		ElseIf SellSilver.Text = "2" Then
			SellSilver.Text = "02"
		ElseIf SellSilver.Text = "3" Then
			SellSilver.Text = "03"
		ElseIf SellSilver.Text = "4" Then
			SellSilver.Text = "04"
		ElseIf SellSilver.Text = "5" Then
			SellSilver.Text = "05"
		ElseIf SellSilver.Text = "6" Then
			SellSilver.Text = "06"
		ElseIf SellSilver.Text = "7" Then
			SellSilver.Text = "07"
		ElseIf SellSilver.Text = "8" Then
			SellSilver.Text = "08"
		ElseIf SellSilver.Text = "9" Then
			SellSilver.Text = "09"
		End If
	End Sub

	''' <summary>
	''' Same rule again, for the last part of SellPrice.
	''' </summary>
	Private Sub SellCopper_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SellCopper.TextChanged
		If SellCopper.Text = "" Then
			SellCopper.Text = "00"
		End If
		SellPrice.Text = SellGold.Text + SellSilver.Text + SellCopper.Text
		If SellCopper.Text = "0" Then
			SellCopper.Text = "00"
		ElseIf SellCopper.Text = "1" Then
			SellCopper.Text = "01"
		ElseIf SellCopper.Text = "2" Then
			SellCopper.Text = "02"
		ElseIf SellCopper.Text = "3" Then
			SellCopper.Text = "03"
		ElseIf SellCopper.Text = "4" Then
			SellCopper.Text = "04"
		ElseIf SellCopper.Text = "5" Then
			SellCopper.Text = "05"
		ElseIf SellCopper.Text = "6" Then
			SellCopper.Text = "06"
		ElseIf SellCopper.Text = "7" Then
			SellCopper.Text = "07"
		ElseIf SellCopper.Text = "8" Then
			SellCopper.Text = "08"
		ElseIf SellCopper.Text = "9" Then
			SellCopper.Text = "09"
		End If
	End Sub

	''' <summary>
	''' Replaces whatever was written into StatsCount, such as "Loading..." from the Label109
	''' handler, with the total of stats1 to stats10. CDbl throws InvalidCastException if any of
	''' those boxes holds non-numeric text.
	''' </summary>
	Private Sub StatsCount_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StatsCount.TextChanged
		StatsCount.Text = (CDbl(stats1.Text) + CDbl(stats2.Text) + CDbl(stats3.Text) + CDbl(stats4.Text) + CDbl(stats5.Text) + CDbl(stats6.Text) + CDbl(stats7.Text) + CDbl(stats8.Text) + CDbl(stats9.Text) + CDbl(stats10.Text)).ToString
	End Sub

	Private Sub DisplayID_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DisplayID.TextChanged
	End Sub

	''' <summary>
	''' Red marks an ID that PictureBox16 matched to no slot. Any other text shows lime.
	''' </summary>
	Private Sub Label64_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label64.TextChanged
		If Label64.Text = "Unknown" Then
			Label64.ForeColor = Color.Red
		Else
			Label64.ForeColor = Color.Lime
		End If

	End Sub

	''' <summary>
	''' Tries to select DisplayID's text in every slot list, then names the slot by comparing
	''' DisplayID with each list's Text.
	''' </summary>
	Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
		head.FindString(DisplayID.Text)
		head.SelectedItem = DisplayID.Text
		Shoulder.FindString(DisplayID.Text)
		Shoulder.SelectedItem = DisplayID.Text
		Chest.FindString(DisplayID.Text)
		Chest.SelectedItem = DisplayID.Text
		Hands.FindString(DisplayID.Text)
		Hands.SelectedItem = DisplayID.Text
		Legs.FindString(DisplayID.Text)
		Legs.SelectedItem = DisplayID.Text
		Wrists.FindString(DisplayID.Text)
		Wrists.SelectedItem = DisplayID.Text
		Waist.FindString(DisplayID.Text)
		Waist.SelectedItem = DisplayID.Text
		Feet.FindString(DisplayID.Text)
		Feet.SelectedItem = DisplayID.Text
		Back.FindString(DisplayID.Text)
		Back.SelectedItem = DisplayID.Text
		Shirt.FindString(DisplayID.Text)
		Shirt.SelectedItem = DisplayID.Text
		Tabard.FindString(DisplayID.Text)
		Tabard.SelectedItem = DisplayID.Text
		Robe.FindString(DisplayID.Text)
		Robe.SelectedItem = DisplayID.Text
		Neck.FindString(DisplayID.Text)
		Neck.SelectedItem = DisplayID.Text
		Finger.FindString(DisplayID.Text)
		Finger.SelectedItem = DisplayID.Text
		Trinket.FindString(DisplayID.Text)
		Trinket.SelectedItem = DisplayID.Text
		Weapon.FindString(DisplayID.Text)
		Weapon.SelectedItem = DisplayID.Text
		MainHand.FindString(DisplayID.Text)
		MainHand.SelectedItem = DisplayID.Text
		TwoHand.FindString(DisplayID.Text)
		TwoHand.SelectedItem = DisplayID.Text
		OffHand.FindString(DisplayID.Text)
		OffHand.SelectedItem = DisplayID.Text
		Shield.FindString(DisplayID.Text)
		Shield.SelectedItem = DisplayID.Text
		RangedWands.FindString(DisplayID.Text)
		RangedWands.SelectedItem = DisplayID.Text
		RangedBows.FindString(DisplayID.Text)
		RangedBows.SelectedItem = DisplayID.Text
		Thrown.FindString(DisplayID.Text)
		Thrown.SelectedItem = DisplayID.Text
		Relic.FindString(DisplayID.Text)
		Relic.SelectedItem = DisplayID.Text
		' The checks run in this fixed order and the first list whose Text equals DisplayID wins,
		' so an ID present in both head and Chest reports "Head". No match gives "Unknown".
		If DisplayID.Text = head.Text Then
			Label64.Text = "Head"
		ElseIf DisplayID.Text = Shoulder.Text Then
			Label64.Text = "Shoulder"
		ElseIf DisplayID.Text = Chest.Text Then
			Label64.Text = "Chest"
		ElseIf DisplayID.Text = Hands.Text Then
			Label64.Text = "Hands"
		ElseIf DisplayID.Text = Legs.Text Then
			Label64.Text = "Legs"
		ElseIf DisplayID.Text = Wrists.Text Then
			Label64.Text = "Wrists"
		ElseIf DisplayID.Text = Waist.Text Then
			Label64.Text = "Waist"
		ElseIf DisplayID.Text = Feet.Text Then
			Label64.Text = "Feet"
		ElseIf DisplayID.Text = Back.Text Then
			Label64.Text = "Back"
		ElseIf DisplayID.Text = Shirt.Text Then
			Label64.Text = "Shirt"
		ElseIf DisplayID.Text = Tabard.Text Then
			Label64.Text = "Tabard"
        ElseIf DisplayID.Text = Robe.Text Then
            Label64.Text = "Robe"
        ElseIf DisplayID.Text = Neck.Text Then
            Label64.Text = "Neck"
        ElseIf DisplayID.Text = Finger.Text Then
            Label64.Text = "Finger"
        ElseIf DisplayID.Text = Trinket.Text Then
            Label64.Text = "Trinket"
        ElseIf DisplayID.Text = Weapon.Text Then
            Label64.Text = "Weapon"
        ElseIf DisplayID.Text = MainHand.Text Then
            Label64.Text = "Main Hand"
        ElseIf DisplayID.Text = TwoHand.Text Then
            Label64.Text = "Two Hand"
        ElseIf DisplayID.Text = OffHand.Text Then
            Label64.Text = "Off Hand"
        ElseIf DisplayID.Text = Shield.Text Then
            Label64.Text = "Shield"
        ElseIf DisplayID.Text = RangedWands.Text Then
            Label64.Text = "Wand / Gun"
        ElseIf DisplayID.Text = RangedBows.Text Then
            Label64.Text = "Bow"
        ElseIf DisplayID.Text = Thrown.Text Then
            Label64.Text = "Thrown"
        ElseIf DisplayID.Text = Relic.Text Then
            Label64.Text = "Relic"
        Else
            Label64.Text = "Unknown"
        End If
	End Sub

	''' <summary>
	''' Each pass lowers Pick8 by one pixel until it is 10 or less, hiding it and setting the form
	''' to 395 by 55. If Pick8 is already 10 or shorter, the body never runs and nothing is hidden
	''' or resized.
	''' </summary>
	Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
		Do Until Pick8.Height <= 10
			Pick8.Height -= 1
			Pick8.Hide()
			Me.Width = 395
			Me.Height = 55
		Loop
	End Sub

	''' <summary>
	''' Only the exact text "Enabled Stats" sets stats10 to 1. Writing "Loading..." fires
	''' StatsCount's handler, which replaces it with the new total. Example: if stats1 to stats9 sum
	''' to 3, the enabled case shows "4".
	''' </summary>
	Private Sub Label109_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label109.TextChanged
		If Label109.Text = "Enabled Stats" Then
			stats10.Text = "1"
			StatsCount.Text = "Loading..."
		Else
			stats10.Text = "0"
			StatsCount.Text = "Loading..."
		End If
	End Sub


End Class
