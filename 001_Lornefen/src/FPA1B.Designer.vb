<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FPA1B
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TmpachatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TmpachatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmpachatBindingSource
        '
        Me.TmpachatBindingSource.DataMember = "Tmpachat"
        Me.TmpachatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.TmpachatBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Lornefen.RPA1B.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.Size = New System.Drawing.Size(654, 556)
        Me.ReportViewer1.TabIndex = 0
        '
        'TmpachatTableAdapter
        '
        Me.TmpachatTableAdapter.ClearBeforeFill = True
        '
        'FPA1B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 556)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FPA1B"
        Me.Text = "FPA1B"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TmpachatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents TmpachatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter
End Class
