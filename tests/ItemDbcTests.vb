Imports System.IO

''' <summary>
''' Drives the item DBC window end to end against the test database and the PATCH folder beside the
''' program. Each test first seeds or clears state, such as the item_template rows or the editor
''' files. It then runs the clicks on the UI thread through Ui.Run. Afterwards it checks the files
''' written and the message-box texts that Ui collected during that run. Ui.Messages is cleared at
''' the start of each Run, so a message assertion only covers the last Run call before it.
''' </summary>
Public Class ItemDbcTests
    Private ReadOnly patch As String = Path.Combine(Application.StartupPath, "PATCH")

    <Fact>
    Public Sub LoadsTheCustomItemsAndWritesTheDbc()
        ' Four rows are seeded, but only the three from 60001 up are expected in the grid, the CSV
        ' and the DBC, so the load leaves 54857 out.
        Db.Execute("DELETE FROM item_template; INSERT INTO item_template (entry, class, subclass, SoundOverrideSubclass, Material, displayid, InventoryType, sheath) VALUES " &
                   "(54857, 4, 4, 0, 6, 1, 5, 0), (60001, 4, 4, -1, 6, 2, 5, 0), (60002, 2, 7, -1, 1, 3, 13, 3), (60003, 4, 1, -1, 7, 4, 20, 0)")
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   ' Form1 must be shown before its button can open the window; Button1 loads the
                   ' rows that Button2 then writes, so the order of the two clicks matters.
                   Forms.Form1.dbcbutton.PerformClick()
                   Dim window As itemdbcform = Forms.itemdbcform
                   window.Button1.PerformClick()
                   Assert.Equal("Completed", window.Label1.Text)
                   Assert.Equal(3, window.resultitemname.Rows.Count)
                   window.Button2.PerformClick()
                   Assert.Equal("Completed", window.Label2.Text)
                   window.Close()
               End Sub)
        ' Each CSV line holds the eight seeded columns in the order they were inserted, with the
        ' entry first.
        Assert.Equal({"60001,4,4,-1,6,2,5,0", "60002,2,7,-1,1,3,13,3", "60003,4,1,-1,7,4,20,0"}, File.ReadAllLines(Path.Combine(patch, "item.csv")))
        Using dbc As New BinaryReader(File.OpenRead(Path.Combine(patch, "item.dbc")))
            Assert.Equal("WDBC", New String(dbc.ReadChars(4)))
            ' The four header numbers agree with what the reads below consume: 3 records, 8
            ' fields, 8 × 4 = 32 bytes per record and 1 byte in the trailing block.
            Assert.Equal({3UI, 8UI, 32UI, 1UI}, {dbc.ReadUInt32(), dbc.ReadUInt32(), dbc.ReadUInt32(), dbc.ReadUInt32()})
            Dim records(23) As Integer
            For i As Integer = 0 To 23
                records(i) = dbc.ReadInt32()
            Next
            Assert.Equal({60001, 4, 4, -1, 6, 2, 5, 0, 60002, 2, 7, -1, 1, 3, 13, 3, 60003, 4, 1, -1, 7, 4, 20, 0}, records)
            ' The trailing block is a single zero byte, and the stream must end right after it, so
            ' any extra data fails the test.
            Assert.Equal(0, dbc.ReadByte())
            Assert.Equal(dbc.BaseStream.Length, dbc.BaseStream.Position)
        End Using
    End Sub

    <Fact>
    Public Sub DbcWithoutLoadedRowsFailsWithAMessage()
        Ui.Run(Sub()
                   Dim window As itemdbcform = Forms.itemdbcform
                   window.Show()
                   ' Button2 is enabled by hand so the write runs with no rows loaded; the failure
                   ' must show both in the label and as exactly one message box.
                   window.Button2.Enabled = True
                   window.Button2.PerformClick()
                   Assert.Equal("Failed", window.Label2.Text)
                   window.Close()
               End Sub)
        Assert.Single(Ui.Messages)
    End Sub

    <Fact>
    Public Sub HowToTellsWhetherTheDatabaseAnswers()
        Ui.Run(Sub()
                   ' Button3 reads the port from Form1, so 3306 answers and 1 does not; the port
                   ' is set back to 3306 so later tests still reach the database.
                   Forms.Form1.InfluenceTextBox31.Text = "3306"
                   Forms.itemdbcform.Show()
                   Forms.itemdbcform.Button3.PerformClick()
                   Forms.Form1.InfluenceTextBox31.Text = "1"
                   Forms.itemdbcform.Button3.PerformClick()
                   Forms.Form1.InfluenceTextBox31.Text = "3306"
                   Forms.itemdbcform.Close()
               End Sub)
        ' The messages are kept in the order the timer closed them, one for each click.
        Assert.Contains("Connection Available.", Ui.Messages(0))
        Assert.Contains("Connection Unvailable.", Ui.Messages(1))
    End Sub

    <Fact>
    Public Sub MpqEditorStartsWhenItIsInPatch()
        Dim editor As String = Path.Combine(patch, "MPQEditor.exe")
        Dim log As String = Path.Combine(patch, "MPQEditor.log")
        ' Both files are removed first, so the missing-editor message is seen and the log can only
        ' come from this run.
        File.Delete(editor)
        File.Delete(log)
        Ui.Run(Sub()
                   Forms.itemdbcform.Show()
                   Forms.itemdbcform.InfluenceButton2.PerformClick()
               End Sub)
        Assert.Contains("MPQEditor File Doesn't Exist", Ui.Messages.Single())
        ' The stub is copied in from the stubs folder four levels above the program; the log it
        ' writes beside itself is what the test waits for.
        File.Copy(Path.Combine(Application.StartupPath, "..", "..", "..", "..", "stubs", "MPQEditor.exe"), editor)
        Ui.Run(Sub()
                   Forms.itemdbcform.InfluenceButton2.PerformClick()
                   Forms.itemdbcform.Close()
               End Sub)
        Assert.Empty(Ui.Messages)
        ' The editor runs as its own process, so its log may appear later: poll up to 50 times at
        ' 100 ms, five seconds in all, before asserting.
        For wait As Integer = 1 To 50
            If File.Exists(log) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(log))
    End Sub
End Class
