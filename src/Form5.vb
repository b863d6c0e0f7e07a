Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents FlagsExtra As System.Windows.Forms.Label
    Friend WithEvents ContainerSlots As System.Windows.Forms.Label
    ''' <summary>
    ''' This type name is unqualified, unlike the fully qualified declarations above. It depends on
    ''' Label resolving through the file's and project's imports. If a namespace in scope also
    ''' defines a Label, this field would pick up that type.
    ''' </summary>
    Friend WithEvents Label80 As Label

    ''' <summary>
    ''' This is a private field with the same name as its type. Inside this class, an unqualified
    ''' Point in an expression refers to the field. Qualify the type when you need the structure
    ''' itself.
    ''' </summary>
    Dim Point As Point
    ''' <summary>
    ''' X and Y are private fields that start at zero until something assigns them. Only code inside
    ''' this class can read or change them.
    ''' </summary>
    Dim X, Y As Integer

End Class
