' Exports rows from a MySQL item_template table into a client item.dbc file in the PATCH folder
' beside the executable. Button1 reads eight columns for entries above a fixed threshold into a
' DataTable and binds it to the resultitemname grid. Button2 reads that same table back from the
' grid, writes it as CSV and as a binary DBC, then copies the DBC to item.dbc. Button2 stays
' disabled until Button1 has run, which is the call order the export needs. The other handlers
' test the connection, open the folder or MPQEditor, and let the form be dragged by its surface.
Imports MySql.Data.MySqlClient
Imports System.Threading

Public Class itemdbcform

    ''' <summary>
    ''' Cursor offset from the form's top-left corner, set on mouse down and reused on every move
    ''' while dragging.
    ''' </summary>
    Dim Point As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Built once, when the form instance is created, from Form1's text boxes at that moment, so
    ''' later edits there do not reach this connection, unlike the one Button3 builds.
    ''' </summary>
    Private connectionoverall As New MySqlConnection("server=" & Form1.InfluenceTextBox30.Text & ";Port=" & Form1.InfluenceTextBox31.Text & "; user id=" & Form1.InfluenceTextBox32.Text & "; password=" & Form1.InfluenceTextBox33.Text & "; database=" & Form1.InfluenceTextBox34.Text)

    ''' <summary>
    ''' item.csv.dbc is the working output and item.dbc is its final copy.
    ''' </summary>
    Dim pathdbc As String = Application.StartupPath & "\PATCH\item.csv.dbc"
    Dim pathcsv As String = Application.StartupPath & "\PATCH\item.csv"
    Dim folderpath As String = Application.StartupPath & "\PATCH"
    Dim MPQEditor As String = Application.StartupPath & "\PATCH\MPQEditor.exe"
    Dim pathdbcitem As String = Application.StartupPath & "\PATCH\item.dbc"


    ''' <summary>
    ''' Keeps the grabbed point under the cursor: with the form at (100,100) and a click at
    ''' (130,110), X=30 and Y=10, so moving the cursor to (200,150) places the form at (170,140).
    ''' </summary>
    Private Sub itemdbcform_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Point = MousePosition
            Point.X -= X
            Point.Y -= Y
            Me.Location = Point
        End If
    End Sub

    Private Sub itemdbcform_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click


        ' A fresh connection from Form1's current values, used only to report whether the server
        ' accepts it.
        Dim connectionmysql As New MySqlConnection("server=" & Form1.InfluenceTextBox30.Text & ";Port=" & Form1.InfluenceTextBox31.Text & "; user id=" & Form1.InfluenceTextBox32.Text & "; password=" & Form1.InfluenceTextBox33.Text & "; database=" & Form1.InfluenceTextBox34.Text)

        Dim connectionstate As String

        Try
            connectionmysql.Open()
            connectionstate = "Connection Available."
        Catch ex As MySqlException

            connectionstate = "Connection Unvailable."

        End Try
        ' Disposed whether or not Open succeeded; only MySqlException is turned into the
        ' unavailable message.
        connectionmysql.Dispose()

        MsgBox("In Order to Create a Custom Patch for your server you need to follow this steps :" & vbCrLf & vbCrLf _
         & "1. Checking connection to your database :" + connectionstate _
         & vbCrLf & "2. Click Database Button on this form" & vbCrLf & "3. Click Item.DBC" & vbCrLf & "You can find your item.dbc by clicking Open File Location Button" & vbCrLf & "In Order to create a patch follow this steps :" & vbCrLf _
         & vbCrLf & "1. click on Open MPQEditor.exe than click NEW MPQ " & vbCrLf & "2. Pick whatever name for your patch, let's say Patch-A.MPQ than keep nexting till finish" & vbCrLf & "3. Now just click New Folder name it DBFilesClient and open that new folder" & vbCrLf & "Now drag the generated Item.DBC inside it and you're done.")

    End Sub

    Private Sub InfluenceButton2_Click(sender As Object, e As EventArgs) Handles InfluenceButton2.Click
        If (IO.File.Exists(MPQEditor)) Then
            Process.Start(MPQEditor)
        Else
            MsgBox(MPQEditor + vbCrLf + "MPQEditor File Doesn't Exist")
        End If

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Label1.Text = "Please Wait..."
        Label1.ForeColor = Color.Red

        Try


            ' Fill opens and closes connectionoverall itself, so the shared connection stays
            ' closed between clicks; this column order is the field order Button2 writes into each
            ' record.
            Dim mySqlAdapter As New MySqlDataAdapter("SELECT " & vbCrLf &
"`item_template`.entry," & vbCrLf &
"`item_template`.class," & vbCrLf &
"`item_template`.subclass," & vbCrLf &
"`item_template`.SoundOverrideSubclass," & vbCrLf &
"`item_template`.Material," & vbCrLf &
"`item_template`.displayid," & vbCrLf &
"`item_template`.InventoryType," & vbCrLf &
"`item_template`.sheath " & vbCrLf &
"FROM `item_template` WHERE entry > 54857;", connectionoverall)

            Dim itemsdbc As New DataTable

            mySqlAdapter.Fill(itemsdbc)

            Label1.Text = "Please Wait..."
            Label1.ForeColor = Color.Yellow

            ' Binding to the grid is also how Button2 gets the table back, through DataSource.
            resultitemname.DataSource = itemsdbc

            ' Pauses the UI thread for two seconds before the status turns to Completed.
            Thread.Sleep(2000)
            Label1.Text = "Completed"
            Label1.ForeColor = Color.Lime

        Catch ex As Exception
            MsgBox(ex.Message)
            Label1.Text = "Failed"
            Label1.ForeColor = Color.Red

        Finally
            ' Runs even when the query fails, so Button2 is enabled after any attempt and Button1
            ' cannot be run again.
            Button2.Enabled = True
            Button1.Enabled = False
        End Try


    End Sub


    ''' <summary>
    ''' Writes the rows that Button1 loaded to item.csv, builds item.csv.dbc from them (the WDBC
    ''' header, then eight 32-bit fields a record in the SELECT's column order, then a one-byte
    ''' string block) and puts it in place as item.dbc.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label2.Text = "Please Wait..."
        Label2.ForeColor = Color.Red
        Try
            ' If Button1's query failed, DataSource is Nothing and the loop below throws, which
            ' the Catch reports as Failed.
            Dim itemsdbc As DataTable = resultitemname.DataSource
            Dim lines As New List(Of String)
            For Each row As DataRow In itemsdbc.Rows
                ' One comma-joined line per row, with no header and no quoting.
                lines.Add(String.Join(",", row.ItemArray))
            Next
            IO.File.WriteAllLines(pathcsv, lines)
            Using dbc As New IO.BinaryWriter(IO.File.Create(pathdbc))
                ' The four characters take one byte each under the writer's default UTF-8
                ' encoding, so the header is 20 bytes: magic, record count, field count, record
                ' size and string block size.
                dbc.Write("WDBC".ToCharArray())
                dbc.Write(CUInt(itemsdbc.Rows.Count))
                dbc.Write(8UI)
                ' Eight fields times four bytes; for example 3 rows give a file of 20 + 3×32 + 1 =
                ' 117 bytes.
                dbc.Write(32UI)
                dbc.Write(1UI)
                For Each row As DataRow In itemsdbc.Rows
                    For Each value In row.ItemArray
                        ' A NULL column arrives as DBNull and CInt throws on it, ending the export
                        ' in the Catch after item.csv has already been written.
                        dbc.Write(CInt(value))
                    Next
                Next
                ' This zero byte is the whole one-byte string block the header declares.
                dbc.Write(CByte(0))
            End Using
            ' Overwrites any existing item.dbc.
            IO.File.Copy(pathdbc, pathdbcitem, True)
            Label2.Text = "Completed"
            Label2.ForeColor = Color.Lime
        Catch ex As Exception
            MsgBox(ex.Message)
            Label2.Text = "Failed"
            Label2.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub InfluenceButton1_Click(sender As Object, e As EventArgs) Handles InfluenceButton1.Click

        If (IO.Directory.Exists(folderpath)) Then
            Process.Start(folderpath)
        Else
            MsgBox(folderpath + vbCrLf + "Folder Doesn't Exist")
        End If
    End Sub

    Private Sub itemdbcform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Button2 stays off until Button1 has bound a table to the grid.
        Button2.Enabled = False

    End Sub
End Class
