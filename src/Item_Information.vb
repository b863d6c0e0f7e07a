''' <summary>
''' Handles two picture-box clicks: one copies the entrymaxplus1 text to the clipboard and logs it,
''' the other restores Form3 and closes this form.
''' </summary>
Public Class Item_Information


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Clipboard.SetText(entrymaxplus1.Text)
        MsgBox("Copied")

        Dim path = Application.StartupPath + "\Config\Logs.txt"

        Dim writer As System.IO.StreamWriter
        ' Append mode, so each copy adds a three-line block after earlier entries.
        writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
        writer.WriteLine("------------------------------------------")
        writer.WriteLine("ENTRY COPIED TO CLIPBOARD -- ITEM ENTRY = " + entrymaxplus1.Text)
        writer.WriteLine("------------------------------------------")

        writer.Close()

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        ' Form3 is brought back from minimized before this form closes.
        Form3.WindowState = FormWindowState.Normal
        Me.Close()

    End Sub

    Private Sub Item_Information_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
