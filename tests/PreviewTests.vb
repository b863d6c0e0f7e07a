Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Checks the HTML preview page that Form1 writes under Preview and the preview window that shows
''' it. Each test fills Form1 through Item.Fill and clicks the preview button on the UI thread. It
''' then either reads the page file or drives the window's navigation and mouse handlers. Most tests
''' first close any preview window left open, since the default instance is shared between tests.
''' </summary>
Public Class PreviewTests
    Private ReadOnly page As String = Path.Combine(Application.StartupPath, "Preview", "preview.html")

    ''' <summary>Every element that the page opens is closed in order (br stands alone).</summary>
    Private Shared Sub AssertWellFormed(html As String)
        ' Stack of open tag names: each closing tag must match the last one opened, and none may
        ' stay open at the end.
        Dim open As New Stack(Of String)
        ' The pattern matches lowercase names only; group 1 is the slash of a closing tag and
        ' group 2 the name.
        For Each tag As Match In Regex.Matches(html, "<(/?)([a-z]+)[^>]*>")
            Dim name As String = tag.Groups(2).Value
            ' br has no closing tag, so pushing it would leave it on the stack and fail the final
            ' check.
            If name = "br" Then Continue For
            If tag.Groups(1).Value = "" Then
                open.Push(name)
            Else
                ' Pop on an empty stack throws, which fails the test just as a mismatched name
                ' does.
                Assert.Equal(open.Pop(), name)
            End If
        Next
        Assert.Empty(open)
    End Sub

    <Fact>
    Public Sub PageHoldsForm1FieldsAndIsShown()
        Dim html As String = Nothing
        Ui.Run(Sub()
                   Item.Fill("Previewed Plate", Color.FromArgb(255, 128, 0))
                   Forms.Form1.previewbutton.PerformClick()
                   html = File.ReadAllText(page)
                   ' The address box shows the page as a file URI; it is built the same way here
                   ' so that the two strings compare equal.
                   Assert.Equal(New Uri(Path.GetFullPath(page)).ToString(), Forms.preview.TextBox1.Text)
               End Sub)
        AssertWellFormed(html)
        ' The colour 255,128,0 is written as #ff8000; with a name colour other than black, the
        ' class attribute stays empty.
        Assert.Contains("<span style=""color : #ff8000""><b " & Environment.NewLine & "class="""">" & Environment.NewLine & "Previewed Plate</b></span>", html)
        Assert.Contains("<br>Item Level 200</span>", html)
        Assert.Contains("<br>Binds when picked up<table", html)
        Assert.Contains("<td>Chest</td>", html)
        Assert.Contains("<th><span class=""q1"">Plate</span></th>", html)
        Assert.Contains("<span class=""q1"">+25 Stamina</span><br>", html)
        Assert.Contains("<span class=""q1"">+10 Strength</span><br>", html)
        ' Haste_Rating is written as an Equip line in class q2 with two spaces before class, while
        ' Stamina and Strength are plain q1 lines.
        Assert.Contains("<span  class=""q2"">Equip: +12 Haste_Rating</span><br>", html)
        Assert.Contains("<br>Durability 55 / 55</td>", html)
        Assert.Contains("Requires Level 80<div class=""whtt-sellprice"">Sell Price: ", html)
        ' The price of 1 gold, 5 silver and 30 copper is split into one span per coin, with line
        ' breaks between the spans.
        Assert.Contains("<span class=""moneygold"">1</span> " & Environment.NewLine & "<span class=""moneysilver"">5</span>" & Environment.NewLine & "<span class=""moneycopper"">30</span>", html)
    End Sub

    <Fact>
    Public Sub BlackNameTakesTheQualityClass()
        Dim html As String = Nothing
        Ui.Run(Sub()
                   Forms.preview.Close()
                   Item.Fill("Epic Plate", Color.Black)
                   Forms.Form1.previewbutton.PerformClick()
                   html = File.ReadAllText(page)
                   Forms.preview.Close()
               End Sub)
        ' A black name colour puts the quality class q4 on the name, taken from the quality index
        ' 4 that Item.Fill sets.
        Assert.Contains("<span style=""color : #000000""><b " & Environment.NewLine & "class=""q4"">" & Environment.NewLine & "Epic Plate</b></span>", html)
        ' Closing the window leaves the page file empty.
        Assert.Equal("", File.ReadAllText(page))
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveBetweenTwoPages()
        Dim second As String = Path.Combine(Application.StartupPath, "Preview", "second.html")
        ' A second local page to navigate to; the address box turns the plain path into a file
        ' URI.
        File.WriteAllText(second, "<html>second</html>")
        Ui.Run(Sub()
                   Forms.preview.Close()
                   Item.Fill("Navigated Plate", Color.Red)
                   Forms.Form1.previewbutton.PerformClick()
                   Dim window As preview = Forms.preview
                   Dim first As String = window.TextBox1.Text
                   window.TextBox1.Text = second
                   ' Button4 goes to the typed address, Button1 goes back and Button2 goes
                   ' forward, each checked by what the address box then shows.
                   Item.Click(window.Button4)
                   Assert.Equal(New Uri(second).ToString(), window.TextBox1.Text)
                   Item.Click(window.Button1)
                   Assert.Equal(first, window.TextBox1.Text)
                   Item.Click(window.Button2)
                   Assert.Equal(New Uri(second).ToString(), window.TextBox1.Text)
                   window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DraggingOverTheBrowserMovesTheWindow()
        ' Calls a protected mouse handler by reflection with a left-button event at 0,0; because
        ' the event's own point is 0,0, the move below must come from Cursor.Position.
        Dim mouse = Sub(control As Control, handler As String) GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Ui.Run(Sub()
                   Forms.preview.Close()
                   Item.Fill("Dragged Plate", Color.Red)
                   Forms.Form1.previewbutton.PerformClick()
                   Dim window As preview = Forms.preview
                   window.Location = New Point(100, 100)
                   ' With the cursor at 130,110 over a window at 100,100, the mouse-down keeps an
                   ' offset of 30,10 and does not move the window.
                   Cursor.Position = New Point(130, 110)
                   mouse(window.GeckoWebBrowser1, "OnMouseDown")
                   Assert.Equal(New Point(100, 100), window.Location)
                   Cursor.Position = New Point(200, 150)
                   mouse(window.GeckoWebBrowser1, "OnMouseMove")
                   ' The cursor at 200,150 minus the 30,10 offset puts the window at 170,140.
                   Assert.Equal(New Point(170, 140), window.Location)
                   window.Close()
               End Sub)
    End Sub
End Class
