' Designer part of a Windows Forms form: the constructor builds the controls through
' InitializeComponent, and Dispose releases the components container, then always hands off to the
' base form. The fields hold the form's controls and some numeric and untyped state.
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only a disposing call touches the container; a finalizer call skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CBan As System.Windows.Forms.ComboBox
    Friend WithEvents Tan As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TDate1 As System.Windows.Forms.TextBox
    Friend WithEvents DT2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TDate2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

    Public NumB As Integer
    Public NumBT As String
    Dim cnt = 0
    ''' <summary>
    ''' With no type clause this is Object, starting as Nothing.
    ''' </summary>
    Dim dir1
    Dim ff
    ''' <summary>
    ''' VB array bounds are upper indexes, so tabMt holds 9 values, 0 to 8.
    ''' </summary>
    Dim tabMt(8) As Double
    Public NbreJ As Integer
    ''' <summary>
    ''' 366 slots, indexes 0 to 365.
    ''' </summary>
    Dim tabCAN(365) As Double

End Class
