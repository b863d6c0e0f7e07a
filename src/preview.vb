' Builds an item preview as an HTML file and shows it in an embedded Gecko browser inside a window
' that can be dragged with the left mouse button. The constructor initializes Xpcom from the
' xulrunner folder, so the engine is ready when Load later navigates. Load copies values from the
' Form1 and Form5 default instances into this form's labels and empties the preview file. It then
' appends the page one line at a time, joining fixed HTML fragments kept in other controls' Text
' with the copied values, and finally navigates the browser to the file. The toolbar buttons drive
' browser history and the address box, and closing the form empties the file again.
Imports System.IO
Imports System.ComponentModel
Imports Skybound.Gecko
Public Class preview
    ''' <summary>
    ''' Reusable screen position that MouseMove fills and assigns to Location. It is a structure, so
    ''' the assignment in MouseMove copies the value into Location rather than sharing it.
    ''' </summary>
    Dim Point As System.Drawing.Point = New System.Drawing.Point()
    ''' <summary>
    ''' Horizontal offset of the cursor from the window's left edge, captured in MouseDown.
    ''' MouseMove subtracts it, so the window keeps the grabbed point under the cursor.
    ''' </summary>
    Dim X As Integer
    ''' <summary>
    ''' Vertical counterpart of X, captured and used the same way.
    ''' </summary>
    Dim Y As Integer
    ''' <summary>
    ''' Target of the generated page, built from the startup folder. Load truncates and rewrites it,
    ''' the browser navigates to it, and Closing empties it. File.WriteAllText does not create
    ''' folders, so the Preview subfolder must already exist or Load throws on its first write.
    ''' </summary>
    Dim path As String = Application.StartupPath + "\Preview\preview.html"
    ''' <summary>
    ''' Folder passed to Xpcom.Initialize in the constructor.
    ''' </summary>
    Dim xulrunner As String = Application.StartupPath + "\xulrunner"
    ''' <summary>
    ''' Handles moves on both the form and the browser, so dragging works wherever the user grabs.
    ''' For example, a mouse-down at screen (500,300) with the window at (400,250) stores X=100 and
    ''' Y=50. A move to (520,310) then gives (520-100, 310-50) = (420,260), a 20,10 shift that keeps
    ''' the grab point fixed under the cursor.
    ''' </summary>
    Private Sub preview_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove, GeckoWebBrowser1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MousePosition is in screen coordinates, the same space as Location, so subtracting
            ' the stored offset gives the new top-left corner directly.
            Point = MousePosition
            Point.X -= X
            Point.Y -= Y
            Me.Location = Point
        End If
    End Sub
    ''' <summary>
    ''' Records the offset on every button press, but only left-button moves act on it. The offset
    ''' is measured against Location at press time, so the drag stays correct wherever the window
    ''' was before.
    ''' </summary>
    Private Sub preview_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown, GeckoWebBrowser1.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' InitializeComponent creates the controls, including GeckoWebBrowser1. Xpcom is initialized
    ''' here, before Load, because Load calls Navigate and Navigate needs the engine running.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Loads the Gecko runtime from the xulrunner folder next to the executable.
        Xpcom.Initialize(xulrunner)
    End Sub
    ''' <summary>
    ''' Runs each time the form loads, so every load rebuilds the page from Form1's current values.
    ''' Form1 and Form5 are referenced by class name, which in Visual Basic means their default
    ''' instances, so their values come from whichever instance the user was editing.
    ''' </summary>
    Private Sub preview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The header fields are copied into labels first, because the HTML lines below read from
        ' these labels and not from Form1.
        resultitemtype.Text = Form1.ComboBox19.Text
        resultiteminventorytype.Text = Form1.ComboBox22.Text
        resultitembound.Text = Form1.InfluenceComboBox7.Text
        resultitemlevel.Text = Form1.TextBox22.Text
        ' Truncates the file before the appending writers run. Without this, each load would add a
        ' second page after the previous one.
        System.IO.File.WriteAllText(path, "")
        ' The string returned here is compared with "000000" below to choose how the quality line
        ' is built.
        resultitemcolor.Text = Form1.resultcolorhex(Form1.ColorDialog1.Color)
        resultitemname.Text = Form1.textbox20.Text
        ' Each stat label becomes "+", the amount, a space and the stat name. For example, "12"
        ' and "Stamina" give "+12 Stamina". An empty amount still yields "+ " followed by the
        ' name.
        resultitemstats1.Text = "+" + Form1.TextBox1.Text + " " + Form1.ComboBox1.Text
        resultitemstats2.Text = "+" + Form1.TextBox2.Text + " " + Form1.ComboBox2.Text
        resultitemstats3.Text = "+" + Form1.TextBox3.Text + " " + Form1.ComboBox3.Text
        resultitemstats4.Text = "+" + Form1.TextBox4.Text + " " + Form1.ComboBox4.Text
        resultitemstats5.Text = "+" + Form1.TextBox5.Text + " " + Form1.ComboBox5.Text
        resultitemstats6.Text = "+" + Form1.TextBox6.Text + " " + Form1.ComboBox6.Text
        resultitemstats7.Text = "+" + Form1.TextBox7.Text + " " + Form1.ComboBox7.Text
        resultitemstats8.Text = "+" + Form1.TextBox8.Text + " " + Form1.ComboBox8.Text
        resultitemstats9.Text = "+" + Form1.TextBox9.Text + " " + Form1.ComboBox9.Text
        resultitemstats10.Text = "+" + Form1.TextBox10.Text + " " + Form1.ComboBox10.Text
        ' Durability is written twice into its HTML line further down.
        resultitemDurability.Text = Form1.InfluenceTextBox1.Text
        resultitemrequiredlevel.Text = Form1.TextBox21.Text
        ' The three price labels are filled here but written in gold, silver, copper order near
        ' the end.
        copper.Text = Form1.InfluenceTextBox5.Text
        silver.Text = Form1.InfluenceTextBox6.Text
        gold.Text = Form1.InfluenceTextBox7.Text
        ' When the color string is "000000", the quality text comes from Form5. Any other color
        ' blanks the quality text and swaps the prefix fragment for the one held in
        ' beforequality1. Either way, the quality line is built from these labels.
        If resultitemcolor.Text = "000000" Then
            resultitemquality.Text = Form5.Quality.Text
        Else
            resultitemquality.Text = ""
            beforequality.Text = beforequality1.Text
        End If
        ' With no item level, both surrounding fragments are blanked, so the level line is written
        ' empty instead of as a label with no number.
        If resultitemlevel.Text = "" Then
            beforeitemlevel.Text = ""
            afteritemlevel.Text = ""
        End If
        ' Every line opens its own StreamWriter in append mode. Disposing it at End Using flushes
        ' and closes the file before the next writer opens it, so the lines land in exactly the
        ' order of these blocks.
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine("<html>")
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Fixed title text, written verbatim into the page.
            writer.WriteLine("<title> Item Preview coded by IxvoVia -- Tip FROM WOWHEAD </title>")
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine("<head>")
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Fragments such as bgcolor, powerjs, line7 and line11 are stored in controls' Text,
            ' so editing those controls in the designer changes the generated HTML.
            writer.WriteLine(bgcolor.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Defines a global whTooltips object with three settings enabled.
            writer.WriteLine("<script>var whTooltips = {colorLinks: true, iconizeLinks: true, renameLinks: true};</script>")
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(powerjs.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(line7.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' The color line wraps the returned color string between two fixed fragments.
            writer.WriteLine(beforecolor.Text + resultitemcolor.Text + aftercolor.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Uses whichever prefix and quality text the color check above left in place.
            writer.WriteLine(beforequality.Text + resultitemquality.Text + afterquality.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' The name has only a trailing fragment and no prefix.
            writer.WriteLine(resultitemname.Text + afteritemname.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(line11.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' This line is blank when the item level is empty, because all three parts are then
            ' empty.
            writer.WriteLine(beforeitemlevel.Text + resultitemlevel.Text + afteritemlevel.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' The bound, inventory-type and item-type lines each wrap one copied value between its
            ' own before and after fragments.
            writer.WriteLine(beforebound.Text + resultitembound.Text + afterbound.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(beforeinventorytype.Text + resultiteminventorytype.Text + afterinventorytype.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(beforeitemtype.Text + resultitemtype.Text + afteritemtype.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' resultitemarmor is not assigned in this handler, so the line carries whatever text
            ' that control already holds.
            writer.WriteLine(beforearmor.Text + resultitemarmor.Text + afterarmor.Text)
        End Using
        ' For each of the ten stat slots, the seven names Mana, Health, Agility, Strength,
        ' Intellect, Spirit and Stamina insert the nocolor fragment. Any other text, including an
        ' empty selection, falls to Else and inserts yescolor. Every slot reuses beforestat1 and
        ' afterstat1 as its wrapper, so only the middle fragment and the stat text differ.
        If Form1.ComboBox1.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox1.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        Else
            ' Reached for any name outside the seven above, so this slot's line gets the yescolor
            ' fragment instead.
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats1.Text + afterstat1.Text)
            End Using
        End If
        ' Slot 2 applies the same seven-name test to ComboBox2 and writes resultitemstats2.
        If Form1.ComboBox2.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox2.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats2.Text + afterstat1.Text)
            End Using
        End If
        ' Slot 3 follows the same pattern with ComboBox3 and resultitemstats3. An empty slot still
        ' writes a line containing "+ ".
        If Form1.ComboBox3.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox3.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats3.Text + afterstat1.Text)
            End Using
        End If
        If Form1.ComboBox4.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox4.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats4.Text + afterstat1.Text)
            End Using
        End If
        ' Slot 5 follows the same pattern. Each slot always writes exactly one line, so the page
        ' always has ten stat lines.
        If Form1.ComboBox5.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox5.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats5.Text + afterstat1.Text)
            End Using
        End If
        If Form1.ComboBox6.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox6.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats6.Text + afterstat1.Text)
            End Using
        End If
        ' Slot 7 follows the same pattern with ComboBox7 and resultitemstats7.
        If Form1.ComboBox7.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox7.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats7.Text + afterstat1.Text)
            End Using
        End If
        If Form1.ComboBox8.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox8.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats8.Text + afterstat1.Text)
            End Using
        End If
        If Form1.ComboBox9.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox9.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats9.Text + afterstat1.Text)
            End Using
        End If
        ' Slot 10 is the last stat line. Adding a slot means another copy of this block and
        ' another label filled in the copying section above.
        If Form1.ComboBox10.Text = "Mana" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Health" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Agility" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Strength" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Intellect" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Spirit" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        ElseIf Form1.ComboBox10.Text = "Stamina" Then
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + nocolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        Else
            Using writer As StreamWriter = New StreamWriter(path, True)
                writer.WriteLine(beforestat1.Text + yescolor.Text + resultitemstats10.Text + afterstat1.Text)
            End Using
        End If
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' The same durability value fills both positions. For example, "50" yields prefix,
            ' "50", the middle fragment, "50", suffix, so the current and maximum values always
            ' match.
            writer.WriteLine(Beforedurability.Text + resultitemDurability.Text + Durabilityunder.Text + resultitemDurability.Text + afterdurability.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Required level is copied straight from Form1 with no blank check, unlike the item
            ' level, so an empty field still writes its fragments.
            writer.WriteLine(beforereqlevel.Text + resultitemrequiredlevel.Text + afterreqlevel.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' Price lines are written gold first, then silver, then copper, each wrapping its
            ' number between fixed fragments.
            writer.WriteLine(beforegold.Text + gold.Text + aftergold.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(beforesilver.Text + silver.Text + aftersilver.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            writer.WriteLine(beforecopper.Text + copper.Text + aftercopper.Text)
        End Using
        Using writer As StreamWriter = New StreamWriter(path, True)
            ' The last fragment ends the page. Nothing is appended after it.
            writer.WriteLine(endofhtml.Text)
        End Using
        ' Navigates only after every writer has been disposed, so the browser reads the finished
        ' file.
        GeckoWebBrowser1.Navigate(path)
    End Sub
    Private Sub preview_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        ' Runs each time the cursor enters the form and sets the browser's background to a fixed
        ' dark gray.
        GeckoWebBrowser1.BackColor = System.Drawing.ColorTranslator.FromHtml("#2B2B2B")
    End Sub
    Private Sub PictureBox48_Click(sender As Object, e As EventArgs)
        ' Minimizes the window. This handler has no Handles clause, so it runs only if it is
        ' attached elsewhere.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Forward and back move through the browser's own history, which starts with the generated
        ' file.
        GeckoWebBrowser1.GoForward()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Reloads the current page from disk as it is now. After the form has closed, that file is
        ' empty.
        GeckoWebBrowser1.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Navigates to whatever is typed in the address box, as typed. DocumentCompleted then
        ' overwrites the box with the address actually loaded.
        GeckoWebBrowser1.Navigate(TextBox1.Text)
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Halts any load in progress. The page text already received stays shown.
        GeckoWebBrowser1.[Stop]()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        GeckoWebBrowser1.GoBack()
    End Sub
    Private Sub GeckoWebBrowser1_DocumentCompleted(sender As Object, e As EventArgs) Handles GeckoWebBrowser1.DocumentCompleted
        ' Keeps the address box in sync after every completed load. After Load's navigation, the
        ' box shows the file address of the preview page.
        TextBox1.Text = GeckoWebBrowser1.Url.ToString()
    End Sub
    Private Sub preview_Closing(sender As Object, e As CancelEventArgs) Handles MyClass.Closing
        ' Empties the preview file when the form closes, so its content does not remain on disk.
        ' The file itself stays in place, and the next Load truncates it again before rewriting.
        System.IO.File.WriteAllText(path, "")
    End Sub
End Class
