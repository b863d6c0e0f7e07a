Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports System.IO
''' <summary>
''' Shows the SQL for one item_template row built from Form5's text boxes, and lets the user copy
''' it, save it as .sql files under GeneratedSQL, or run it against a MySQL database whose
''' connection settings come from Form1's text boxes. InsertQuery, ReplaceQuery and QueryValues are
''' field initializers, so they read Form5 once, when this form instance is constructed; later edits
''' in Form5 reach them only through a new instance. Button1 and Button2 pass a query to
''' ParameterCommand, which keeps the column list and binds QueryValues, while the file buttons
''' write the concatenated text. After a successful database write whose entry is the next-entry
''' subquery, a second connection reads the highest entry and shows it on Item_Information. Closing
''' the form re-enables Form1.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' While the left button is held, places the window so the cursor keeps the offset stored by
    ''' MouseDown. For example, pressing at screen (500,300) with the form at (400,250) stores X=100
    ''' and Y=50; a later cursor at (600,320) moves the form to (500,270).
    ''' </summary>
    Private Sub Form3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Point = Control.MousePosition
            Point.X = Point.X - X
            Point.Y = Point.Y - Y
            Location = Point
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner in screen coordinates. MouseMove
    ''' relies on this having run for the current press, otherwise it uses the offset left over from
    ''' an earlier press.
    ''' </summary>
    Private Sub Form3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X = Control.MousePosition.X - Location.X
        Y = Control.MousePosition.Y - Location.Y
    End Sub
    ''' <summary>
    ''' Point is scratch space for MouseMove, and X and Y are the drag offset that MouseDown and
    ''' MouseMove share.
    ''' </summary>
    Dim Point As Point = New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Runs on every close, whether it comes from PictureBox9 or from any other way of closing the
    ''' form.
    ''' </summary>
    Private Sub Form3_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.Enabled = True
    End Sub

    ''' <summary>
    ''' Holds only the short-lived connection for the post-insert entry lookup; each use creates a
    ''' new one and disposes it.
    ''' </summary>
    Dim conn As MySqlConnection

    ''' <summary>
    ''' Column order here must match ReplaceQuery and QueryValues position by position, because
    ''' ParameterCommand binds by index. The name, description, allowableclass and allowablerace
    ''' values are wrapped in Form1.quotemark text, and the name is ItemColorHex text followed by
    ''' itemname. Every other value is pasted in exactly as typed. The vbCrLf after VALUES is the
    ''' marker where ParameterCommand cuts the text. Load displays this string and Button4 saves it.
    ''' </summary>
    Dim InsertQuery = "INSERT INTO item_template (entry, displayid, Name, description, allowableclass, allowablerace, delay, requiredlevel, itemlevel, maxcount, dmg_type1, dmg_type2, armor, itemset, quality, flags, dmg_min1, dmg_min2, dmg_max1, dmg_max2, class, subclass, socketbonus, socketcolor_1, socketcolor_2, socketcolor_3, fire_res, holy_res, nature_res, shadow_res, frost_res, arcane_res, statscount, inventorytype, stat_type1, stat_type2, stat_type3, stat_type4, stat_type5, stat_type6, stat_type7, stat_type8, stat_type9, stat_type10, stat_value1, stat_value2, stat_value3, stat_value4, stat_value5, stat_value6, stat_value7, stat_value8, stat_value9, stat_value10, buyprice, sellprice, buycount, maxdurability, duration, block, bonding, spellid_1, spelltrigger_1, spellcharges_1, spellcooldown_1, spellid_2, spelltrigger_2, spellcharges_2, spellcooldown_2, spellid_3, spelltrigger_3, spellcharges_3, spellcooldown_3, spellid_4, spelltrigger_4, spellcharges_4, spellcooldown_4, spellid_5, spelltrigger_5, spellcharges_5, spellcooldown_5, FlagsExtra, ContainerSlots) VALUES " & vbCrLf & "(" & Form5.entry.Text & ", " & Form5.DisplayID.Text & ", " & Form1.quotemark.Text & Form5.ItemColorHex.Text & Form5.itemname.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.itemDescription.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.AllowableClass.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.AllowableRace.Text & Form1.quotemark.Text & ", " & Form5.delay.Text & ", " & Form5.RequiredLevel.Text & ", " & Form5.ItemLevel.Text & ", " & Form5.maxcount.Text & ", " & Form5.dmg_type1.Text & ", " & Form5.dmg_type2.Text & ", " & Form5.Armor.Text & ", " & Form5.itemset.Text & ", " & Form5.Quality.Text & ", " & Form5.Flags.Text & ", " & Form5.dmg_min1.Text & ", " & Form5.dmg_min2.Text & ", " & Form5.dmg_max1.Text & ", " & Form5.dmg_max2.Text & ", " & Form5.class_id.Text & ", " & Form5.subclass_id.Text & ", " & Form5.socketBonus.Text & ", " & Form5.socketColor_1.Text & ", " & Form5.socketColor_2.Text & ", " & Form5.socketColor_3.Text & ", " & Form5.fire_res.Text & ", " & Form5.holy_res.Text & ", " & Form5.nature_res.Text & ", " & Form5.shadow_res.Text & ", " & Form5.frost_res.Text & ", " & Form5.arcane_res.Text & ", " & Form5.StatsCount.Text & ", " & Form5.InventoryType.Text & ", " & Form5.stat_type1.Text & ", " & Form5.stat_type2.Text & ", " & Form5.stat_type3.Text & ", " & Form5.stat_type4.Text & ", " & Form5.stat_type5.Text & ", " & Form5.stat_type6.Text & ", " & Form5.stat_type7.Text & ", " & Form5.stat_type8.Text & ", " & Form5.stat_type9.Text & ", " & Form5.stat_type10.Text & ", " & Form5.stat_value1.Text & ", " & Form5.stat_value2.Text & ", " & Form5.stat_value3.Text & ", " & Form5.stat_value4.Text & ", " & Form5.stat_value5.Text & ", " & Form5.stat_value6.Text & ", " & Form5.stat_value7.Text & ", " & Form5.stat_value8.Text & ", " & Form5.stat_value9.Text & ", " & Form5.stat_value10.Text & ", " & Form5.buyPrice.Text & ", " & Form5.SellPrice.Text & ", " & Form5.BuyCount.Text & ", " & Form5.MaxDurability.Text & ", " & Form5.duration.Text & ", " & Form5.block.Text & ", " & Form5.bonding.Text & ", " & Form5.spellid_1.Text & ", " & Form5.spelltrigger_1.Text & ", " & Form5.spellcharges_1.Text & ", " & Form5.spellcooldown_1.Text & ", " & Form5.spellid_2.Text & ", " & Form5.spelltrigger_2.Text & ", " & Form5.spellcharges_2.Text & ", " & Form5.spellcooldown_2.Text & ", " & Form5.spellid_3.Text & ", " & Form5.spelltrigger_3.Text & ", " & Form5.spellcharges_3.Text & ", " & Form5.spellcooldown_3.Text & ", " & Form5.spellid_4.Text & ", " & Form5.spelltrigger_4.Text & ", " & Form5.spellcharges_4.Text & ", " & Form5.spellcooldown_4.Text & ", " & Form5.spellid_5.Text & ", " & Form5.spelltrigger_5.Text & ", " & Form5.spellcharges_5.Text & ", " & Form5.spellcooldown_5.Text & ", " & Form5.FlagsExtra.Text & ", " & Form5.ContainerSlots.Text & ");"
    ''' <summary>
    ''' Same columns and values as InsertQuery, only with REPLACE, which in MySQL deletes a row that
    ''' has the same key before inserting. Button2 runs it and Button3 saves it.
    ''' </summary>
    Dim ReplaceQuery = "REPLACE INTO item_template (entry, displayid, Name, description, allowableclass, allowablerace, delay, requiredlevel, itemlevel, maxcount, dmg_type1, dmg_type2, armor, itemset, quality, flags, dmg_min1, dmg_min2, dmg_max1, dmg_max2, class, subclass, socketbonus, socketcolor_1, socketcolor_2, socketcolor_3, fire_res, holy_res, nature_res, shadow_res, frost_res, arcane_res, statscount, inventorytype, stat_type1, stat_type2, stat_type3, stat_type4, stat_type5, stat_type6, stat_type7, stat_type8, stat_type9, stat_type10, stat_value1, stat_value2, stat_value3, stat_value4, stat_value5, stat_value6, stat_value7, stat_value8, stat_value9, stat_value10, buyprice, sellprice, buycount, maxdurability, duration, block, bonding, spellid_1, spelltrigger_1, spellcharges_1, spellcooldown_1, spellid_2, spelltrigger_2, spellcharges_2, spellcooldown_2, spellid_3, spelltrigger_3, spellcharges_3, spellcooldown_3, spellid_4, spelltrigger_4, spellcharges_4, spellcooldown_4, spellid_5, spelltrigger_5, spellcharges_5, spellcooldown_5, FlagsExtra, ContainerSlots) VALUES " & vbCrLf & "(" & Form5.entry.Text & ", " & Form5.DisplayID.Text & ", " & Form1.quotemark.Text & Form5.ItemColorHex.Text & Form5.itemname.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.itemDescription.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.AllowableClass.Text & Form1.quotemark.Text & ", " & Form1.quotemark.Text & Form5.AllowableRace.Text & Form1.quotemark.Text & ", " & Form5.delay.Text & ", " & Form5.RequiredLevel.Text & ", " & Form5.ItemLevel.Text & ", " & Form5.maxcount.Text & ", " & Form5.dmg_type1.Text & ", " & Form5.dmg_type2.Text & ", " & Form5.Armor.Text & ", " & Form5.itemset.Text & ", " & Form5.Quality.Text & ", " & Form5.Flags.Text & ", " & Form5.dmg_min1.Text & ", " & Form5.dmg_min2.Text & ", " & Form5.dmg_max1.Text & ", " & Form5.dmg_max2.Text & ", " & Form5.class_id.Text & ", " & Form5.subclass_id.Text & ", " & Form5.socketBonus.Text & ", " & Form5.socketColor_1.Text & ", " & Form5.socketColor_2.Text & ", " & Form5.socketColor_3.Text & ", " & Form5.fire_res.Text & ", " & Form5.holy_res.Text & ", " & Form5.nature_res.Text & ", " & Form5.shadow_res.Text & ", " & Form5.frost_res.Text & ", " & Form5.arcane_res.Text & ", " & Form5.StatsCount.Text & ", " & Form5.InventoryType.Text & ", " & Form5.stat_type1.Text & ", " & Form5.stat_type2.Text & ", " & Form5.stat_type3.Text & ", " & Form5.stat_type4.Text & ", " & Form5.stat_type5.Text & ", " & Form5.stat_type6.Text & ", " & Form5.stat_type7.Text & ", " & Form5.stat_type8.Text & ", " & Form5.stat_type9.Text & ", " & Form5.stat_type10.Text & ", " & Form5.stat_value1.Text & ", " & Form5.stat_value2.Text & ", " & Form5.stat_value3.Text & ", " & Form5.stat_value4.Text & ", " & Form5.stat_value5.Text & ", " & Form5.stat_value6.Text & ", " & Form5.stat_value7.Text & ", " & Form5.stat_value8.Text & ", " & Form5.stat_value9.Text & ", " & Form5.stat_value10.Text & ", " & Form5.buyPrice.Text & ", " & Form5.SellPrice.Text & ", " & Form5.BuyCount.Text & ", " & Form5.MaxDurability.Text & ", " & Form5.duration.Text & ", " & Form5.block.Text & ", " & Form5.bonding.Text & ", " & Form5.spellid_1.Text & ", " & Form5.spelltrigger_1.Text & ", " & Form5.spellcharges_1.Text & ", " & Form5.spellcooldown_1.Text & ", " & Form5.spellid_2.Text & ", " & Form5.spelltrigger_2.Text & ", " & Form5.spellcharges_2.Text & ", " & Form5.spellcooldown_2.Text & ", " & Form5.spellid_3.Text & ", " & Form5.spelltrigger_3.Text & ", " & Form5.spellcharges_3.Text & ", " & Form5.spellcooldown_3.Text & ", " & Form5.spellid_4.Text & ", " & Form5.spelltrigger_4.Text & ", " & Form5.spellcharges_4.Text & ", " & Form5.spellcooldown_4.Text & ", " & Form5.spellid_5.Text & ", " & Form5.spelltrigger_5.Text & ", " & Form5.spellcharges_5.Text & ", " & Form5.spellcooldown_5.Text & ", " & Form5.FlagsExtra.Text & ", " & Form5.ContainerSlots.Text & ");"

    ''' <summary>
    ''' The values of InsertQuery and ReplaceQuery in their column order. Button1 and Button2 send
    ''' them as parameters, so no typed text becomes part of the statement that they run.
    ''' </summary>
    Dim QueryValues() As String = {Form5.entry.Text, Form5.DisplayID.Text, Form5.ItemColorHex.Text & Form5.itemname.Text, Form5.itemDescription.Text, Form5.AllowableClass.Text, Form5.AllowableRace.Text, Form5.delay.Text, Form5.RequiredLevel.Text, Form5.ItemLevel.Text, Form5.maxcount.Text, Form5.dmg_type1.Text, Form5.dmg_type2.Text, Form5.Armor.Text, Form5.itemset.Text, Form5.Quality.Text, Form5.Flags.Text, Form5.dmg_min1.Text, Form5.dmg_min2.Text, Form5.dmg_max1.Text, Form5.dmg_max2.Text, Form5.class_id.Text, Form5.subclass_id.Text, Form5.socketBonus.Text, Form5.socketColor_1.Text, Form5.socketColor_2.Text, Form5.socketColor_3.Text, Form5.fire_res.Text, Form5.holy_res.Text, Form5.nature_res.Text, Form5.shadow_res.Text, Form5.frost_res.Text, Form5.arcane_res.Text, Form5.StatsCount.Text, Form5.InventoryType.Text, Form5.stat_type1.Text, Form5.stat_type2.Text, Form5.stat_type3.Text, Form5.stat_type4.Text, Form5.stat_type5.Text, Form5.stat_type6.Text, Form5.stat_type7.Text, Form5.stat_type8.Text, Form5.stat_type9.Text, Form5.stat_type10.Text, Form5.stat_value1.Text, Form5.stat_value2.Text, Form5.stat_value3.Text, Form5.stat_value4.Text, Form5.stat_value5.Text, Form5.stat_value6.Text, Form5.stat_value7.Text, Form5.stat_value8.Text, Form5.stat_value9.Text, Form5.stat_value10.Text, Form5.buyPrice.Text, Form5.SellPrice.Text, Form5.BuyCount.Text, Form5.MaxDurability.Text, Form5.duration.Text, Form5.block.Text, Form5.bonding.Text, Form5.spellid_1.Text, Form5.spelltrigger_1.Text, Form5.spellcharges_1.Text, Form5.spellcooldown_1.Text, Form5.spellid_2.Text, Form5.spelltrigger_2.Text, Form5.spellcharges_2.Text, Form5.spellcooldown_2.Text, Form5.spellid_3.Text, Form5.spelltrigger_3.Text, Form5.spellcharges_3.Text, Form5.spellcooldown_3.Text, Form5.spellid_4.Text, Form5.spelltrigger_4.Text, Form5.spellcharges_4.Text, Form5.spellcooldown_4.Text, Form5.spellid_5.Text, Form5.spelltrigger_5.Text, Form5.spellcharges_5.Text, Form5.spellcooldown_5.Text, Form5.FlagsExtra.Text, Form5.ContainerSlots.Text}

    ''' <summary>
    ''' query up to its VALUES, followed by QueryValues as the parameters @v0 to @v82. The next-entry
    ''' subquery of Form5.entry1 is SQL, not a value, and stays in the statement.
    ''' </summary>
    Private Function ParameterCommand(query As String, connection As MySqlConnection) As MySqlCommand
        ' Produces one placeholder per value by position. Index i becomes "@v" & i, so the 83
        ' values give @v0 through @v82.
        Dim names() As String = QueryValues.Select(Function(value, i) "@v" & i).ToArray()
        ' When the entry text equals Form5.entry1's text, that text takes the place of @v0 so the
        ' server evaluates it as SQL. @v0 is still bound in the loop below, but the statement no
        ' longer names it.
        If QueryValues(0) = Form5.entry1.Text Then names(0) = QueryValues(0)
        ' Everything before the first CRLF is fixed text ending in "VALUES ", because the column
        ' list contains no line break. None of the concatenated values after the CRLF survive. The
        ' result has the form "INSERT INTO item_template (...) VALUES (@v0, @v1, ..., @v82);".
        Dim command As New MySqlCommand(query.Remove(query.IndexOf(vbCrLf)) & "(" & String.Join(", ", names) & ");", connection)
        ' Each value is bound as a string, so conversion to the column's type is left to the
        ' server. An empty box is sent as an empty string.
        For i As Integer = 0 To QueryValues.Length - 1
            command.Parameters.AddWithValue("@v" & i, QueryValues(i))
        Next
        Return command
    End Function

    ''' <summary>
    ''' Folder beside the executable that holds saved .sql files; the save buttons append a trailing
    ''' backslash to it.
    ''' </summary>
    Dim path As String = Application.StartupPath & "\GeneratedSQL"
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Previews the file name that sqlfile writes, but uses the raw item name, before invalid
        ' file-name characters are removed.
        Label3.Text = Form5.itemname.Text & "-" & Form5.InventoryTypeName.Text & " .sql"
        Label5.Text = path
        ' sqlfile and sqlcode use whatever sqloutput holds when they run, so edits made in the box
        ' are saved and copied. The database buttons and Button3/Button4 ignore this box.
        sqloutput.Text = InsertQuery
    End Sub

    Private Sub sqlfile_Click(sender As Object, e As EventArgs) Handles sqlfile.Click
        ' Errors never escape this handler; success is judged by checking Err after the write.
        On Error Resume Next
        Dim cleanName As String = Form5.itemname.Text
        Dim outputfolder As String
        ' Strips every character Windows forbids in file names, so "Sword: of/Doom" becomes "Sword
        ' ofDoom".
        For Each ch As Char In System.IO.Path.GetInvalidFileNameChars
            cleanName = cleanName.Replace(ch, "")
        Next
        outputfolder = path & "\"
        ' An existing folder is opened in Explorer before the file is written. A missing folder is
        ' created without being opened, so the first save shows no window.
        If My.Computer.FileSystem.DirectoryExists(outputfolder) Then
            Process.Start(outputfolder)
        Else
            If Not System.IO.Directory.Exists(outputfolder) Then
                System.IO.Directory.CreateDirectory(outputfolder)
            End If
        End If
        ' Discards any error from the folder step, so only the file write decides which message
        ' appears.
        Err.Clear()
        ' Only the item name is cleaned; InventoryTypeName goes into the path as typed. The writer
        ' replaces an existing file with the same name.
        Dim strfile As New System.IO.StreamWriter(outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " .sql")
        strfile.Write(sqloutput.Text)
        strfile.Close()
        ' If the constructor failed, strfile stays Nothing and Write and Close raise as well. Err
        ' stays nonzero, so this branch reports the failure.
        If Err.Number <> 0 Then
            MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File could not be created in your : " & vbNewLine & outputfolder, MsgBoxStyle.Critical)
            Exit Sub
        End If
        MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File Successfully created in your : " & vbNewLine & outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " .sql")
    End Sub

    Private Sub sqlcode_Click(sender As Object, e As EventArgs) Handles sqlcode.Click
        ' Clipboard.SetText throws on an empty string, and nothing here catches it, so clearing
        ' sqloutput makes this click fail.
        My.Computer.Clipboard.SetText(sqloutput.Text)
        MsgBox("SQL Output successfully copied")
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        ' Closing raises Form3_Closing, which re-enables Form1.
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox9_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox9.MouseEnter
        ' Hover images for the two caption pictures: MouseEnter swaps in the highlighted image,
        ' and the matching MouseLeave handler restores the plain one.
        PictureBox9.BackgroundImage = My.Resources.close_howered
    End Sub

    ''' <summary>
    ''' Runs InsertQuery, through ParameterCommand, against the database configured in Form1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Empty connection boxes get defaults written back into Form1, so the defaults stay
        ' visible and apply to later clicks. The password box receives no default and may stay
        ' empty.
        If Form1.InfluenceTextBox31.Text = "" Then
            Form1.InfluenceTextBox31.Text = "3306"
        End If
        If Form1.InfluenceTextBox30.Text = "" Then
            Form1.InfluenceTextBox30.Text = "localhost"
        End If
        If Form1.InfluenceTextBox34.Text = "" Then
            Form1.InfluenceTextBox34.Text = "world"
        End If
        If Form1.InfluenceTextBox32.Text = "" Then
            Form1.InfluenceTextBox32.Text = "root"
        End If
        Dim builder As New MySqlConnectionStringBuilder

        builder.Server = Form1.InfluenceTextBox30.Text
        builder.UserID = Form1.InfluenceTextBox32.Text
        builder.Password = Form1.InfluenceTextBox33.Text
        builder.Database = Form1.InfluenceTextBox34.Text
        ' Port is converted from text here, outside the Try, so a non-numeric port raises before
        ' any connection is attempted.
        builder.Port = Form1.InfluenceTextBox31.Text

        Using databaseconnection As New MySqlConnection(builder.ConnectionString)
            ' Only MySqlException is caught; any other exception, such as a log-file error, leaves
            ' the handler.
            Try
                databaseconnection.Open()

                ' Binds QueryValues, which were captured when this form was constructed, not the
                ' current Form5 text.
                Dim CMimport As MySqlCommand = ParameterCommand(InsertQuery, databaseconnection)

                ' The returned reader is never read; the statement has already executed when this
                ' call returns.
                CMimport.ExecuteReader()

                databaseconnection.Close()
                MsgBox("Your Item '" & Form5.itemname.Text & "' Successfully Inserted into your database!", MsgBoxStyle.Information, "Successfully INSERTED")
                ' Each success appends three lines to Config\Logs.txt, naming the entry text that
                ' was typed.
                Dim file As String = Application.StartupPath & "\Config\Logs.txt"
                Dim oWrite As System.IO.StreamWriter
                oWrite = My.Computer.FileSystem.OpenTextFileWriter(file, True)
                oWrite.WriteLine("------------------------------------------")
                oWrite.WriteLine("INSERTED item into your Item_template" & " -- ITEM ENTRY = " & Form5.entry.Text)
                oWrite.WriteLine("------------------------------------------")
                oWrite.Close()
                ' Runs only when the entry box holds exactly this subquery text, which means the
                ' server chose the id. The newest row then has the highest entry, so it is read
                ' back. For example, if the largest entry was 5000, the row got 5001 and the
                ' lookup returns 5001. Any spacing difference in the text skips the lookup.
                If Form5.entry.Text = "(SELECT MAX( entry )+1 FROM item_template cust)" Then
                    conn = New MySqlConnection
                    conn.ConnectionString = builder.ConnectionString

                    Try
                        conn.Open()
                        ' Uses a second connection built from the same settings. Errors here are
                        ' shown but not written to the log.
                        Dim maxentryplus1 As String = Convert.ToString(New MySqlCommand("SELECT entry FROM item_template ORDER BY entry DESC LIMIT 1;", conn).ExecuteScalar)
                        Item_Information.entrymaxplus1.Text = maxentryplus1
                        Item_Information.Show()
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                    Finally
                        conn.Dispose()
                    End Try
                End If
                Return
            Catch ex As MySqlException
                ' Failures from opening or executing are shown to the user and appended to the
                ' same log with the server's message.
                MessageBox.Show(ex.Message)
                Dim file As String = Application.StartupPath & "\Config\Logs.txt"
                Dim oWrite As System.IO.StreamWriter
                oWrite = My.Computer.FileSystem.OpenTextFileWriter(file, True)
                oWrite.WriteLine("------------------------------------------")
                oWrite.WriteLine("Failed : " & ex.Message)
                oWrite.WriteLine("------------------------------------------")
                oWrite.Close()
            Finally
                databaseconnection.Dispose()
            End Try
        End Using

    End Sub
    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.BackgroundImage = My.Resources.mionimize_howered
    End Sub

    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave
        PictureBox9.BackgroundImage = My.Resources.close
    End Sub

    ''' <summary>
    ''' Mirrors Button1 with ReplaceQuery, logging "REPLACED". It performs the same next-entry
    ''' lookup when entry is the subquery text.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Form1.InfluenceTextBox31.Text = "" Then
            Form1.InfluenceTextBox31.Text = "3306"
        End If
        If Form1.InfluenceTextBox30.Text = "" Then
            Form1.InfluenceTextBox30.Text = "localhost"
        End If
        If Form1.InfluenceTextBox34.Text = "" Then
            Form1.InfluenceTextBox34.Text = "world"
        End If
        If Form1.InfluenceTextBox32.Text = "" Then
            Form1.InfluenceTextBox32.Text = "root"
        End If
        Dim builder As New MySqlConnectionStringBuilder

        builder.Server = Form1.InfluenceTextBox30.Text
        builder.UserID = Form1.InfluenceTextBox32.Text
        builder.Password = Form1.InfluenceTextBox33.Text
        builder.Database = Form1.InfluenceTextBox34.Text
        builder.Port = Form1.InfluenceTextBox31.Text

        Using databaseconnection As New MySqlConnection(builder.ConnectionString)
            Try
                databaseconnection.Open()

                ' Same parameter binding as Button1, so the row text comes from QueryValues and
                ' not from sqloutput.
                Dim CMimport As MySqlCommand = ParameterCommand(ReplaceQuery, databaseconnection)

                CMimport.ExecuteReader()

                databaseconnection.Close()
                MsgBox("Your Item '" & Form5.itemname.Text & "' Successfully Replaced into your database!", MsgBoxStyle.Information, "Successfully REPLACED")
                Dim file As String = Application.StartupPath & "\Config\Logs.txt"
                Dim oWrite As System.IO.StreamWriter
                oWrite = My.Computer.FileSystem.OpenTextFileWriter(file, True)
                oWrite.WriteLine("------------------------------------------")
                oWrite.WriteLine("REPLACED item into your Item_template" & " -- ITEM ENTRY = " & Form5.entry.Text)
                oWrite.WriteLine("------------------------------------------")
                oWrite.Close()
                ' With REPLACE and a server-chosen entry the new row still gets the highest id, so
                ' this lookup reads it back as in Button1.
                If Form5.entry.Text = "(SELECT MAX( entry )+1 FROM item_template cust)" Then
                    conn = New MySqlConnection
                    conn.ConnectionString = builder.ConnectionString

                    Try
                        conn.Open()
                        Dim maxentryplus1 As String = Convert.ToString(New MySqlCommand("SELECT entry FROM item_template ORDER BY entry DESC LIMIT 1;", conn).ExecuteScalar)
                        Item_Information.entrymaxplus1.Text = maxentryplus1
                        Item_Information.Show()
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                    Finally
                        conn.Dispose()
                    End Try
                End If
                Return
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                Dim file As String = Application.StartupPath & "\Config\Logs.txt"
                Dim oWrite As System.IO.StreamWriter
                oWrite = My.Computer.FileSystem.OpenTextFileWriter(file, True)
                oWrite.WriteLine("------------------------------------------")
                oWrite.WriteLine("Failed : " & ex.Message)
                oWrite.WriteLine("------------------------------------------")
                oWrite.Close()
            Finally
                databaseconnection.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Saves ReplaceQuery as built at construction, not the contents of sqloutput, so edits made in
    ''' the box are not included.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim cleanName As String = Form5.itemname.Text
        Dim outputfolder As String
        For Each ch As Char In System.IO.Path.GetInvalidFileNameChars
            cleanName = cleanName.Replace(ch, "")
        Next
        outputfolder = path & "\"
        If My.Computer.FileSystem.DirectoryExists(outputfolder) Then
            Process.Start(outputfolder)
        Else
            If Not System.IO.Directory.Exists(outputfolder) Then
                System.IO.Directory.CreateDirectory(outputfolder)
            End If
        End If
        Err.Clear()
        ' Button4 writes to this same file name, and the writer overwrites it, so the file holds
        ' whichever of the two buttons ran last.
        Dim strfile As New System.IO.StreamWriter(outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")
        strfile.Write(ReplaceQuery)
        strfile.Close()
        If Err.Number <> 0 Then
            MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File could not be created in your : " & vbNewLine & outputfolder, MsgBoxStyle.Critical)
            Exit Sub
        End If
        MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File Successfully created in your : " & vbNewLine & outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")
    End Sub

    ''' <summary>
    ''' Mirrors Button3 but writes InsertQuery instead of ReplaceQuery.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        On Error Resume Next
        Dim cleanName As String = Form5.itemname.Text
        Dim outputfolder As String
        For Each ch As Char In System.IO.Path.GetInvalidFileNameChars
            cleanName = cleanName.Replace(ch, "")
        Next
        outputfolder = path & "\"
        If My.Computer.FileSystem.DirectoryExists(outputfolder) Then
            Process.Start(outputfolder)
        Else
            If Not System.IO.Directory.Exists(outputfolder) Then
                System.IO.Directory.CreateDirectory(outputfolder)
            End If
        End If
        Err.Clear()
        Dim strfile As New System.IO.StreamWriter(outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")
        strfile.Write(InsertQuery)
        strfile.Close()
        If Err.Number <> 0 Then
            MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File could not be created in your : " & vbNewLine & outputfolder, MsgBoxStyle.Critical)
            Exit Sub
        End If
        MsgBox(cleanName & "-" & Form5.InventoryTypeName.Text & " .sql File Successfully created in your : " & vbNewLine & outputfolder & cleanName & "-" & Form5.InventoryTypeName.Text & " -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")
    End Sub

    Private Sub InfluenceButton10_Click(sender As Object, e As EventArgs) Handles InfluenceButton10.Click
        ' Opens GeneratedSQL only if it already exists, without creating it. A failure in
        ' Process.Start is swallowed by On Error Resume Next.
        On Error Resume Next
        If Directory.Exists(path) Then
            Process.Start(path)
        Else
            MsgBox(path & vbNewLine & "Folder Doesn't Exist")
        End If
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackgroundImage = My.Resources.minimize
    End Sub

End Class
