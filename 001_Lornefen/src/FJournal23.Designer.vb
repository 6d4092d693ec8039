<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FJournal23
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ChangeGDataSet1 = New Lornefen.ChangeGDataSet()
        Me.TmpachatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TmpachatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        CType(Me.ChangeGDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.TmpachatBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Lornefen.RJournal24.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1210, 574)
        Me.ReportViewer1.TabIndex = 0
        '
        'ChangeGDataSet1
        '
        Me.ChangeGDataSet1.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TmpachatBindingSource
        '
        Me.TmpachatBindingSource.DataMember = "Tmpachat"
        Me.TmpachatBindingSource.DataSource = Me.ChangeGDataSet1
        '
        'TmpachatTableAdapter
        '
        Me.TmpachatTableAdapter.ClearBeforeFill = True
        '
        'FJournal23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1210, 574)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FJournal23"
        Me.Text = "FJournal23"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ChangeGDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TmpachatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeGDataSet1 As Lornefen.ChangeGDataSet
    Friend WithEvents TmpachatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter
End Class
