''' <summary>Fills Form1 as a user does and reaches the program's forms.</summary>
Module Item
    ''' <summary>
    ''' A plate chest: Stamina 25, Haste_Rating 12, Strength 10 and an empty fourth stat, item level
    ''' 200, required level 80, durability 55, sold for 1 gold 5 silver 30 copper, in the colour given.
    ''' </summary>
    Public Sub Fill(name As String, colour As Color)
        Dim main As Form1 = Forms.Form1
        main.Show()
        main.textbox20.Text = name
        main.entrybox.Text = ""
        main.ComboBox1.Text = "Stamina"
        main.TextBox1.Text = "25"
        main.ComboBox2.Text = "Haste_Rating"
        main.TextBox2.Text = "12"
        main.ComboBox3.Text = "Strength"
        main.TextBox3.Text = "10"
        main.ComboBox4.SelectedIndex = 0
        main.TextBox4.Text = ""
        main.TextBox22.Text = "200"
        main.TextBox21.Text = "80"
        main.InfluenceTextBox1.Text = "55"
        main.InfluenceTextBox7.Text = "1"
        main.InfluenceTextBox6.Text = "5"
        main.InfluenceTextBox5.Text = "30"
        main.ComboBox22.Text = "Chest"
        main.ComboBox19.Text = "Plate"
        main.InfluenceComboBox7.Text = "Binds when picked up"
        main.ColorDialog1.Color = colour
        main.displayidbox.Text = Forms.Form5.Chest.Items(0)
        main.qualitybox.SelectedIndex = 4
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
