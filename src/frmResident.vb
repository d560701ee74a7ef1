' Declares, as part of a designer-marked partial form class, text boxes for last, given and middle
' names, two search text boxes with three buttons, and private fields for a byte array, a memory
' stream and string values.
Imports MetroFramework
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResident
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label125 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents txtMName As TextBox
    Friend WithEvents txtGivenName As TextBox
    Friend WithEvents txtLName As TextBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label118 As Label
    Friend WithEvents txtSearchName As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Label119 As Label
    Friend WithEvents txtHouseholdSearch As TextBox
    Friend WithEvents Label126 As Label

    Private housholdNumber As String
    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned.
    ''' </summary>
    Private arrImage() As Byte
    ''' <summary>
    ''' No stream is created here, so it is Nothing until assigned.
    ''' </summary>
    Private mstream As System.IO.MemoryStream

    Private mystring As String
    Private result As String()
    Private pattern As String
End Class
