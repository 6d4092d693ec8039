<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBnkMP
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
        Me.TmpBanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TmpBanqueTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpBanqueTableAdapter()
        CType(Me.TmpBanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmpBanqueBindingSource
        '
        Me.TmpBanqueBindingSource.DataMember = "TmpBanque"
        Me.TmpBanqueBindingSource.DataSource = Me.ChangeGDataSet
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
        ReportDataSource1.Value = Me.TmpBanqueBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Lornefen.RBnkMP.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(804, 505)
        Me.ReportViewer1.TabIndex = 0
        '
        'TmpBanqueTableAdapter
        '
        Me.TmpBanqueTableAdapter.ClearBeforeFill = True
        '
        'FBnkMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 505)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FBnkMP"
        Me.Text = "FBnkMP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TmpBanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TmpBanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents TmpBanqueTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpBanqueTableAdapter
End Class
