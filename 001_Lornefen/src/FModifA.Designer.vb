Partial Class FModifA
    Inherits System.Windows.Forms.Form

    'NOTE: la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ClientLabel As System.Windows.Forms.Label
        Dim PièceLabel As System.Windows.Forms.Label
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim MontantAchetéLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.PièceTextBox = New System.Windows.Forms.TextBox()
        Me.TDate = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.NumBorderauTextBox = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.MontantAchetéTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.RMR = New System.Windows.Forms.RadioButton()
        Me.RMRE = New System.Windows.Forms.RadioButton()
        Me.RER = New System.Windows.Forms.RadioButton()
        Me.RENR = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CPays = New System.Windows.Forms.ComboBox()
        Me.TPays = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RRègle = New System.Windows.Forms.RadioButton()
        Me.RGain = New System.Windows.Forms.RadioButton()
        Me.RAutre = New System.Windows.Forms.RadioButton()
        Me.RRCession = New System.Windows.Forms.RadioButton()
        Me.Gpays = New System.Windows.Forms.GroupBox()
        Me.TmpachatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TmpachatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TmpachatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DeviseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeviseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmpachatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        Me.DeviseTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        ClientLabel = New System.Windows.Forms.Label()
        PièceLabel = New System.Windows.Forms.Label()
        NumBorderauLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Gpays.SuspendLayout()
        CType(Me.TmpachatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TmpachatBindingNavigator.SuspendLayout()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.BackColor = System.Drawing.Color.White
        ClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClientLabel.Location = New System.Drawing.Point(183, 224)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(153, 24)
        ClientLabel.TabIndex = 125
        ClientLabel.Text = "Nom et Prénom :"
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.BackColor = System.Drawing.Color.White
        PièceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PièceLabel.Location = New System.Drawing.Point(575, 294)
        PièceLabel.Name = "PièceLabel"
        PièceLabel.Size = New System.Drawing.Size(112, 24)
        PièceLabel.TabIndex = 127
        PièceLabel.Text = "N° Passport:"
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.BackColor = System.Drawing.Color.White
        NumBorderauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumBorderauLabel.Location = New System.Drawing.Point(225, 67)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(139, 24)
        NumBorderauLabel.TabIndex = 111
        NumBorderauLabel.Text = "Num Borderau:"
        '
        'NatureDeviseLabel
        '
        NatureDeviseLabel.AutoSize = True
        NatureDeviseLabel.BackColor = System.Drawing.Color.White
        NatureDeviseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NatureDeviseLabel.Location = New System.Drawing.Point(185, 106)
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        NatureDeviseLabel.Size = New System.Drawing.Size(133, 24)
        NatureDeviseLabel.TabIndex = 113
        NatureDeviseLabel.Text = "Nature Devise:"
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.BackColor = System.Drawing.Color.White
        CoursAppliquéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoursAppliquéLabel.Location = New System.Drawing.Point(193, 169)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(146, 24)
        CoursAppliquéLabel.TabIndex = 115
        CoursAppliquéLabel.Text = "Cours Appliqué:"
        '
        'ContreValDHLabel
        '
        ContreValDHLabel.AutoSize = True
        ContreValDHLabel.BackColor = System.Drawing.Color.White
        ContreValDHLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContreValDHLabel.Location = New System.Drawing.Point(193, 195)
        ContreValDHLabel.Name = "ContreValDHLabel"
        ContreValDHLabel.Size = New System.Drawing.Size(135, 24)
        ContreValDHLabel.TabIndex = 117
        ContreValDHLabel.Text = "Contre Val DH:"
        '
        'MontantAchetéLabel
        '
        MontantAchetéLabel.AutoSize = True
        MontantAchetéLabel.BackColor = System.Drawing.Color.White
        MontantAchetéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MontantAchetéLabel.Location = New System.Drawing.Point(193, 141)
        MontantAchetéLabel.Name = "MontantAchetéLabel"
        MontantAchetéLabel.Size = New System.Drawing.Size(147, 24)
        MontantAchetéLabel.TabIndex = 119
        MontantAchetéLabel.Text = "Montant Acheté:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.White
        DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateLabel.ForeColor = System.Drawing.Color.Black
        DateLabel.Location = New System.Drawing.Point(311, 30)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(53, 24)
        DateLabel.TabIndex = 121
        DateLabel.Text = "Date:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Cyan
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(11, 20)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 20)
        Label1.TabIndex = 140
        Label1.Text = "Pays"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ClientTextBox
        '
        Me.ClientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ClientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientTextBox.Location = New System.Drawing.Point(342, 224)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(405, 29)
        Me.ClientTextBox.TabIndex = 126
        '
        'PièceTextBox
        '
        Me.PièceTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PièceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PièceTextBox.Location = New System.Drawing.Point(693, 292)
        Me.PièceTextBox.Name = "PièceTextBox"
        Me.PièceTextBox.Size = New System.Drawing.Size(160, 29)
        Me.PièceTextBox.TabIndex = 128
        '
        'TDate
        '
        Me.TDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Location = New System.Drawing.Point(380, 27)
        Me.TDate.Name = "TDate"
        Me.TDate.ReadOnly = True
        Me.TDate.Size = New System.Drawing.Size(342, 29)
        Me.TDate.TabIndex = 124
        Me.TDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(380, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(194, 29)
        Me.TextBox1.TabIndex = 123
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CDevise
        '
        Me.CDevise.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDevise.FormattingEnabled = True
        Me.CDevise.Location = New System.Drawing.Point(580, 100)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(273, 32)
        Me.CDevise.TabIndex = 122
        '
        'NumBorderauTextBox
        '
        Me.NumBorderauTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumBorderauTextBox.Location = New System.Drawing.Point(737, 138)
        Me.NumBorderauTextBox.Name = "NumBorderauTextBox"
        Me.NumBorderauTextBox.Size = New System.Drawing.Size(105, 29)
        Me.NumBorderauTextBox.TabIndex = 112
        Me.NumBorderauTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumBorderauTextBox.Visible = False
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(322, 103)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.ReadOnly = True
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(252, 29)
        Me.NatureDeviseTextBox.TabIndex = 114
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(390, 161)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(105, 29)
        Me.CoursAppliquéTextBox.TabIndex = 116
        Me.CoursAppliquéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(390, 190)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.ReadOnly = True
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(105, 29)
        Me.ContreValDHTextBox.TabIndex = 118
        Me.ContreValDHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MontantAchetéTextBox
        '
        Me.MontantAchetéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MontantAchetéTextBox.Location = New System.Drawing.Point(390, 129)
        Me.MontantAchetéTextBox.Name = "MontantAchetéTextBox"
        Me.MontantAchetéTextBox.Size = New System.Drawing.Size(105, 29)
        Me.MontantAchetéTextBox.TabIndex = 120
        Me.MontantAchetéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(865, 25)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(447, 29)
        Me.TextBox2.TabIndex = 200
        Me.TextBox2.Text = "Modifier Bordereau Achat"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.RB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1.Location = New System.Drawing.Point(6, 19)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(96, 24)
        Me.RB1.TabIndex = 130
        Me.RB1.TabStop = True
        Me.RB1.Text = "1 Devise"
        Me.RB1.UseVisualStyleBackColor = False
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.RB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2.Location = New System.Drawing.Point(6, 49)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(168, 24)
        Me.RB2.TabIndex = 131
        Me.RB2.TabStop = True
        Me.RB2.Text = "Plusieurs Devises"
        Me.RB2.UseVisualStyleBackColor = False
        '
        'RMR
        '
        Me.RMR.AutoSize = True
        Me.RMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMR.Location = New System.Drawing.Point(18, 19)
        Me.RMR.Name = "RMR"
        Me.RMR.Size = New System.Drawing.Size(54, 24)
        Me.RMR.TabIndex = 134
        Me.RMR.TabStop = True
        Me.RMR.Text = "MR"
        Me.RMR.UseVisualStyleBackColor = True
        '
        'RMRE
        '
        Me.RMRE.AutoSize = True
        Me.RMRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMRE.Location = New System.Drawing.Point(18, 51)
        Me.RMRE.Name = "RMRE"
        Me.RMRE.Size = New System.Drawing.Size(66, 24)
        Me.RMRE.TabIndex = 135
        Me.RMRE.TabStop = True
        Me.RMRE.Text = "MRE"
        Me.RMRE.UseVisualStyleBackColor = True
        '
        'RER
        '
        Me.RER.AutoSize = True
        Me.RER.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RER.Location = New System.Drawing.Point(18, 83)
        Me.RER.Name = "RER"
        Me.RER.Size = New System.Drawing.Size(52, 24)
        Me.RER.TabIndex = 136
        Me.RER.TabStop = True
        Me.RER.Text = "ER"
        Me.RER.UseVisualStyleBackColor = True
        '
        'RENR
        '
        Me.RENR.AutoSize = True
        Me.RENR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RENR.Location = New System.Drawing.Point(18, 115)
        Me.RENR.Name = "RENR"
        Me.RENR.Size = New System.Drawing.Size(64, 24)
        Me.RENR.TabIndex = 137
        Me.RENR.TabStop = True
        Me.RENR.Text = "ENR"
        Me.RENR.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Controls.Add(Me.RB2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(157, 86)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RMR)
        Me.GroupBox2.Controls.Add(Me.RMRE)
        Me.GroupBox2.Controls.Add(Me.RENR)
        Me.GroupBox2.Controls.Add(Me.RER)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(97, 159)
        Me.GroupBox2.TabIndex = 139
        Me.GroupBox2.TabStop = False
        '
        'CPays
        '
        Me.CPays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPays.FormattingEnabled = True
        Me.CPays.Location = New System.Drawing.Point(271, 17)
        Me.CPays.Name = "CPays"
        Me.CPays.Size = New System.Drawing.Size(250, 28)
        Me.CPays.TabIndex = 142
        '
        'TPays
        '
        Me.TPays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPays.Location = New System.Drawing.Point(56, 16)
        Me.TPays.Name = "TPays"
        Me.TPays.Size = New System.Drawing.Size(209, 26)
        Me.TPays.TabIndex = 141
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RRègle)
        Me.GroupBox3.Controls.Add(Me.RGain)
        Me.GroupBox3.Controls.Add(Me.RAutre)
        Me.GroupBox3.Controls.Add(Me.RRCession)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 419)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(530, 120)
        Me.GroupBox3.TabIndex = 143
        Me.GroupBox3.TabStop = False
        '
        'RRègle
        '
        Me.RRègle.AutoSize = True
        Me.RRègle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RRègle.ForeColor = System.Drawing.Color.Black
        Me.RRègle.Location = New System.Drawing.Point(14, 84)
        Me.RRègle.Name = "RRègle"
        Me.RRègle.Size = New System.Drawing.Size(318, 20)
        Me.RRègle.TabIndex = 3
        Me.RRègle.TabStop = True
        Me.RRègle.Text = "Réglement d'exportation de Marchandises"
        Me.RRègle.UseVisualStyleBackColor = True
        '
        'RGain
        '
        Me.RGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RGain.ForeColor = System.Drawing.Color.Black
        Me.RGain.Location = New System.Drawing.Point(145, 19)
        Me.RGain.Name = "RGain"
        Me.RGain.Size = New System.Drawing.Size(326, 55)
        Me.RGain.TabIndex = 2
        Me.RGain.TabStop = True
        Me.RGain.Text = "Gains obtenus dans le cadre de competitions sportives, jeux,prix litteraires, art" & _
    "istiques ou scientifiques"
        Me.RGain.UseVisualStyleBackColor = True
        '
        'RAutre
        '
        Me.RAutre.AutoSize = True
        Me.RAutre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAutre.ForeColor = System.Drawing.Color.Black
        Me.RAutre.Location = New System.Drawing.Point(14, 53)
        Me.RAutre.Name = "RAutre"
        Me.RAutre.Size = New System.Drawing.Size(70, 20)
        Me.RAutre.TabIndex = 1
        Me.RAutre.TabStop = True
        Me.RAutre.Text = "Autres"
        Me.RAutre.UseVisualStyleBackColor = True
        '
        'RRCession
        '
        Me.RRCession.AutoSize = True
        Me.RRCession.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RRCession.ForeColor = System.Drawing.Color.Black
        Me.RRCession.Location = New System.Drawing.Point(14, 21)
        Me.RRCession.Name = "RRCession"
        Me.RRCession.Size = New System.Drawing.Size(118, 20)
        Me.RRCession.TabIndex = 0
        Me.RRCession.TabStop = True
        Me.RRCession.Text = "Rétrocession"
        Me.RRCession.UseVisualStyleBackColor = True
        '
        'Gpays
        '
        Me.Gpays.Controls.Add(Me.CPays)
        Me.Gpays.Controls.Add(Me.TPays)
        Me.Gpays.Controls.Add(Label1)
        Me.Gpays.Location = New System.Drawing.Point(18, 371)
        Me.Gpays.Name = "Gpays"
        Me.Gpays.Size = New System.Drawing.Size(530, 51)
        Me.Gpays.TabIndex = 144
        Me.Gpays.TabStop = False
        Me.Gpays.Visible = False
        '
        'TmpachatBindingNavigator
        '
        Me.TmpachatBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TmpachatBindingNavigator.BindingSource = Me.TmpachatBindingSource
        Me.TmpachatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TmpachatBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TmpachatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TmpachatBindingNavigatorSaveItem})
        Me.TmpachatBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TmpachatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TmpachatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TmpachatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TmpachatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TmpachatBindingNavigator.Name = "TmpachatBindingNavigator"
        Me.TmpachatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TmpachatBindingNavigator.Size = New System.Drawing.Size(1346, 25)
        Me.TmpachatBindingNavigator.TabIndex = 145
        Me.TmpachatBindingNavigator.Text = "BindingNavigator1"
        Me.TmpachatBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TmpachatBindingNavigatorSaveItem
        '
        Me.TmpachatBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TmpachatBindingNavigatorSaveItem.Name = "TmpachatBindingNavigatorSaveItem"
        Me.TmpachatBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TmpachatBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'TmpachatBindingSource
        '
        Me.TmpachatBindingSource.DataMember = "Tmpachat"
        Me.TmpachatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'DeviseBindingSource
        '
        Me.DeviseBindingSource.DataMember = "devise"
        Me.DeviseBindingSource.DataSource = Me.ChangeGDataSet
        '
        'DeviseDataGridView
        '
        Me.DeviseDataGridView.AllowUserToAddRows = False
        Me.DeviseDataGridView.AllowUserToDeleteRows = False
        Me.DeviseDataGridView.AutoGenerateColumns = False
        Me.DeviseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn47})
        Me.DeviseDataGridView.DataSource = Me.DeviseBindingSource
        Me.DeviseDataGridView.Location = New System.Drawing.Point(865, 61)
        Me.DeviseDataGridView.Name = "DeviseDataGridView"
        Me.DeviseDataGridView.ReadOnly = True
        Me.DeviseDataGridView.RowTemplate.Height = 23
        Me.DeviseDataGridView.Size = New System.Drawing.Size(447, 445)
        Me.DeviseDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Code"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn56.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "AchatJ"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn57.HeaderText = "AchatJ"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "VenteJ"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn58.HeaderText = "VenteJ"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Caisse"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn47.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'TmpachatTableAdapter
        '
        Me.TmpachatTableAdapter.ClearBeforeFill = True
        '
        'DeviseTableAdapter
        '
        Me.DeviseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchatErrTableAdapter = Nothing
        Me.TableAdapterManager.AchatTableAdapter = Nothing
        Me.TableAdapterManager.AttijaTableAdapter = Nothing
        Me.TableAdapterManager.AttijTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BanqueMarTableAdapter = Nothing
        Me.TableAdapterManager.BanqueTableAdapter = Nothing
        Me.TableAdapterManager.C30jTableAdapter = Nothing
        Me.TableAdapterManager.CaisseTableAdapter = Nothing
        Me.TableAdapterManager.CédantsTableAdapter = Nothing
        Me.TableAdapterManager.ChequeTableAdapter = Nothing
        Me.TableAdapterManager.CirculaireTableAdapter = Nothing
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.CodeBnkTableAdapter = Nothing
        Me.TableAdapterManager.CodeDeviceTableAdapter = Nothing
        Me.TableAdapterManager.CourbesTableAdapter = Nothing
        Me.TableAdapterManager.CoursJ18VALRILINTableAdapter = Nothing
        Me.TableAdapterManager.CoursJGTableAdapter = Nothing
        Me.TableAdapterManager.CoursJTableAdapter = Nothing
        Me.TableAdapterManager.defautTableAdapter = Nothing
        Me.TableAdapterManager.deviseTableAdapter = Me.DeviseTableAdapter
        Me.TableAdapterManager.DotationTableAdapter = Nothing
        Me.TableAdapterManager.DotGFTableAdapter = Nothing
        Me.TableAdapterManager.DotGTableAdapter = Nothing
        Me.TableAdapterManager.DVJTableAdapter = Nothing
        Me.TableAdapterManager.EjournalTableAdapter = Nothing
        Me.TableAdapterManager.EMensuelTableAdapter = Nothing
        Me.TableAdapterManager.etablisTableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation1TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation2TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation3TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation4TableAdapter = Nothing
        Me.TableAdapterManager.EtatRecapulatTableAdapter = Nothing
        Me.TableAdapterManager.fichstokTableAdapter = Nothing
        Me.TableAdapterManager.JournalErrTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.ListeNoireTableAdapter = Nothing
        Me.TableAdapterManager.NbreTableAdapter = Nothing
        Me.TableAdapterManager.PartTableAdapter = Nothing
        Me.TableAdapterManager.PaysTableAdapter = Nothing
        Me.TableAdapterManager.RecapTableAdapter = Nothing
        Me.TableAdapterManager.ReleveATableAdapter = Nothing
        Me.TableAdapterManager.ReleveBnkTableAdapter = Nothing
        Me.TableAdapterManager.ReleveVTableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelAch0TableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelAchTableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelVent0TableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelVentTableAdapter = Nothing
        Me.TableAdapterManager.SuivDevTableAdapter = Nothing
        Me.TableAdapterManager.Table_des_erreursTableAdapter = Nothing
        Me.TableAdapterManager.TmpachatTableAdapter = Me.TmpachatTableAdapter
        Me.TableAdapterManager.TmpBanqueTableAdapter = Nothing
        Me.TableAdapterManager.tmpDCTableAdapter = Nothing
        Me.TableAdapterManager.tmpdeviseTableAdapter = Nothing
        Me.TableAdapterManager.tmpDTableAdapter = Nothing
        Me.TableAdapterManager.TmpventeTableAdapter = Nothing
        Me.TableAdapterManager.TOTDVJTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.utilisatTableAdapter = Nothing
        Me.TableAdapterManager.validcaisseTableAdapter = Nothing
        Me.TableAdapterManager.VenteErrTableAdapter = Nothing
        Me.TableAdapterManager.VenteTableAdapter = Nothing
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(717, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 53)
        Me.Button1.TabIndex = 132
        Me.Button1.Text = "Enregistrer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(677, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(176, 50)
        Me.Button2.TabIndex = 133
        Me.Button2.Text = "Enregistrer Tout"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(18, 285)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 50)
        Me.Button3.TabIndex = 146
        Me.Button3.Text = "Imprimer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(1222, 515)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 50)
        Me.Button5.TabIndex = 189
        Me.Button5.Text = "Fermer"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'FModifA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1346, 797)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DeviseDataGridView)
        Me.Controls.Add(Me.TmpachatBindingNavigator)
        Me.Controls.Add(Me.Gpays)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ClientLabel)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(PièceLabel)
        Me.Controls.Add(Me.PièceTextBox)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CDevise)
        Me.Controls.Add(NumBorderauLabel)
        Me.Controls.Add(Me.NumBorderauTextBox)
        Me.Controls.Add(NatureDeviseLabel)
        Me.Controls.Add(Me.NatureDeviseTextBox)
        Me.Controls.Add(CoursAppliquéLabel)
        Me.Controls.Add(Me.CoursAppliquéTextBox)
        Me.Controls.Add(ContreValDHLabel)
        Me.Controls.Add(Me.ContreValDHTextBox)
        Me.Controls.Add(MontantAchetéLabel)
        Me.Controls.Add(Me.MontantAchetéTextBox)
        Me.Controls.Add(DateLabel)
        Me.Name = "FModifA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FModifA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Gpays.ResumeLayout(False)
        Me.Gpays.PerformLayout()
        CType(Me.TmpachatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TmpachatBindingNavigator.ResumeLayout(False)
        Me.TmpachatBindingNavigator.PerformLayout()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RRègle As System.Windows.Forms.RadioButton
    Public WithEvents RGain As System.Windows.Forms.RadioButton
    Friend WithEvents RAutre As System.Windows.Forms.RadioButton
    Friend WithEvents RRCession As System.Windows.Forms.RadioButton
    Friend WithEvents CPays As System.Windows.Forms.ComboBox
    Friend WithEvents TPays As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RMR As System.Windows.Forms.RadioButton
    Friend WithEvents RMRE As System.Windows.Forms.RadioButton
    Friend WithEvents RENR As System.Windows.Forms.RadioButton
    Friend WithEvents RER As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpays As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PièceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TDate As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CDevise As System.Windows.Forms.ComboBox
    Friend WithEvents NumBorderauTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantAchetéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents TmpachatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TmpachatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TmpachatBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TmpachatBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeviseTableAdapter As Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter
    Friend WithEvents DeviseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeviseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
