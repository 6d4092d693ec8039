' Declares the designer-managed half of a Windows Forms form, holding every control, a
' typed-dataset table adapter manager, a timer and a print document as WithEvents fields, so
' handlers written with Handles clauses attach when a field is assigned. The DesignerGenerated
' attribute lets the compiler call InitializeComponent from a default constructor. The class also
' keeps public and private numbers, strings and untyped two-dimensional arrays as form-wide state
' that other code reads and writes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FModifV
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The manager coordinates saving changes through the dataset's table adapters; like every
    ''' field here it stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' These navigator items act on whatever BindingSource their navigator is bound to, so adding,
    ''' deleting or moving through them changes that source's current row.
    ''' </summary>
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RCIM As System.Windows.Forms.RadioButton
    Friend WithEvents RCNI As System.Windows.Forms.RadioButton
    Friend WithEvents RPass As System.Windows.Forms.RadioButton
    Friend WithEvents ListClient As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TRefDate As System.Windows.Forms.TextBox
    Friend WithEvents TRef As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TMDot As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TmpAchatDataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The numbers in these column names do not match the order they are declared in, and
    ''' declaration order has no effect on where a column appears in the grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeviseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantVenduTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The timer raises Tick on the UI thread only while it is enabled.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Calling Print on this document raises PrintPage once per page until the handler reports no
    ''' more pages.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Public fields let other forms set values before the form is shown; numeric fields start at
    ''' zero and strings start as Nothing.
    ''' </summary>
    Public NumB As Integer
    Public NumBT As String
    Public Mt1 As Double
    Public Mt2 As Double
    Public Mt3 As Double
    Public CV1 As Double
    Public CV2 As Double
    Public CV3 As Double
    ''' <summary>
    ''' These private fields are reachable only from inside this class.
    ''' </summary>
    Private xcd1 As String
    Private xcd2 As String
    Private xcd3 As String
    Private xmt1 As Double
    Private xmt2 As Double
    Private xcv1 As Double
    Private xcv2 As Double
    ''' <summary>
    ''' With no As clause these arrays hold Object elements and stay Nothing until ReDim sizes them,
    ''' so indexing them earlier throws a NullReferenceException.
    ''' </summary>
    Public TABT(,)
    Public tabvente(,)
End Class
