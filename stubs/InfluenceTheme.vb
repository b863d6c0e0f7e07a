' Stand-in for the third-party Influence theme controls (no registry serves them): plain
' Windows Forms controls with only the members that the program's forms use.

''' <summary>Docked frame that draws a title bar with close and, optionally, minimize boxes.</summary>
Public Class InfluenceTheme
    Inherits ContainerControl

    Private Const TitleHeight As Integer = 30
    Public Property CloseButtonExitsApp As Boolean
    Public Property MinimizeButton As Boolean = True

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        Padding = New Padding(0, TitleHeight, 0, 0)
    End Sub

    Private ReadOnly Property CloseBox As Rectangle
        Get
            Return New Rectangle(Width - 30, 5, 22, 20)
        End Get
    End Property

    Private ReadOnly Property MinimizeBox As Rectangle
        Get
            Return New Rectangle(Width - 56, 5, 22, 20)
        End Get
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using brush As New SolidBrush(ForeColor)
            e.Graphics.DrawString(Text, Font, brush, 8, 8)
            e.Graphics.DrawString("X", Font, brush, CloseBox.X + 6, CloseBox.Y + 3)
            If MinimizeButton Then e.Graphics.DrawString("_", Font, brush, MinimizeBox.X + 6, MinimizeBox.Y + 1)
        End Using
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dim form As Form = FindForm()
        If CloseBox.Contains(e.Location) Then
            If CloseButtonExitsApp Then Application.Exit() Else form.Close()
        ElseIf MinimizeButton AndAlso MinimizeBox.Contains(e.Location) Then
            form.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub
End Class

''' <summary>Button whose TextAlignment places its text.</summary>
Public Class InfluenceButton
    Inherits Button

    Public Property TextAlignment As StringAlignment
        Get
            Return If(TextAlign = ContentAlignment.MiddleLeft, StringAlignment.Near, If(TextAlign = ContentAlignment.MiddleRight, StringAlignment.Far, StringAlignment.Center))
        End Get
        Set(value As StringAlignment)
            TextAlign = If(value = StringAlignment.Near, ContentAlignment.MiddleLeft, If(value = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleCenter))
        End Set
    End Property
End Class

''' <summary>Text box that accepts a transparent BackColor; TextAlignment places its text.</summary>
Public Class InfluenceTextBox
    Inherits TextBox

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Public Property TextAlignment As HorizontalAlignment
        Get
            Return TextAlign
        End Get
        Set(value As HorizontalAlignment)
            TextAlign = value
        End Set
    End Property
End Class

''' <summary>Check box whose CheckedChanged passes only the sender.</summary>
Public Class InfluenceCheckBox
    Inherits CheckBox

    Public Shadows Event CheckedChanged(sender As Object)

    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        MyBase.OnCheckedChanged(e)
        RaiseEvent CheckedChanged(Me)
    End Sub
End Class

''' <summary>Drop-down list of fixed items.</summary>
Public Class InfluenceComboBox
    Inherits ComboBox

    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDownList
    End Sub
End Class
