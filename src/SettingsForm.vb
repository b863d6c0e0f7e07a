Imports System.IO

Public Class SettingsForm
    Private Sub InfluenceButton1_Click(sender As Object, e As EventArgs) Handles InfluenceButton1.Click
        Dim LogsPath = System.Windows.Forms.Application.StartupPath & "\Config\Logs.txt"
        If InfluenceCheckBox1.Checked = True Then
            Dim fci As New FileInfo(LogsPath)
            If fci.Exists Then
                ' Bytes divided by 1024 give kilobytes as a fraction, so 1536 bytes is 1.5.
                Dim FilelenghtK As Double = fci.Length / 1024
                ' The text box value is converted to a number for this comparison. For example,
                ' 30720 bytes is 30 kb, which is over a limit of 20, so the log is emptied. A box
                ' that holds no number leaves the log as it is.
                If IsNumeric(InfluenceTextBox1.Text) AndAlso FilelenghtK > CDbl(InfluenceTextBox1.Text) Then
                    File.WriteAllText(LogsPath, "")
                End If
            Else
                ' File.Create returns an open stream, and disposing it releases the file so later
                ' writes are not blocked.
                File.Create(LogsPath).Dispose()
            End If
        End If

        Dim SettingPath = System.Windows.Forms.Application.StartupPath & "\Config\Settings.ac"
        Dim SettingLines() As String = System.IO.File.ReadAllLines(SettingPath)
        ' The raw box text is stored, so a non-numeric entry is saved as is.
        SettingLines(16) = "Size = " & InfluenceTextBox1.Text

        Dim State As String
        If InfluenceCheckBox1.Checked = False Then
            ' "2" means logging off, and Load treats any other value as on.
            State = "2"
        Else
            State = "1"
        End If

        Dim UpdateState As String

        UpdateState = ""
        ' Later checks overwrite earlier ones, so the highest checked box wins. If none is
        ' checked, the saved value is empty and Load checks no box.
        If InfluenceCheckBox2.Checked = True Then
            UpdateState = "1"
        End If
        If InfluenceCheckBox3.Checked = True Then
            UpdateState = "2"
        End If
        If InfluenceCheckBox4.Checked = True Then
            UpdateState = "3"
        End If

        SettingLines(25) = "Update = " & UpdateState

        SettingLines(8) = "State = " & State
        ' The whole file is rewritten from the lines read, so lines other than 8, 16 and 25 keep
        ' their text.
        System.IO.File.WriteAllLines(SettingPath, SettingLines)

        MsgBox("Logs Setting Saved!", MsgBoxStyle.Information, "Setting.ac")
    End Sub


    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SettingPath = System.Windows.Forms.Application.StartupPath & "\Config\Settings.ac"
        Dim Lines() As String = System.IO.File.ReadAllLines(SettingPath)
        Dim SizeLine As String = Lines(16)
        Dim State As String = Lines(8)
        Dim UpdateLine = Lines(25)
        Dim Separator() = {"="}
        Dim HeadAndBody() As String

        'Size Setts
        'Put size.
        HeadAndBody = SizeLine.Split(Separator, StringSplitOptions.None)
        ' The key part, such as "Size ", goes to the second box.
        InfluenceTextBox2.Text = HeadAndBody(0)
        ' The value part keeps its leading space, as in " 20". The TextChanged handler strips it.
        InfluenceTextBox1.Text = HeadAndBody(1)
        'Put checkbox.
        HeadAndBody = State.Split(Separator, StringSplitOptions.None)
        If HeadAndBody(1).Replace(" ", "") = "2" Then
            InfluenceCheckBox1.Checked = False
        Else
            InfluenceCheckBox1.Checked = True
        End If

        HeadAndBody = UpdateLine.Split(Separator, StringSplitOptions.None)
        Dim Checked As String = HeadAndBody(1).Replace(" ", "")
        If Checked = "1" Then
            InfluenceCheckBox2.Checked = True
        End If
        If Checked = "2" Then
            InfluenceCheckBox3.Checked = True
        End If
        If Checked = "3" Then
            InfluenceCheckBox4.Checked = True
        End If
    End Sub

    Private Sub InfluenceTextBox1_TextChanged(sender As Object, e As EventArgs) Handles InfluenceTextBox1.TextChanged
        ' Spaces are removed from loaded and typed text, so " 20" becomes "20" before the
        ' save-time numeric check.
        InfluenceTextBox1.Text = InfluenceTextBox1.Text.Replace(" ", "")
    End Sub

    ''' <summary>
    ''' Checking this box clears the other two. Unchecking it while neither other box is checked
    ''' re-checks it, so exactly one stays selected.
    ''' </summary>
    Private Sub InfluenceCheckBox2_CheckedChanged(sender As Object) Handles InfluenceCheckBox2.CheckedChanged
        If InfluenceCheckBox2.Checked = True Then
            InfluenceCheckBox3.Checked = False
            InfluenceCheckBox4.Checked = False
        Else
            If Not InfluenceCheckBox3.Checked = True And Not InfluenceCheckBox4.Checked = True Then
                InfluenceCheckBox2.Checked = True
            End If
        End If
    End Sub

    Private Sub InfluenceCheckBox3_CheckedChanged(sender As Object) Handles InfluenceCheckBox3.CheckedChanged
        If InfluenceCheckBox3.Checked = True Then
            InfluenceCheckBox2.Checked = False
            InfluenceCheckBox4.Checked = False
        Else
            If Not InfluenceCheckBox2.Checked = True And Not InfluenceCheckBox4.Checked = True Then
                InfluenceCheckBox3.Checked = True
            End If
        End If
    End Sub

    Private Sub InfluenceCheckBox4_CheckedChanged(sender As Object) Handles InfluenceCheckBox4.CheckedChanged
        If InfluenceCheckBox4.Checked = True Then
            InfluenceCheckBox3.Checked = False
            InfluenceCheckBox2.Checked = False
        Else
            If Not InfluenceCheckBox3.Checked = True And Not InfluenceCheckBox2.Checked = True Then
                InfluenceCheckBox4.Checked = True
            End If
        End If
    End Sub

    Private Sub InfluenceTheme1_Click(sender As Object, e As EventArgs) Handles InfluenceTheme1.Click

    End Sub
End Class
