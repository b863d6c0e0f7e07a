''' <summary>
''' Lets the user drag the window by holding the left button anywhere on its surface. It also opens
''' web pages from a link and two images, and closes or minimizes the window from two other images.
''' A mouse-down stores the cursor's screen offset from the form's corner in X and Y. Each
''' left-button move then places the form at the cursor minus that offset.
''' </summary>
Public Class donate

    Private Sub donate_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then
            Point = MousePosition
            ' For example, a press at screen (300,200) on a form at (250,180) stores the offset
            ' (50,20), so moving the cursor to (400,260) puts the form at (350,240).
            Point.X -= X
            Point.Y -= Y
            Me.Location = Point
        End If
    End Sub

    Private Sub donate_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Dim Point As New Point
    Dim X As Integer
    Dim Y As Integer

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.paypal.me/exampledev")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://ontop500.com/")
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Process.Start("https://ac.example")
    End Sub

    Private Sub PictureBox49_Click(sender As Object, e As EventArgs) Handles PictureBox49.Click
        Me.Close()
    End Sub

    Private Sub PictureBox48_Click(sender As Object, e As EventArgs) Handles PictureBox48.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub donate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
