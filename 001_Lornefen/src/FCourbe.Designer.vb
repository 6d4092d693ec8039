<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCourbe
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.CourbesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CourbesTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.CourbesTableAdapter()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CourbesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CourbesBindingSource
        '
        Me.CourbesBindingSource.DataMember = "Courbes"
        Me.CourbesBindingSource.DataSource = Me.ChangeGDataSet
        '
        'CourbesTableAdapter
        '
        Me.CourbesTableAdapter.ClearBeforeFill = True
        '
        'Chart1
        '
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.DataSource = Me.CourbesBindingSource
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(10, 10)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 3
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.RoyalBlue
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.XValueMember = "Mois"
        Series1.YValueMembers = "Mois5"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 3
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.DarkOrange
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Series2.XValueMember = "Mois"
        Series2.YValueMembers = "Mois9"
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 3
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.ForestGreen
        Series3.Legend = "Legend1"
        Series3.Name = "Series3"
        Series3.XValueMember = "Mois"
        Series3.YValueMembers = "Mois1"
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(860, 310)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        Title1.Name = "Title1"
        Title1.Text = "Achats"
        Me.Chart1.Titles.Add(Title1)
        '
        'Chart2
        '
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.Name = "ChartArea2"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Me.Chart2.DataSource = Me.CourbesBindingSource
        Legend2.Name = "Legend2"
        Me.Chart2.Legends.Add(Legend2)
        Me.Chart2.Location = New System.Drawing.Point(10, 330)
        Me.Chart2.Name = "Chart2"
        Series4.BorderWidth = 3
        Series4.ChartArea = "ChartArea2"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.RoyalBlue
        Series4.Legend = "Legend2"
        Series4.Name = "Series4"
        Series4.XValueMember = "Mois"
        Series4.YValueMembers = "Mois8"
        Me.Chart2.Series.Add(Series4)
        Series5.BorderWidth = 3
        Series5.ChartArea = "ChartArea2"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.DarkOrange
        Series5.Legend = "Legend2"
        Series5.Name = "Series5"
        Series5.XValueMember = "Mois"
        Series5.YValueMembers = "Mois12"
        Me.Chart2.Series.Add(Series5)
        Series6.BorderWidth = 3
        Series6.ChartArea = "ChartArea2"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.ForestGreen
        Series6.Legend = "Legend2"
        Series6.Name = "Series6"
        Series6.XValueMember = "Mois"
        Series6.YValueMembers = "Mois4"
        Me.Chart2.Series.Add(Series6)
        Me.Chart2.Size = New System.Drawing.Size(860, 310)
        Me.Chart2.TabIndex = 1
        Me.Chart2.Text = "Chart2"
        Title2.Name = "Title2"
        Title2.Text = "Ventes"
        Me.Chart2.Titles.Add(Title2)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(890, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 60)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(890, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(890, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(890, 230)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 60)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(890, 290)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(890, 350)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(260, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(890, 440)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(260, 60)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(890, 500)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(260, 20)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(890, 560)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(260, 20)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Label9"
        '
        'FCourbe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1160, 650)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart1)
        Me.Name = "FCourbe"
        Me.Text = "Courbes"
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CourbesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents CourbesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CourbesTableAdapter As Lornefen.ChangeGDataSetTableAdapters.CourbesTableAdapter
End Class
