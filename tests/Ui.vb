''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program does, and answers
''' the message boxes that they open.
''' </summary>
Module Ui
    Private host As Form
    ''' <summary>Texts of the message boxes closed since the last Run.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(action As Action)
        If host Is Nothing Then
            Dim ready As New Threading.ManualResetEvent(False)
            Dim thread As New Threading.Thread(Sub()
                                                   host = New Form()
                                                   Dim handle As IntPtr = host.Handle
                                                   Dim closer As New Timer With {.Interval = 200, .Enabled = True}
                                                   AddHandler closer.Tick, AddressOf CloseMessageBoxes
                                                   ready.Set()
                                                   Application.Run()
                                               End Sub)
            thread.IsBackground = True
            thread.SetApartmentState(Threading.ApartmentState.STA)
            thread.Start()
            ready.WaitOne()
        End If
        Messages.Clear()
        host.Invoke(action)
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open))
                open.Close()
            End If
        Next
    End Sub

    ''' <summary>The program's default form instances (My.Forms) of the UI thread.</summary>
    Public ReadOnly Property Forms As Global.Armor_Creator.My.MyProject.MyForms
        Get
            Return Global.Armor_Creator.My.MyProject.Forms
        End Get
    End Property
End Module
