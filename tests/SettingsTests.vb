Imports System.IO

''' <summary>
''' Checks SettingsForm against the Settings.ac file and the log file in the Config folder beside
''' the program. Tests that apply settings read the shipped file first and write it back in Finally,
''' so later tests see the same defaults whatever fails. Applying shows a message box and writes
''' fixed lines of the file; reopening the form reads those lines back.
''' </summary>
Public Class SettingsTests
    Private ReadOnly settings As String = Path.Combine(Application.StartupPath, "Config", "Settings.ac")
    Private ReadOnly logs As String = Path.Combine(Application.StartupPath, "Config", "Logs.txt")

    <Fact>
    Public Sub ApplyWritesTheSettingsAndReopeningShowsThem()
        Dim shipped As String = File.ReadAllText(settings)
        Try
            Ui.Run(Sub()
                       Forms.Form1.Show()
                       Forms.Form1.settingsbutton.PerformClick()
                       Dim window As SettingsForm = Forms.SettingsForm
                       ' These are the defaults from the shipped file: the first box checked, a
                       ' size of 20 and the second box checked.
                       Assert.True(window.InfluenceCheckBox1.Checked)
                       Assert.Equal("20", window.InfluenceTextBox1.Text)
                       Assert.True(window.InfluenceCheckBox2.Checked)
                       window.InfluenceCheckBox1.Checked = False
                       window.InfluenceTextBox1.Text = "50"
                       window.InfluenceCheckBox4.Checked = True
                       window.InfluenceButton1.PerformClick()
                       window.Close()
                   End Sub)
            ' Each apply shows one box, which the timer in Ui closes while keeping its text.
            Assert.Equal({"Logs Setting Saved!"}, Ui.Messages)
            Dim lines() As String = File.ReadAllLines(settings)
            ' The changed settings land on fixed lines: index 8 holds the first box's state, which
            ' is 2 when unchecked; index 16 holds the size; index 25 holds the update choice,
            ' which is 3 for the fourth box.
            Assert.Equal("State = 2", lines(8))
            Assert.Equal("Size = 50", lines(16))
            Assert.Equal("Update = 3", lines(25))
            Ui.Run(Sub()
                       Dim window As SettingsForm = Forms.SettingsForm
                       window.Show()
                       Assert.False(window.InfluenceCheckBox1.Checked)
                       Assert.Equal("50", window.InfluenceTextBox1.Text)
                       ' Checking the fourth box cleared the second, because the update choices
                       ' exclude each other.
                       Assert.False(window.InfluenceCheckBox2.Checked)
                       Assert.True(window.InfluenceCheckBox4.Checked)
                       window.Close()
                   End Sub)
        Finally
            File.WriteAllText(settings, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub AutoDeleteEmptiesALargerLogAndCreatesAMissingOne()
        Dim shipped As String = File.ReadAllText(settings)
        Try
            ' A 3000-character log: a size of 3, or an empty size, leaves it whole, while a size
            ' of 2 empties it.
            File.WriteAllText(logs, New String("x"c, 3000))
            Dim apply = Sub(size As String)
                            Ui.Run(Sub()
                                       Dim window As SettingsForm = Forms.SettingsForm
                                       window.Show()
                                       window.InfluenceCheckBox1.Checked = True
                                       window.InfluenceTextBox1.Text = size
                                       window.InfluenceButton1.PerformClick()
                                       window.Close()
                                   End Sub)
                        End Sub
            apply("3")
            Assert.Equal(3000, New FileInfo(logs).Length)
            apply("")
            Assert.Equal(3000, New FileInfo(logs).Length)
            ' An empty size is saved as it is, with nothing after the equals sign.
            Assert.Equal("Size = ", File.ReadAllLines(settings)(16))
            apply("2")
            Assert.Equal(0, New FileInfo(logs).Length)
            ' Once the log is deleted, applying with auto delete on creates it again.
            File.Delete(logs)
            apply("2")
            Assert.True(File.Exists(logs))
        Finally
            File.WriteAllText(settings, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateChoicesStayExclusive()
        Ui.Run(Sub()
                   Dim window As SettingsForm = Forms.SettingsForm
                   window.Show()
                   ' Checking the third box unchecks the second, and unchecking the third on its
                   ' own is undone, so an update choice stays selected.
                   window.InfluenceCheckBox3.Checked = True
                   Assert.False(window.InfluenceCheckBox2.Checked)
                   window.InfluenceCheckBox3.Checked = False
                   Assert.True(window.InfluenceCheckBox3.Checked)
                   window.Close()
               End Sub)
    End Sub
End Class
