' Declares the designer-generated half of a form: its button and label controls, a set of OleDb
' command, adapter and SQL-string fields, page and row state, and printer control strings. The
' constructor runs InitializeComponent before anything else, and Dispose releases the designer's
' component container before the base form. The escape-prefixed constants are built at compile
' time, and a RawPrinterHelper instance is created with the form so other members can use both.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class POS
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's disposal run even if disposing the container throws.
        Try
            ' The container is only disposed on an explicit Dispose call, and only if it was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses; each control field stays Nothing
    ''' until it is assigned.
    ''' </summary>
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbPage As System.Windows.Forms.Label
    Friend WithEvents txtItem As System.Windows.Forms.Label
    Friend WithEvents txtPrinterN As System.Windows.Forms.TextBox
    Friend WithEvents lbScan As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents lbItem As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbScanItem As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button

	''' <summary>
	''' Three separate command, adapter and SQL-string sets are form-level state, so one query's
	''' objects can stay alive while another set is used.
	''' </summary>
	Dim cmd As New OleDbCommand
	Dim cmd1 As New OleDbCommand
	Dim cmd2 As New OleDbCommand
	Dim da As New OleDbDataAdapter
	Dim da1 As New OleDbDataAdapter
	Dim da2 As New OleDbDataAdapter
	Dim sql As String
	Dim sql1 As String
	Dim sql2 As String
	''' <summary>
	''' Row counter shared across the form, starting at zero.
	''' </summary>
	Dim mRow As Integer = 0
	' declaring a new page
	Private newpage As Boolean = True
	' Control characters
	Public Const eClear As String = vbEsc & "@"
	''' <summary>
	''' The three alignment strings differ only in their final character, the digit '1', '0' or '2'.
	''' </summary>
	Public Const eCentre As String = vbEsc & "a1"
	Public Const eLeft As String = vbEsc & "a0"
	Public Const eRight As String = vbEsc & "a2"
	''' <summary>
	''' Starts with the same two characters as eClear, so that sequence comes before the rest.
	''' </summary>
	Public Const eDrawer As String = vbEsc & "@" & vbEsc & "p" & Chr(0) & Chr(46) & Chr(125)
	''' <summary>
	''' Ends with vbNewLine, so output after it begins on a fresh line.
	''' </summary>
	Public Const eCut As String = vbEsc & "i" & vbNewLine
	Public Const eSmlText As String = vbEsc & "!" & Chr(1)
	Public Const eNmlText As String = vbEsc & "!" & Chr(0)
	''' <summary>
	''' Chr with constant arguments is allowed in a Const expression, so this whole string is fixed
	''' at compile time.
	''' </summary>
	Public Const eInit As String = vbEsc & "!" & Chr(0) & Chr(13) & vbEsc & "c6" & Chr(1) & vbEsc & "R3" & vbCrLf
	Public Const eBigCharOn As String = vbEsc & "!" & "8"
	''' <summary>
	''' Holds the same characters as eNmlText.
	''' </summary>
	Public Const eBigCharOff As String = vbEsc & "!" & Chr(0)
	' Create an instance of the printer helper
	Public prn As New RawPrinterHelper
	Dim PrinterName As String
End Class
