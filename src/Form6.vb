' Loads a link over HTTP into a text box when the form opens and launches it on request. Closing
' the form restores Form1's window.
Imports System.Net
Imports System.IO
Public Class Form6
    Private Sub Form6_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form1.WindowState = FormWindowState.Normal
    End Sub
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure, such as no network, skips to the next statement and leaves the text box as
        ' it was.
        On Error Resume Next
        Dim request As HttpWebRequest = WebRequest.Create("http://downloads.example/ac/DwLink.txt")
        Dim response As HttpWebResponse = request.GetResponse()
        Dim reader As StreamReader = New StreamReader(response.GetResponseStream)
        InfluenceTextBox1.Text = reader.ReadToEnd()
        response.Close()
    End Sub

    Private Sub InfluenceButton2_Click(sender As Object, e As EventArgs) Handles InfluenceButton2.Click
        Dim link As Uri = Nothing
        ' Only an absolute http or https address is launched. Other text does nothing.
        If Uri.TryCreate(InfluenceTextBox1.Text, UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
            System.Diagnostics.Process.Start(InfluenceTextBox1.Text)
        End If
    End Sub


    Private Sub InfluenceTheme1_Click(sender As Object, e As EventArgs) Handles InfluenceTheme1.Click

    End Sub
End Class
