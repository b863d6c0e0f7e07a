''' <summary>
''' Checks that Form1's side buttons open their windows and that the donate window closes through
''' its close picture.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Form1ButtonsOpenTheSideWindows()
        Ui.Run(Sub()
                   Dim main As Form1 = Forms.Form1
                   main.Show()
                   main.settingsbutton.PerformClick()
                   main.dbcbutton.PerformClick()
                   main.donatebutton.PerformClick()
                   main.updatebutton.PerformClick()
                   ' Each button must show its own window: settings, DBC, donate and Form6, all
                   ' visible at once.
                   Dim opened() As Form = {Forms.SettingsForm, Forms.itemdbcform, Forms.donate, Forms.Form6}
                   Assert.All(opened, Sub(window) Assert.True(window.Visible))
                   For Each window As Form In opened
                       window.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub DonateClosesByItsClosePicture()
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   Forms.Form1.donatebutton.PerformClick()
                   Dim window As donate = Forms.donate
                   Assert.True(window.Visible)
                   Item.Click(window.PictureBox49)
                   ' Clicking the picture disposes the form rather than only hiding it.
                   Assert.True(window.IsDisposed)
               End Sub)
    End Sub
End Class
