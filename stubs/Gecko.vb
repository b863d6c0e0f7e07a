' Stand-in for the Skybound.Gecko browser engine, which is not rebuilt here: it keeps the history
' of the addresses it is sent to, shows the loaded file's text as plain text and raises
' DocumentCompleted after each load.
Namespace Global.Skybound.Gecko

    Public NotInheritable Class Xpcom
        Private Sub New()
        End Sub

        ''' <summary>The engine's folder is not needed by the stand-in.</summary>
        Public Shared Sub Initialize(binDirectory As String)
        End Sub
    End Class

    Public Class GeckoWebBrowser
        Inherits Control

        Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private ReadOnly history As New List(Of String)
        Private current As Integer = -1

        Public Event DocumentCompleted As EventHandler

        Public Sub New()
            Controls.Add(page)
        End Sub

        Public ReadOnly Property Url As Uri
            Get
                Return If(current < 0, Nothing, New Uri(IO.Path.GetFullPath(PagePath())))
            End Get
        End Property

        Public Sub Navigate(address As String)
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(address)
            current = history.Count - 1
            ShowPage()
        End Sub

        Public Sub GoBack()
            If current > 0 Then current -= 1 : ShowPage()
        End Sub

        Public Sub GoForward()
            If current < history.Count - 1 Then current += 1 : ShowPage()
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            If current >= 0 Then ShowPage()
        End Sub

        ''' <summary>Loads finish inside Navigate, so there is nothing left to stop.</summary>
        Public Sub [Stop]()
        End Sub

        ''' <summary>The current address as a file path; file: addresses are turned into their path.</summary>
        Private Function PagePath() As String
            Return If(history(current).StartsWith("file:"), New Uri(history(current)).LocalPath, history(current))
        End Function

        Private Sub ShowPage()
            page.Text = IO.File.ReadAllText(PagePath())
            RaiseEvent DocumentCompleted(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
