' Declares part of a Windows Forms form: a constructor, disposal of designer components, and
' fields for grid columns, currency text boxes, labels, timers and a button. It also holds public
' state, native declarations for ShellExecute and BitBlt, a bitmap, two print documents and two
' Excel worksheet references. The constructor must run InitializeComponent before any control
' field is used.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports System
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Until InitializeComponent runs, every control field below is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone; components may also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these columns' events through Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text boxes named after the EUR, USD, GBP and CHF currency codes.
    ''' </summary>
    Friend WithEvents TextEUR As System.Windows.Forms.TextBox
    Friend WithEvents TextUSD As System.Windows.Forms.TextBox
    Friend WithEvents TextGBP As System.Windows.Forms.TextBox
    Friend WithEvents TextCHF As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Textmrg As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer

    ''' <summary>
    ''' NumB and NumBT are public, so other code can read or set them on an instance of this form.
    ''' </summary>
    Public NumB As Integer
    Public NumBT As String

    ''' <summary>
    ''' ShellExecuteA is the ANSI entry point, so string arguments are marshalled as ANSI; a return
    ''' value above 32 means success.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr

#Region " BitBlt "
    ''' <summary>
    ''' BitBlt copies a pixel rectangle from one device context to another using the raster
    ''' operation in dwRop, and returns False on failure.
    ''' </summary>
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' These fields have no As clause, so they are typed Object and use late binding.
    ''' </summary>
    Public xident = ""
    Public ntime = 1
    Public DIXM = 1
    ''' <summary>
    ''' Dim at class level makes nnb and ll private.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0

#End Region

    Private img As Bitmap

    ''' <summary>
    ''' WithEvents lets PrintPage handlers attach to each print document.
    ''' </summary>
    Private WithEvents pd As PrintDocument
    Private WithEvents pd1 As PrintDocument
    ''' <summary>
    ''' These are public COM worksheet references for Excel automation.
    ''' </summary>
    Public sheetXls1 As Microsoft.Office.Interop.Excel.Worksheet
    Public sheetXls2 As Microsoft.Office.Interop.Excel.Worksheet
End Class
