Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares form-level label controls, WithEvents so handlers can attach with Handles, plus a
    ''' point and two integer coordinates held as shared form state.
    ''' </summary>
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents FlagsExtra As System.Windows.Forms.Label
    Friend WithEvents ContainerSlots As System.Windows.Forms.Label
    Friend WithEvents Label80 As Label

    ''' <summary>
    ''' The field's name is the same as its type name.
    ''' </summary>
    Dim Point As Point
    Dim X, Y As Integer

End Class
