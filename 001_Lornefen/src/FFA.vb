' Partial, designer-style Windows Forms form that declares its control fields, a constructor and
' disposal logic. It also holds public state (NumB, NumBT, xident, ntime) and declares the shell32
' ShellExecute entry point. Disposal releases the designer's component container before handing
' off to the base form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FFA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs InitializeComponent first, so the control fields below are populated before the form is
    ''' shown or used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' The container is released only on explicit disposal (disposing True), never from the
            ' finalizer path, and is skipped when no components were created.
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
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' access exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents TIdentifiant As System.Windows.Forms.TextBox
    Friend WithEvents TAdresseC As System.Windows.Forms.TextBox
    Friend WithEvents RPerson2 As System.Windows.Forms.RadioButton
    Friend WithEvents RCais3 As System.Windows.Forms.RadioButton
    Friend WithEvents RCais2 As System.Windows.Forms.RadioButton
    Friend WithEvents RRègle As System.Windows.Forms.RadioButton
    Friend WithEvents RCais1 As System.Windows.Forms.RadioButton
    Friend WithEvents CB2B As System.Windows.Forms.CheckBox
    Friend WithEvents RPerson1 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PièceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CDevise As System.Windows.Forms.ComboBox
    Friend WithEvents NumBorderauTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantAchetéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents TmpAchatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AchatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RMR As System.Windows.Forms.RadioButton
    Friend WithEvents RMRE As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RENR As System.Windows.Forms.RadioButton
    Friend WithEvents RER As System.Windows.Forms.RadioButton

    Public NumB As Integer
    Public NumBT As String
    ''' <summary>
    ''' The alias binds to the ANSI export, so string arguments are marshalled as ANSI text; a
    ''' return value above 32 signals success.
    ''' </summary>
    Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" ( _
     ByVal hWnd As IntPtr, ByVal lpOperation As String, _
     ByVal lpFile As String, ByVal lpParameters As String, _
     ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Object typing means uses are late-bound; xident starts as an empty string and ntime as 1.
    ''' </summary>
    Public xident As Object = ""
    Public ntime As Object = 1

End Class
