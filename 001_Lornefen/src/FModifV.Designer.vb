Partial Class FModifV
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ClientLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Dim PièceLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim MontantAchetéLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FModifV))
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VenteDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.VenteTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.VenteTableAdapter()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TReste = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMR = New System.Windows.Forms.RadioButton()
        Me.CPassE = New System.Windows.Forms.CheckBox()
        Me.CMineur = New System.Windows.Forms.CheckBox()
        Me.CRachat = New System.Windows.Forms.CheckBox()
        Me.TPass = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmpAchatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        Me.TCNI = New System.Windows.Forms.TextBox()
        Me.TmpAchatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.REmigre = New System.Windows.Forms.RadioButton()
        Me.RMission = New System.Windows.Forms.RadioButton()
        Me.RDepartS = New System.Windows.Forms.RadioButton()
        Me.RDotT = New System.Windows.Forms.RadioButton()
        Me.DeviseBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RMRE = New System.Windows.Forms.RadioButton()
        Me.RENR = New System.Windows.Forms.RadioButton()
        Me.RER = New System.Windows.Forms.RadioButton()
        Me.TAdresse = New System.Windows.Forms.TextBox()
        Me.TDate = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.NumBorderauTextBox = New System.Windows.Forms.TextBox()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.Gpays = New System.Windows.Forms.GroupBox()
        Me.CPays = New System.Windows.Forms.ComboBox()
        Me.TPays = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.DeviseTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RCIM = New System.Windows.Forms.RadioButton()
        Me.RCNI = New System.Windows.Forms.RadioButton()
        Me.RPass = New System.Windows.Forms.RadioButton()
        Me.ListClient = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TRefDate = New System.Windows.Forms.TextBox()
        Me.TRef = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.TMDot = New System.Windows.Forms.TextBox()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.TmpAchatDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.DeviseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        ClientLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        NumBorderauLabel = New System.Windows.Forms.Label()
        PièceLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpAchatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Gpays.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TmpAchatDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeviseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.BackColor = System.Drawing.Color.White
        ClientLabel.Location = New System.Drawing.Point(339, 327)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(36, 13)
        ClientLabel.TabIndex = 209
        ClientLabel.Text = "Client:"
        ClientLabel.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Turquoise
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label1.Location = New System.Drawing.Point(11, 20)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(39, 17)
        Label1.TabIndex = 140
        Label1.Text = "Pays"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label2.Location = New System.Drawing.Point(327, 273)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(58, 15)
        Label2.TabIndex = 220
        Label2.Text = "Passport:"
        Label2.Visible = False
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(560, 187)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(49, 17)
        Label5.TabIndex = 235
        Label5.Text = "Reste:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(338, 298)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(28, 13)
        Label3.TabIndex = 222
        Label3.Text = "CNI:"
        Label3.Visible = False
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.BackColor = System.Drawing.Color.White
        NumBorderauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NumBorderauLabel.Location = New System.Drawing.Point(298, 118)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(104, 17)
        NumBorderauLabel.TabIndex = 195
        NumBorderauLabel.Text = "Num Borderau:"
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.BackColor = System.Drawing.Color.White
        PièceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        PièceLabel.Location = New System.Drawing.Point(288, 351)
        PièceLabel.Name = "PièceLabel"
        PièceLabel.Size = New System.Drawing.Size(115, 15)
        PièceLabel.TabIndex = 211
        PièceLabel.Text = "Résidence Actuelle:"
        PièceLabel.Visible = False
        '
        'NatureDeviseLabel
        '
        NatureDeviseLabel.AutoSize = True
        NatureDeviseLabel.BackColor = System.Drawing.Color.White
        NatureDeviseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NatureDeviseLabel.Location = New System.Drawing.Point(212, 157)
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        NatureDeviseLabel.Size = New System.Drawing.Size(102, 17)
        NatureDeviseLabel.TabIndex = 197
        NatureDeviseLabel.Text = "Nature Devise:"
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.BackColor = System.Drawing.Color.White
        CoursAppliquéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        CoursAppliquéLabel.Location = New System.Drawing.Point(288, 212)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(108, 17)
        CoursAppliquéLabel.TabIndex = 199
        CoursAppliquéLabel.Text = "Cours Appliqué:"
        '
        'ContreValDHLabel
        '
        ContreValDHLabel.AutoSize = True
        ContreValDHLabel.BackColor = System.Drawing.Color.White
        ContreValDHLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        ContreValDHLabel.Location = New System.Drawing.Point(297, 244)
        ContreValDHLabel.Name = "ContreValDHLabel"
        ContreValDHLabel.Size = New System.Drawing.Size(102, 17)
        ContreValDHLabel.TabIndex = 201
        ContreValDHLabel.Text = "Contre Val DH:"
        '
        'MontantAchetéLabel
        '
        MontantAchetéLabel.AutoSize = True
        MontantAchetéLabel.BackColor = System.Drawing.Color.White
        MontantAchetéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MontantAchetéLabel.Location = New System.Drawing.Point(288, 186)
        MontantAchetéLabel.Name = "MontantAchetéLabel"
        MontantAchetéLabel.Size = New System.Drawing.Size(108, 17)
        MontantAchetéLabel.TabIndex = 203
        MontantAchetéLabel.Text = "Montant Vendu:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.White
        DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DateLabel.ForeColor = System.Drawing.Color.Black
        DateLabel.Location = New System.Drawing.Point(338, 81)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(42, 17)
        DateLabel.TabIndex = 205
        DateLabel.Text = "Date:"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Pièce"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Pièce"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "NatureDevise"
        Me.DataGridViewTextBoxColumn27.HeaderText = "NatureDevise"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Client"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "NatureDotation"
        Me.DataGridViewTextBoxColumn28.HeaderText = "NatureDotation"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "DateO"
        Me.DataGridViewTextBoxColumn38.HeaderText = "DateO"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'VenteDataGridView
        '
        Me.VenteDataGridView.AutoGenerateColumns = False
        Me.VenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58})
        Me.VenteDataGridView.DataSource = Me.VenteBindingSource
        Me.VenteDataGridView.Location = New System.Drawing.Point(46, 604)
        Me.VenteDataGridView.Name = "VenteDataGridView"
        Me.VenteDataGridView.Size = New System.Drawing.Size(694, 220)
        Me.VenteDataGridView.TabIndex = 193
        Me.VenteDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Opération"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Opération"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "NumBorderau"
        Me.DataGridViewTextBoxColumn24.HeaderText = "NumBorderau"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "CodeD"
        Me.DataGridViewTextBoxColumn74.HeaderText = "CodeD"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn29.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MontantVendu"
        Me.DataGridViewTextBoxColumn37.HeaderText = "MontantVendu"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MontantAcheté"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MontantAcheté"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn31.HeaderText = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "ContreValDH"
        Me.DataGridViewTextBoxColumn32.HeaderText = "ContreValDH"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Cédants"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Cédants"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "NatDotation"
        Me.DataGridViewTextBoxColumn35.HeaderText = "NatDotation"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "CodeDot"
        Me.DataGridViewTextBoxColumn36.HeaderText = "CodeDot"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Caisseinit"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Caisseinit"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Lieu"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Lieu"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Autorite"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Autorite"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Nationalite"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Nationalite"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Pays"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Pays"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Utilisateur"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "NR"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "NR"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Rachat"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Rachat"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Visible = False
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Heure"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "CoursA"
        Me.DataGridViewTextBoxColumn49.HeaderText = "CoursA"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Mineur"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Mineur"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "CNI"
        Me.DataGridViewTextBoxColumn51.HeaderText = "CNI"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "CND"
        Me.DataGridViewTextBoxColumn52.HeaderText = "CND"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "NID"
        Me.DataGridViewTextBoxColumn53.HeaderText = "NID"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "RAN"
        Me.DataGridViewTextBoxColumn54.HeaderText = "RAN"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "RAD"
        Me.DataGridViewTextBoxColumn55.HeaderText = "RAD"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "NumBT"
        Me.DataGridViewTextBoxColumn56.HeaderText = "NumBT"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "CodePays"
        Me.DataGridViewTextBoxColumn57.HeaderText = "CodePays"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Adresse"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'VenteBindingSource
        '
        Me.VenteBindingSource.DataMember = "Vente"
        Me.VenteBindingSource.DataSource = Me.ChangeGDataSet
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VenteTableAdapter
        '
        Me.VenteTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Pays"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Pays"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Visible = False
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "Adresse"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Visible = False
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "Utilisateur"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Visible = False
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Nationalite"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Nationalite"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Visible = False
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "Vendu"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Vendu"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Visible = False
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Autorite"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Autorite"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Visible = False
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Visible = False
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "Lieu"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Lieu"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Visible = False
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Visible = False
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "DateV"
        Me.DataGridViewTextBoxColumn86.HeaderText = "DateV"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Visible = False
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Caisseinit"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Caisseinit"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Visible = False
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "NumBT"
        Me.DataGridViewTextBoxColumn94.HeaderText = "NumBT"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Visible = False
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "Rachat"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Rachat"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Visible = False
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "NatureMR"
        Me.DataGridViewTextBoxColumn95.HeaderText = "NatureMR"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Visible = False
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "DImpD"
        Me.DataGridViewTextBoxColumn93.HeaderText = "DImpD"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Visible = False
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "CodePays"
        Me.DataGridViewTextBoxColumn96.HeaderText = "CodePays"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Visible = False
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "DImpN"
        Me.DataGridViewTextBoxColumn92.HeaderText = "DImpN"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Visible = False
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "Heure"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Visible = False
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "NID"
        Me.DataGridViewTextBoxColumn91.HeaderText = "NID"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Visible = False
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "CoursV"
        Me.DataGridViewTextBoxColumn89.HeaderText = "CoursV"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Visible = False
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "CoursA"
        Me.DataGridViewTextBoxColumn90.HeaderText = "CoursA"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Caisse3"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Caisse3"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Caisse4"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Caisse4"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Caisse2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Caisse2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Utilisat"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Utilisat"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Caisse1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Caisse1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VenteClientèle"
        Me.DataGridViewTextBoxColumn7.HeaderText = "VenteClientèle"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CaisseFin"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CaisseFin"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Devise"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Devise"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CaisseIni"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CaisseIni"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DateJ"
        Me.DataGridViewTextBoxColumn17.HeaderText = "DateJ"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'TReste
        '
        Me.TReste.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TReste.Location = New System.Drawing.Point(615, 184)
        Me.TReste.Name = "TReste"
        Me.TReste.Size = New System.Drawing.Size(105, 23)
        Me.TReste.TabIndex = 234
        Me.TReste.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "VenteJ"
        Me.DataGridViewTextBoxColumn20.HeaderText = "VenteJ"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AchatJ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "AchatJ"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = Global.Lornefen.My.Resources.Resources.ocean
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.Image = Global.Lornefen.My.Resources.Resources.Fermer
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(1280, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(57, 37)
        Me.Button4.TabIndex = 230
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.Image = Global.Lornefen.My.Resources.Resources.SaveFF
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.Location = New System.Drawing.Point(563, 536)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 50)
        Me.Button2.TabIndex = 217
        Me.Button2.Text = "Enregistrer Tout"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Code"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.Image = Global.Lornefen.My.Resources.Resources.SaveFF
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.Location = New System.Drawing.Point(563, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 50)
        Me.Button1.TabIndex = 216
        Me.Button1.Text = "Enregistrer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VenteInter"
        Me.DataGridViewTextBoxColumn6.HeaderText = "VenteInter"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Image = Global.Lornefen.My.Resources.Resources.Print
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.Location = New System.Drawing.Point(46, 310)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 50)
        Me.Button3.TabIndex = 215
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AchatInter"
        Me.DataGridViewTextBoxColumn5.HeaderText = "AchatInter"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AchatClientèle"
        Me.DataGridViewTextBoxColumn4.HeaderText = "AchatClientèle"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Valeur"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Valeur"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DeviseDataGridView
        '
        Me.DeviseDataGridView.AllowUserToAddRows = False
        Me.DeviseDataGridView.AutoGenerateColumns = False
        Me.DeviseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DeviseDataGridView.DataSource = Me.DeviseBindingSource
        Me.DeviseDataGridView.Location = New System.Drawing.Point(890, 78)
        Me.DeviseDataGridView.Name = "DeviseDataGridView"
        Me.DeviseDataGridView.Size = New System.Drawing.Size(447, 336)
        Me.DeviseDataGridView.TabIndex = 233
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Formule"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Formule"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DeviseBindingSource
        '
        Me.DeviseBindingSource.DataMember = "devise"
        Me.DeviseBindingSource.DataSource = Me.ChangeGDataSet
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "DateO"
        Me.DataGridViewTextBoxColumn76.HeaderText = "DateO"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'RMR
        '
        Me.RMR.AutoSize = True
        Me.RMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RMR.Location = New System.Drawing.Point(18, 19)
        Me.RMR.Name = "RMR"
        Me.RMR.Size = New System.Drawing.Size(52, 24)
        Me.RMR.TabIndex = 134
        Me.RMR.TabStop = True
        Me.RMR.Text = "MR"
        Me.RMR.UseVisualStyleBackColor = True
        '
        'CPassE
        '
        Me.CPassE.AutoSize = True
        Me.CPassE.BackColor = System.Drawing.Color.Gainsboro
        Me.CPassE.Location = New System.Drawing.Point(564, 271)
        Me.CPassE.Name = "CPassE"
        Me.CPassE.Size = New System.Drawing.Size(110, 17)
        Me.CPassE.TabIndex = 226
        Me.CPassE.Text = "Passport Etranger"
        Me.CPassE.UseVisualStyleBackColor = False
        Me.CPassE.Visible = False
        '
        'CMineur
        '
        Me.CMineur.AutoSize = True
        Me.CMineur.BackColor = System.Drawing.Color.Gainsboro
        Me.CMineur.Location = New System.Drawing.Point(660, 323)
        Me.CMineur.Name = "CMineur"
        Me.CMineur.Size = New System.Drawing.Size(58, 17)
        Me.CMineur.TabIndex = 225
        Me.CMineur.Text = "Mineur"
        Me.CMineur.UseVisualStyleBackColor = False
        Me.CMineur.Visible = False
        '
        'CRachat
        '
        Me.CRachat.AutoSize = True
        Me.CRachat.BackColor = System.Drawing.Color.Gainsboro
        Me.CRachat.Location = New System.Drawing.Point(482, 392)
        Me.CRachat.Name = "CRachat"
        Me.CRachat.Size = New System.Drawing.Size(61, 17)
        Me.CRachat.TabIndex = 224
        Me.CRachat.Text = "Rachat"
        Me.CRachat.UseVisualStyleBackColor = False
        Me.CRachat.Visible = False
        '
        'TPass
        '
        Me.TPass.Location = New System.Drawing.Point(407, 272)
        Me.TPass.Name = "TPass"
        Me.TPass.Size = New System.Drawing.Size(105, 20)
        Me.TPass.TabIndex = 221
        Me.TPass.Visible = False
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MontantVendu"
        Me.DataGridViewTextBoxColumn75.HeaderText = "MontantVendu"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Visible = False
        '
        'TmpAchatTableAdapter
        '
        Me.TmpAchatTableAdapter.ClearBeforeFill = True
        '
        'TCNI
        '
        Me.TCNI.Location = New System.Drawing.Point(407, 298)
        Me.TCNI.Name = "TCNI"
        Me.TCNI.Size = New System.Drawing.Size(107, 20)
        Me.TCNI.TabIndex = 223
        Me.TCNI.Visible = False
        '
        'TmpAchatBindingSource
        '
        Me.TmpAchatBindingSource.DataMember = "TmpAchat"
        Me.TmpAchatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.REmigre)
        Me.GroupBox3.Controls.Add(Me.RMission)
        Me.GroupBox3.Controls.Add(Me.RDepartS)
        Me.GroupBox3.Controls.Add(Me.RDotT)
        Me.GroupBox3.Location = New System.Drawing.Point(35, 468)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(508, 118)
        Me.GroupBox3.TabIndex = 218
        Me.GroupBox3.TabStop = False
        '
        'REmigre
        '
        Me.REmigre.AutoSize = True
        Me.REmigre.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.REmigre.Location = New System.Drawing.Point(14, 84)
        Me.REmigre.Name = "REmigre"
        Me.REmigre.Size = New System.Drawing.Size(169, 21)
        Me.REmigre.TabIndex = 3
        Me.REmigre.TabStop = True
        Me.REmigre.Text = "Emigration à l'étranger"
        Me.REmigre.UseVisualStyleBackColor = True
        '
        'RMission
        '
        Me.RMission.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RMission.Location = New System.Drawing.Point(174, 34)
        Me.RMission.Name = "RMission"
        Me.RMission.Size = New System.Drawing.Size(328, 59)
        Me.RMission.TabIndex = 2
        Me.RMission.TabStop = True
        Me.RMission.Text = "Allocations pour missions et stages à l'étranger"
        Me.RMission.UseVisualStyleBackColor = True
        '
        'RDepartS
        '
        Me.RDepartS.AutoSize = True
        Me.RDepartS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RDepartS.Location = New System.Drawing.Point(14, 53)
        Me.RDepartS.Name = "RDepartS"
        Me.RDepartS.Size = New System.Drawing.Size(128, 21)
        Me.RDepartS.TabIndex = 1
        Me.RDepartS.TabStop = True
        Me.RDepartS.Text = "Départ Scolarité"
        Me.RDepartS.UseVisualStyleBackColor = True
        '
        'RDotT
        '
        Me.RDotT.AutoSize = True
        Me.RDotT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RDotT.Location = New System.Drawing.Point(14, 21)
        Me.RDotT.Name = "RDotT"
        Me.RDotT.Size = New System.Drawing.Size(154, 21)
        Me.RDotT.TabIndex = 0
        Me.RDotT.TabStop = True
        Me.RDotT.Text = "Dotation Touristique"
        Me.RDotT.UseVisualStyleBackColor = True
        '
        'DeviseBindingNavigatorSaveItem
        '
        Me.DeviseBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeviseBindingNavigatorSaveItem.Image = CType(resources.GetObject("DeviseBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DeviseBindingNavigatorSaveItem.Name = "DeviseBindingNavigatorSaveItem"
        Me.DeviseBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DeviseBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RMR)
        Me.GroupBox2.Controls.Add(Me.RMRE)
        Me.GroupBox2.Controls.Add(Me.RENR)
        Me.GroupBox2.Controls.Add(Me.RER)
        Me.GroupBox2.Location = New System.Drawing.Point(46, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(97, 159)
        Me.GroupBox2.TabIndex = 214
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'RMRE
        '
        Me.RMRE.AutoSize = True
        Me.RMRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RMRE.Location = New System.Drawing.Point(18, 51)
        Me.RMRE.Name = "RMRE"
        Me.RMRE.Size = New System.Drawing.Size(63, 24)
        Me.RMRE.TabIndex = 135
        Me.RMRE.TabStop = True
        Me.RMRE.Text = "MRE"
        Me.RMRE.UseVisualStyleBackColor = True
        '
        'RENR
        '
        Me.RENR.AutoSize = True
        Me.RENR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RENR.Location = New System.Drawing.Point(18, 115)
        Me.RENR.Name = "RENR"
        Me.RENR.Size = New System.Drawing.Size(61, 24)
        Me.RENR.TabIndex = 137
        Me.RENR.TabStop = True
        Me.RENR.Text = "ENR"
        Me.RENR.UseVisualStyleBackColor = True
        '
        'RER
        '
        Me.RER.AutoSize = True
        Me.RER.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RER.Location = New System.Drawing.Point(18, 83)
        Me.RER.Name = "RER"
        Me.RER.Size = New System.Drawing.Size(50, 24)
        Me.RER.TabIndex = 136
        Me.RER.TabStop = True
        Me.RER.Text = "ER"
        Me.RER.UseVisualStyleBackColor = True
        '
        'TAdresse
        '
        Me.TAdresse.Location = New System.Drawing.Point(407, 350)
        Me.TAdresse.Multiline = True
        Me.TAdresse.Name = "TAdresse"
        Me.TAdresse.Size = New System.Drawing.Size(228, 36)
        Me.TAdresse.TabIndex = 212
        Me.TAdresse.Visible = False
        '
        'TDate
        '
        Me.TDate.Enabled = False
        Me.TDate.Location = New System.Drawing.Point(407, 78)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(115, 20)
        Me.TDate.TabIndex = 208
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(407, 115)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(115, 20)
        Me.TextBox1.TabIndex = 207
        '
        'CDevise
        '
        Me.CDevise.FormattingEnabled = True
        Me.CDevise.Location = New System.Drawing.Point(528, 157)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(190, 21)
        Me.CDevise.TabIndex = 206
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.BackColor = System.Drawing.Color.Turquoise
        Me.RB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RB1.Location = New System.Drawing.Point(24, 19)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(88, 24)
        Me.RB1.TabIndex = 130
        Me.RB1.TabStop = True
        Me.RB1.Text = "1 Devise"
        Me.RB1.UseVisualStyleBackColor = False
        '
        'NumBorderauTextBox
        '
        Me.NumBorderauTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.NumBorderauTextBox.Location = New System.Drawing.Point(569, 115)
        Me.NumBorderauTextBox.Name = "NumBorderauTextBox"
        Me.NumBorderauTextBox.Size = New System.Drawing.Size(105, 23)
        Me.NumBorderauTextBox.TabIndex = 196
        Me.NumBorderauTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.BackColor = System.Drawing.Color.Turquoise
        Me.RB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RB2.Location = New System.Drawing.Point(24, 49)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(151, 24)
        Me.RB2.TabIndex = 131
        Me.RB2.TabStop = True
        Me.RB2.Text = "Plusieurs Devises"
        Me.RB2.UseVisualStyleBackColor = False
        '
        'Gpays
        '
        Me.Gpays.Controls.Add(Me.CPays)
        Me.Gpays.Controls.Add(Me.TPays)
        Me.Gpays.Controls.Add(Label1)
        Me.Gpays.Location = New System.Drawing.Point(35, 421)
        Me.Gpays.Name = "Gpays"
        Me.Gpays.Size = New System.Drawing.Size(508, 51)
        Me.Gpays.TabIndex = 219
        Me.Gpays.TabStop = False
        Me.Gpays.Visible = False
        '
        'CPays
        '
        Me.CPays.FormattingEnabled = True
        Me.CPays.Location = New System.Drawing.Point(262, 19)
        Me.CPays.Name = "CPays"
        Me.CPays.Size = New System.Drawing.Size(240, 21)
        Me.CPays.TabIndex = 142
        '
        'TPays
        '
        Me.TPays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TPays.Location = New System.Drawing.Point(56, 16)
        Me.TPays.Name = "TPays"
        Me.TPays.Size = New System.Drawing.Size(200, 23)
        Me.TPays.TabIndex = 141
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Controls.Add(Me.RB2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 86)
        Me.GroupBox1.TabIndex = 213
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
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
        Me.TableAdapterManager.TmpachatTableAdapter = Nothing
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCIM)
        Me.GroupBox5.Controls.Add(Me.RCNI)
        Me.GroupBox5.Controls.Add(Me.RPass)
        Me.GroupBox5.Location = New System.Drawing.Point(813, 154)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(71, 90)
        Me.GroupBox5.TabIndex = 229
        Me.GroupBox5.TabStop = False
        '
        'RCIM
        '
        Me.RCIM.AutoSize = True
        Me.RCIM.Location = New System.Drawing.Point(7, 69)
        Me.RCIM.Name = "RCIM"
        Me.RCIM.Size = New System.Drawing.Size(44, 17)
        Me.RCIM.TabIndex = 2
        Me.RCIM.TabStop = True
        Me.RCIM.Text = "CIM"
        Me.RCIM.UseVisualStyleBackColor = True
        '
        'RCNI
        '
        Me.RCNI.AutoSize = True
        Me.RCNI.Location = New System.Drawing.Point(7, 43)
        Me.RCNI.Name = "RCNI"
        Me.RCNI.Size = New System.Drawing.Size(43, 17)
        Me.RCNI.TabIndex = 1
        Me.RCNI.TabStop = True
        Me.RCNI.Text = "CNI"
        Me.RCNI.UseVisualStyleBackColor = True
        '
        'RPass
        '
        Me.RPass.AutoSize = True
        Me.RPass.Location = New System.Drawing.Point(7, 17)
        Me.RPass.Name = "RPass"
        Me.RPass.Size = New System.Drawing.Size(48, 17)
        Me.RPass.TabIndex = 0
        Me.RPass.TabStop = True
        Me.RPass.Text = "Pass"
        Me.RPass.UseVisualStyleBackColor = True
        '
        'ListClient
        '
        Me.ListClient.FormattingEnabled = True
        Me.ListClient.Location = New System.Drawing.Point(570, 218)
        Me.ListClient.Name = "ListClient"
        Me.ListClient.Size = New System.Drawing.Size(214, 43)
        Me.ListClient.TabIndex = 228
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TRefDate)
        Me.GroupBox4.Controls.Add(Me.TRef)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(890, 421)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(255, 65)
        Me.GroupBox4.TabIndex = 227
        Me.GroupBox4.TabStop = False
        '
        'TRefDate
        '
        Me.TRefDate.Location = New System.Drawing.Point(139, 39)
        Me.TRefDate.Name = "TRefDate"
        Me.TRefDate.Size = New System.Drawing.Size(101, 20)
        Me.TRefDate.TabIndex = 183
        Me.TRefDate.Text = "16/11/2011"
        Me.TRefDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef
        '
        Me.TRef.Location = New System.Drawing.Point(16, 39)
        Me.TRef.Name = "TRef"
        Me.TRef.Size = New System.Drawing.Size(117, 20)
        Me.TRef.TabIndex = 182
        Me.TRef.Text = "INST GEN"
        Me.TRef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 13)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "Référence de l'autorisation de l'OC N° et Date"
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'TMDot
        '
        Me.TMDot.Enabled = False
        Me.TMDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TMDot.Location = New System.Drawing.Point(679, 265)
        Me.TMDot.Name = "TMDot"
        Me.TMDot.Size = New System.Drawing.Size(105, 23)
        Me.TMDot.TabIndex = 231
        Me.TMDot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TMDot.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'TmpAchatDataGridView1
        '
        Me.TmpAchatDataGridView1.AutoGenerateColumns = False
        Me.TmpAchatDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TmpAchatDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97})
        Me.TmpAchatDataGridView1.DataSource = Me.TmpAchatBindingSource
        Me.TmpAchatDataGridView1.Location = New System.Drawing.Point(875, 528)
        Me.TmpAchatDataGridView1.Name = "TmpAchatDataGridView1"
        Me.TmpAchatDataGridView1.Size = New System.Drawing.Size(462, 105)
        Me.TmpAchatDataGridView1.TabIndex = 232
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Opération"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Opération"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Visible = False
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "NumBorderau"
        Me.DataGridViewTextBoxColumn61.HeaderText = "NumBorderau"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Client"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Pièce"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Pièce"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "NatureDevise"
        Me.DataGridViewTextBoxColumn64.HeaderText = "NatureDevise"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Visible = False
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "CodeD"
        Me.DataGridViewTextBoxColumn98.HeaderText = "CodeD"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MontantAcheté"
        Me.DataGridViewTextBoxColumn69.HeaderText = "MontantAcheté"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn67.HeaderText = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "ContreValDH"
        Me.DataGridViewTextBoxColumn68.HeaderText = "ContreValDH"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "NatureDotation"
        Me.DataGridViewTextBoxColumn65.HeaderText = "NatureDotation"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn66.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Cédants"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Cédants"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "NatDotation"
        Me.DataGridViewTextBoxColumn72.HeaderText = "NatDotation"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Codecedant"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Codecedant"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Visible = False
        '
        'ClientTextBox
        '
        Me.ClientTextBox.Location = New System.Drawing.Point(407, 324)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(228, 20)
        Me.ClientTextBox.TabIndex = 210
        Me.ClientTextBox.Visible = False
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(322, 154)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NatureDeviseTextBox.TabIndex = 198
        '
        'DeviseBindingNavigator
        '
        Me.DeviseBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DeviseBindingNavigator.BindingSource = Me.DeviseBindingSource
        Me.DeviseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DeviseBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DeviseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DeviseBindingNavigatorSaveItem})
        Me.DeviseBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DeviseBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DeviseBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DeviseBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DeviseBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DeviseBindingNavigator.Name = "DeviseBindingNavigator"
        Me.DeviseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DeviseBindingNavigator.Size = New System.Drawing.Size(1085, 25)
        Me.DeviseBindingNavigator.TabIndex = 194
        Me.DeviseBindingNavigator.Text = "BindingNavigator1"
        Me.DeviseBindingNavigator.Visible = False
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(407, 212)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(105, 23)
        Me.CoursAppliquéTextBox.TabIndex = 200
        Me.CoursAppliquéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.Enabled = False
        Me.ContreValDHTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(407, 241)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(105, 23)
        Me.ContreValDHTextBox.TabIndex = 202
        Me.ContreValDHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(407, 183)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(105, 23)
        Me.MontantVenduTextBox.TabIndex = 204
        Me.MontantVenduTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        '
        'PrintDocument1
        '
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.TextBox2.Location = New System.Drawing.Point(214, 17)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(661, 32)
        Me.TextBox2.TabIndex = 236
        Me.TextBox2.Text = "  MODIFICATION DU BORDEREAU N°:  "
        '
        'FModifV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkTurquoise
        Me.ClientSize = New System.Drawing.Size(1367, 608)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(ClientLabel)
        Me.Controls.Add(Me.VenteDataGridView)
        Me.Controls.Add(Me.TReste)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DeviseDataGridView)
        Me.Controls.Add(Me.CPassE)
        Me.Controls.Add(Me.CMineur)
        Me.Controls.Add(Me.CRachat)
        Me.Controls.Add(Me.TPass)
        Me.Controls.Add(Me.TCNI)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TAdresse)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CDevise)
        Me.Controls.Add(Me.NumBorderauTextBox)
        Me.Controls.Add(Me.Gpays)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label3)
        Me.Controls.Add(NumBorderauLabel)
        Me.Controls.Add(PièceLabel)
        Me.Controls.Add(NatureDeviseLabel)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.ListClient)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TMDot)
        Me.Controls.Add(Me.TmpAchatDataGridView1)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(Me.NatureDeviseTextBox)
        Me.Controls.Add(Me.DeviseBindingNavigator)
        Me.Controls.Add(CoursAppliquéLabel)
        Me.Controls.Add(ContreValDHLabel)
        Me.Controls.Add(MontantAchetéLabel)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.CoursAppliquéTextBox)
        Me.Controls.Add(Me.ContreValDHTextBox)
        Me.Controls.Add(Me.MontantVenduTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FModifV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FModifV"
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpAchatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Gpays.ResumeLayout(False)
        Me.Gpays.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TmpAchatDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeviseBindingNavigator.ResumeLayout(False)
        Me.DeviseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
