Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Checks that Form6 shows the link its web request downloads, using a one-shot local server set as
''' the default proxy. OpenedLink starts the listener before the form opens and swaps the proxy only
''' around the Run, restoring it in Finally. It then waits for the server before checking the
''' request line the server read.
''' </summary>
Public Class UpdateLinkTests
    ''' <summary>
    ''' Opens Form6 with its request sent through a proxy on the loopback address, so the code's
    ''' address stays as it is; serve answers one request there with that text.
    ''' </summary>
    Private Function OpenedLink(serve As String) As String
        ' Port 0 lets the system pick a free port, which the next lines read back.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim requested As String = Nothing
        Dim server As Threading.Tasks.Task = Nothing
        ' With nothing to serve, the listener is stopped at once, so the proxy refuses the
        ' connection and the form is left with an empty link.
        If serve Is Nothing Then
            listener.Stop()
        Else
            server = Threading.Tasks.Task.Run(Sub()
                                                  Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                                                      Dim reader As New IO.StreamReader(stream)
                                                      requested = reader.ReadLine()
                                                      ' Reads and drops the header lines up to the blank
                                                      ' line that ends them, and only then answers.
                                                      Do While reader.ReadLine() <> ""
                                                      Loop
                                                      ' An HTTP/1.0 reply with a Content-Length lets the
                                                      ' client read the body and stop; the length counts
                                                      ' characters, which equals bytes in ASCII.
                                                      Dim answer() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & serve.Length & vbCrLf & vbCrLf & serve)
                                                      stream.Write(answer, 0, answer.Length)
                                                  End Using
                                                  listener.Stop()
                                              End Sub)
        End If
        Dim shipped As IWebProxy = WebRequest.DefaultWebProxy
        Dim link As String = Nothing
        Try
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port & "/")
            Ui.Run(Sub()
                       Forms.Form1.Show()
                       Forms.Form1.updatebutton.PerformClick()
                       link = Forms.Form6.InfluenceTextBox1.Text
                       Forms.Form6.Close()
                   End Sub)
        Finally
            WebRequest.DefaultWebProxy = shipped
        End Try
        If server IsNot Nothing Then
            server.Wait()
            ' Through a proxy the request line carries the full address, so this checks that the
            ' program's own address reaches the request unchanged.
            Assert.Equal("GET http://downloads.example/ac/DwLink.txt HTTP/1.1", requested)
        End If
        Return link
    End Function

    <Fact>
    Public Sub OpensWithTheServedLink()
        ' The served text is read from the stub file four levels above the program, and the form
        ' must show it unchanged.
        Dim served As String = IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "..", "..", "..", "..", "stubs", "update-server", "ac", "DwLink.txt"))
        Assert.Equal(served, OpenedLink(served))
    End Sub

    <Fact>
    Public Sub OpensEmptyWhenNothingAnswers()
        Assert.Equal("", OpenedLink(Nothing))
    End Sub
End Class
