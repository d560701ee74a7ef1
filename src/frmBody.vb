' Declares part of a designer-generated form: tab, grid, panel, button, label, combo box and text
' box controls declared WithEvents so handlers can attach to them, plus form-level fields for
' image bytes, strings and a memory stream, and a constructor that builds the controls.
Imports MetroFramework
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBody
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents dgvBlotter As System.Windows.Forms.DataGridView
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents dgvPurok As System.Windows.Forms.DataGridView
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtSector As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtLandLiine As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtSmart As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Stays Nothing until assigned, so any reader must check it first.
    ''' </summary>
    Dim arrImage() As Byte
    Dim OldbaragayName As String = ""
    Dim OldProvince As String = ""
    Dim OldMunicipality As String = ""
    ''' <summary>
    ''' Created once with the form and shared by every member that uses it, so its contents and
    ''' position carry over between uses.
    ''' </summary>
    Dim mstream As New MemoryStream()
    ''' <summary>
    ''' Only baragaysetp starts as an empty string; seriesName starts as Nothing.
    ''' </summary>
    Dim seriesName As String, baragaysetp As String = ""

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent assigns them, so it must run
    ''' before any of them is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
