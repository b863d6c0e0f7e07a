Imports System.IO

''' <summary>
''' Checks Form3, the SQL window that Form1's sql button opens for the item that Item.Fill enters.
''' Its text box holds the generated statement. Its buttons insert or replace that statement in
''' item_template, copy it, or save it under GeneratedSQL. Database tests start from a known
''' item_template and read rows back through Db afterwards. Several tests delete the files they
''' check beforehand, so a pass must come from the run itself.
''' </summary>
Public Class SqlTests
    Private ReadOnly logs As String = Path.Combine(Application.StartupPath, "Config", "Logs.txt")
    ''' <summary>
    ''' The generated statement leaves the entry to the database as one more than the largest
    ''' existing entry.
    ''' </summary>
    Private Const NextEntry As String = "(SELECT MAX( entry )+1 FROM item_template cust)"

    Private Shared Sub OpenSql(name As String)
        Item.Fill(name, Color.Red)
        Forms.Form1.sqlbutton.PerformClick()
    End Sub

    <Fact>
    Public Sub BoxShowsTheInsertOfEachItemInTurn()
        Ui.Run(Sub()
                   OpenSql("First Plate")
                   ' Form1 is disabled while Form3 is open and enabled again when Form3 closes.
                   Assert.False(Forms.Form1.Enabled)
                   Dim box As String = Forms.Form3.sqloutput.Text
                   Assert.StartsWith("INSERT INTO item_template (entry, displayid, Name,", box)
                   ' The name carries the |cffff0000 colour prefix, and the display id is the
                   ' first Chest entry, as Item.Fill sets it.
                   Assert.Contains("(" & NextEntry & ", " & Forms.Form5.Chest.Items(0) & ", '|cffff0000First Plate', ", box)
                   Forms.Form3.Close()
                   Assert.True(Forms.Form1.Enabled)
                   OpenSql("Second Plate")
                   Assert.Contains("'|cffff0000Second Plate'", Forms.Form3.sqloutput.Text)
                   ' Reopening rebuilds the box for the new item instead of adding to the old
                   ' text.
                   Assert.DoesNotContain("First Plate", Forms.Form3.sqloutput.Text)
                   Forms.Form3.sqlcode.PerformClick()
                   ' sqlcode copies the box to the clipboard and shows one message, which is the
                   ' only message in this run.
                   Assert.Equal(Forms.Form3.sqloutput.Text, Clipboard.GetText())
                   Forms.Form3.Close()
               End Sub)
        Assert.Equal({"SQL Output successfully copied"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub InsertWithTheNextEntryAddsTheRowAndShowsItsEntry()
        ' With 60000 as the only row, the next entry is 60001.
        Db.Execute("DELETE FROM item_template; INSERT INTO item_template (entry, Name) VALUES (60000, 'Older')")
        File.Delete(logs)
        Ui.Run(Sub()
                   OpenSql("Inserter's Plate")
                   Forms.Form3.Button1.PerformClick()
                   Assert.True(Forms.Item_Information.Visible)
                   ' The window that opens after the insert reads back the entry the database
                   ' assigned, here 60001.
                   Assert.Equal("60001", Forms.Item_Information.entrymaxplus1.Text)
                   Item.Click(Forms.Item_Information.PictureBox2)
                   Assert.Equal("60001", Clipboard.GetText())
                   Forms.Item_Information.Close()
                   Forms.Form3.Close()
               End Sub)
        Dim row As DataRow = Db.Row("SELECT * FROM item_template WHERE entry = 60001")
        Assert.Equal("|cffff0000Inserter's Plate", row("Name"))
        Assert.Equal({7, 36, 4, 0}, {row("stat_type1"), row("stat_type2"), row("stat_type3"), row("stat_type4")})
        Assert.Equal({25, 12, 10, 3}, {row("stat_value1"), row("stat_value2"), row("stat_value3"), row("statscount")})
        ' A sell price of 1 gold, 5 silver and 30 copper, joined as 010530, is stored as the
        ' number 10530.
        Assert.Equal({10530, 5, 4, 4, 4, 200, 80, 55, 1}, {row("sellprice"), row("inventorytype"), row("class"), row("subclass"), row("quality"), row("itemlevel"), row("requiredlevel"), row("maxdurability"), row("bonding")})
        Dim log As String = File.ReadAllText(logs)
        ' The insert log line keeps the subquery text instead of the number; the copy line carries
        ' the number itself.
        Assert.Contains("INSERTED item into your Item_template -- ITEM ENTRY = " & NextEntry, log)
        Assert.Contains("ENTRY COPIED TO CLIPBOARD -- ITEM ENTRY = 60001", log)
        Assert.Equal({"Your Item 'Inserter's Plate' Successfully Inserted into your database!", "Copied"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub ReplaceWithAFixedEntryChangesThatRow()
        ' Two rows are seeded, so a count of 2 afterwards shows that replacing entry 60000 added
        ' no row.
        Db.Execute("DELETE FROM item_template; INSERT INTO item_template (entry, Name) VALUES (60000, 'Older'), (60005, 'Newest')")
        Ui.Run(Sub()
                   Item.Fill("Replacer's Plate", Color.Red)
                   Forms.Form1.entrybox.Text = "60000"
                   Forms.Form1.sqlbutton.PerformClick()
                   Forms.Form3.Button2.PerformClick()
                   ' Replacing does not open the information window.
                   Assert.False(Forms.Item_Information.Visible)
                   Forms.Form3.Close()
               End Sub)
        Assert.Equal("|cffff0000Replacer's Plate", Db.Row("SELECT Name FROM item_template WHERE entry = 60000")("Name"))
        Assert.Equal(2, CInt(Db.Row("SELECT COUNT(*) AS n FROM item_template")("n")))
        Assert.Contains("REPLACED item into your Item_template -- ITEM ENTRY = 60000", File.ReadAllText(logs))
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsAndLogsTheError()
        Ui.Run(Sub()
                   OpenSql("Refused Plate")
                   ' A wrong password on Form1 makes the insert fail with the server's
                   ' access-denied text; the Finally restores the empty password so later tests
                   ' can still log in.
                   Forms.Form1.InfluenceTextBox33.Text = "wrong"
                   Try
                       Forms.Form3.Button1.PerformClick()
                   Finally
                       Forms.Form1.InfluenceTextBox33.Text = ""
                   End Try
                   Forms.Form3.Close()
               End Sub)
        Assert.Contains("Access denied", Ui.Messages.Single())
        ' The log line is Failed : followed by the same text that the message box showed.
        Assert.Contains("Failed : " & Ui.Messages.Single(), File.ReadAllText(logs))
    End Sub

    <Fact>
    Public Sub SqlFilesAreWrittenUnderGeneratedSql()
        Dim folder As String = Path.Combine(Application.StartupPath, "GeneratedSQL")
        ' The folder is removed first, so each file found below comes from this run.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Dim box As String = Nothing
        Ui.Run(Sub()
                   OpenSql("Filed/Plate")
                   box = Forms.Form3.sqloutput.Text
                   Forms.Form3.sqlfile.PerformClick()
                   Forms.Form3.Button4.PerformClick()
                   ' The slash in the item name is dropped, and the slot is added to the file
                   ' name. Button4 saves the box under the longer name, and Button3 then rewrites
                   ' that file with a REPLACE statement. Each of the three saves shows one
                   ' message.
                   Assert.Equal(box, File.ReadAllText(Path.Combine(folder, "FiledPlate-Chest -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")))
                   Forms.Form3.Button3.PerformClick()
                   Forms.Form3.Close()
               End Sub)
        Assert.Equal(box, File.ReadAllText(Path.Combine(folder, "FiledPlate-Chest .sql")))
        Assert.StartsWith("REPLACE INTO item_template", File.ReadAllText(Path.Combine(folder, "FiledPlate-Chest -CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION- .sql")))
        Assert.Equal(3, Ui.Messages.Count)
    End Sub

    <Fact>
    Public Sub SqlFileThatCannotBeWrittenIsReported()
        Dim blocked As String = Path.Combine(Application.StartupPath, "GeneratedSQL", "BlockedPlate-Chest .sql")
        If File.Exists(blocked) Then File.Delete(blocked)
        ' A directory with the file's exact name makes the write fail; the failure must be
        ' reported in a message box, because an exception would fail Ui.Run.
        Directory.CreateDirectory(blocked)
        Ui.Run(Sub()
                   OpenSql("BlockedPlate")
                   Forms.Form3.sqlfile.PerformClick()
                   Forms.Form3.Close()
               End Sub)
        ' The directory is removed again so that later runs can write the file.
        Directory.Delete(blocked)
        Assert.Contains("could not be created", Ui.Messages.Single())
    End Sub
End Class
