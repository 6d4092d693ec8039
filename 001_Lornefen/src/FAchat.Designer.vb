Partial Class FAchat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAchat))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.PièceTextBox = New System.Windows.Forms.TextBox()
        Me.TDate = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.NumBorderauTextBox = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.MontantAchetéTextBox = New System.Windows.Forms.TextBox()
        Me.AchatDataGridView = New System.Windows.Forms.DataGridView()
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.TmpAchatDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DeviseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.DeviseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DeviseBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DeviseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmpAchatDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DeviseTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TAdresseC = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TNDDI = New System.Windows.Forms.TextBox()
        Me.CIdentifiant = New System.Windows.Forms.ComboBox()
        Me.TIdentifiant = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RPerson2 = New System.Windows.Forms.RadioButton()
        Me.RPerson1 = New System.Windows.Forms.RadioButton()
        Me.CB2B = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RCais1 = New System.Windows.Forms.RadioButton()
        Me.RCais2 = New System.Windows.Forms.RadioButton()
        Me.RCais3 = New System.Windows.Forms.RadioButton()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextEUR = New System.Windows.Forms.TextBox()
        Me.TextUSD = New System.Windows.Forms.TextBox()
        Me.TextGBP = New System.Windows.Forms.TextBox()
        Me.TextCHF = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Textmrg = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        ClientLabel = New System.Windows.Forms.Label()
        PièceLabel = New System.Windows.Forms.Label()
        NumBorderauLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpAchatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Gpays.SuspendLayout()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeviseBindingNavigator.SuspendLayout()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpAchatDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.BackColor = System.Drawing.Color.White
        ClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClientLabel.Location = New System.Drawing.Point(6, 222)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(153, 24)
        ClientLabel.TabIndex = 125
        ClientLabel.Text = "Nom et Prénom :"
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.BackColor = System.Drawing.Color.White
        PièceLabel.Location = New System.Drawing.Point(398, 292)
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
        NumBorderauLabel.Location = New System.Drawing.Point(48, 65)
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
        NatureDeviseLabel.Location = New System.Drawing.Point(8, 104)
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
        CoursAppliquéLabel.Location = New System.Drawing.Point(16, 167)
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
        ContreValDHLabel.Location = New System.Drawing.Point(16, 193)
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
        MontantAchetéLabel.Location = New System.Drawing.Point(16, 139)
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
        DateLabel.Location = New System.Drawing.Point(134, 28)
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
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(8, 298)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(85, 24)
        Label2.TabIndex = 190
        Label2.Text = "Adresse:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(8, 265)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(93, 24)
        Label3.TabIndex = 192
        Label3.Text = "Identifiant:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(338, 261)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(118, 24)
        Label4.TabIndex = 194
        Label4.Text = "N° Identifiant:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Gainsboro
        Label5.Location = New System.Drawing.Point(8, 336)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(376, 24)
        Label5.TabIndex = 197
        Label5.Text = "N° de la déclaration douanière d’importation"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ClientTextBox
        '
        Me.ClientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ClientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientTextBox.Location = New System.Drawing.Point(165, 222)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(405, 29)
        Me.ClientTextBox.TabIndex = 126
        '
        'PièceTextBox
        '
        Me.PièceTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PièceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PièceTextBox.Location = New System.Drawing.Point(516, 290)
        Me.PièceTextBox.Name = "PièceTextBox"
        Me.PièceTextBox.Size = New System.Drawing.Size(160, 29)
        Me.PièceTextBox.TabIndex = 128
        '
        'TDate
        '
        Me.TDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Location = New System.Drawing.Point(203, 25)
        Me.TDate.Name = "TDate"
        Me.TDate.ReadOnly = True
        Me.TDate.Size = New System.Drawing.Size(342, 29)
        Me.TDate.TabIndex = 124
        Me.TDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(203, 62)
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
        Me.CDevise.Location = New System.Drawing.Point(403, 98)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(273, 32)
        Me.CDevise.TabIndex = 122
        '
        'NumBorderauTextBox
        '
        Me.NumBorderauTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumBorderauTextBox.Location = New System.Drawing.Point(560, 136)
        Me.NumBorderauTextBox.Name = "NumBorderauTextBox"
        Me.NumBorderauTextBox.Size = New System.Drawing.Size(105, 29)
        Me.NumBorderauTextBox.TabIndex = 112
        Me.NumBorderauTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumBorderauTextBox.Visible = False
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(145, 101)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.ReadOnly = True
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(252, 29)
        Me.NatureDeviseTextBox.TabIndex = 114
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(213, 159)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(105, 29)
        Me.CoursAppliquéTextBox.TabIndex = 116
        Me.CoursAppliquéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(213, 188)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.ReadOnly = True
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(105, 29)
        Me.ContreValDHTextBox.TabIndex = 118
        Me.ContreValDHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MontantAchetéTextBox
        '
        Me.MontantAchetéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MontantAchetéTextBox.Location = New System.Drawing.Point(213, 127)
        Me.MontantAchetéTextBox.Name = "MontantAchetéTextBox"
        Me.MontantAchetéTextBox.Size = New System.Drawing.Size(105, 29)
        Me.MontantAchetéTextBox.TabIndex = 120
        Me.MontantAchetéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AchatDataGridView
        '
        Me.AchatDataGridView.AllowUserToOrderColumns = True
        Me.AchatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AchatDataGridView.Location = New System.Drawing.Point(18, 672)
        Me.AchatDataGridView.Name = "AchatDataGridView"
        Me.AchatDataGridView.Size = New System.Drawing.Size(671, 38)
        Me.AchatDataGridView.TabIndex = 0
        Me.AchatDataGridView.Visible = False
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
        'TmpAchatDataGridView
        '
        Me.TmpAchatDataGridView.AutoGenerateColumns = False
        Me.TmpAchatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TmpAchatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.TmpAchatDataGridView.Location = New System.Drawing.Point(12, 426)
        Me.TmpAchatDataGridView.Name = "TmpAchatDataGridView"
        Me.TmpAchatDataGridView.Size = New System.Drawing.Size(732, 220)
        Me.TmpAchatDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Opération"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Opération"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NumBorderau"
        Me.DataGridViewTextBoxColumn2.HeaderText = "NumBorderau"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Client"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pièce"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pièce"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NatureDevise"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NatureDevise"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NatureDotation"
        Me.DataGridViewTextBoxColumn6.HeaderText = "NatureDotation"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ContreValDH"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ContreValDH"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MontantAcheté"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MontantAcheté"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Cédants"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Cédants"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "NatDotation"
        Me.DataGridViewTextBoxColumn13.HeaderText = "NatDotation"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Codecedant"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Codecedant"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MontantVendu"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MontantVendu"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Caisseinit"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Caisseinit"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Lieu"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Lieu"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Autorite"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Autorite"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Nationalite"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Nationalite"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Pays"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Pays"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Utilisateur"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Vendu"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Vendu"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DateV"
        Me.DataGridViewTextBoxColumn26.HeaderText = "DateV"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Rachat"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Rachat"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Heure"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "CoursV"
        Me.DataGridViewTextBoxColumn29.HeaderText = "CoursV"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "CoursA"
        Me.DataGridViewTextBoxColumn30.HeaderText = "CoursA"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "NID"
        Me.DataGridViewTextBoxColumn31.HeaderText = "NID"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DImpN"
        Me.DataGridViewTextBoxColumn32.HeaderText = "DImpN"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "DImpD"
        Me.DataGridViewTextBoxColumn33.HeaderText = "DImpD"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "NumBT"
        Me.DataGridViewTextBoxColumn34.HeaderText = "NumBT"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "NatureMR"
        Me.DataGridViewTextBoxColumn35.HeaderText = "NatureMR"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "CodePays"
        Me.DataGridViewTextBoxColumn36.HeaderText = "CodePays"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Adresse"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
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
        Me.DeviseBindingNavigator.Size = New System.Drawing.Size(1240, 25)
        Me.DeviseBindingNavigator.TabIndex = 145
        Me.DeviseBindingNavigator.Text = "BindingNavigator1"
        Me.DeviseBindingNavigator.Visible = False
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
        'DeviseBindingSource
        '
        Me.DeviseBindingSource.DataMember = "devise"
        Me.DeviseBindingSource.DataSource = Me.ChangeGDataSet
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
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DeviseBindingNavigatorSaveItem
        '
        Me.DeviseBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeviseBindingNavigatorSaveItem.Image = CType(resources.GetObject("DeviseBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DeviseBindingNavigatorSaveItem.Name = "DeviseBindingNavigatorSaveItem"
        Me.DeviseBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DeviseBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'DeviseDataGridView
        '
        Me.DeviseDataGridView.AllowUserToAddRows = False
        Me.DeviseDataGridView.AllowUserToDeleteRows = False
        Me.DeviseDataGridView.AutoGenerateColumns = False
        Me.DeviseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn55})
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
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Valeur"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Valeur"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn39.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Formule"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Formule"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "AchatClientèle"
        Me.DataGridViewTextBoxColumn42.HeaderText = "AchatClientèle"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "AchatInter"
        Me.DataGridViewTextBoxColumn43.HeaderText = "AchatInter"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "VenteInter"
        Me.DataGridViewTextBoxColumn44.HeaderText = "VenteInter"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "VenteClientèle"
        Me.DataGridViewTextBoxColumn45.HeaderText = "VenteClientèle"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "CaisseIni"
        Me.DataGridViewTextBoxColumn48.HeaderText = "CaisseIni"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "CaisseFin"
        Me.DataGridViewTextBoxColumn49.HeaderText = "CaisseFin"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Caisse1"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Caisse1"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Caisse2"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Caisse2"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Caisse3"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Caisse3"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Caisse4"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Caisse4"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Utilisat"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Utilisat"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Devise"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Devise"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "DateJ"
        Me.DataGridViewTextBoxColumn55.HeaderText = "DateJ"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'TmpAchatDataGridView1
        '
        Me.TmpAchatDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TmpAchatDataGridView1.Location = New System.Drawing.Point(780, 625)
        Me.TmpAchatDataGridView1.Name = "TmpAchatDataGridView1"
        Me.TmpAchatDataGridView1.Size = New System.Drawing.Size(124, 31)
        Me.TmpAchatDataGridView1.TabIndex = 0
        Me.TmpAchatDataGridView1.Visible = False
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
        'PrintDocument1
        '
        '
        'TAdresseC
        '
        Me.TAdresseC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdresseC.Location = New System.Drawing.Point(107, 292)
        Me.TAdresseC.Name = "TAdresseC"
        Me.TAdresseC.Size = New System.Drawing.Size(272, 29)
        Me.TAdresseC.TabIndex = 191
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Label5)
        Me.GroupBox4.Controls.Add(Me.TNDDI)
        Me.GroupBox4.Controls.Add(Me.CIdentifiant)
        Me.GroupBox4.Controls.Add(Label4)
        Me.GroupBox4.Controls.Add(Me.TIdentifiant)
        Me.GroupBox4.Controls.Add(Label3)
        Me.GroupBox4.Controls.Add(Label2)
        Me.GroupBox4.Controls.Add(Me.TAdresseC)
        Me.GroupBox4.Controls.Add(ClientLabel)
        Me.GroupBox4.Controls.Add(Me.ClientTextBox)
        Me.GroupBox4.Controls.Add(PièceLabel)
        Me.GroupBox4.Controls.Add(Me.PièceTextBox)
        Me.GroupBox4.Controls.Add(Me.TDate)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.CDevise)
        Me.GroupBox4.Controls.Add(NumBorderauLabel)
        Me.GroupBox4.Controls.Add(Me.NumBorderauTextBox)
        Me.GroupBox4.Controls.Add(NatureDeviseLabel)
        Me.GroupBox4.Controls.Add(Me.NatureDeviseTextBox)
        Me.GroupBox4.Controls.Add(CoursAppliquéLabel)
        Me.GroupBox4.Controls.Add(Me.CoursAppliquéTextBox)
        Me.GroupBox4.Controls.Add(ContreValDHLabel)
        Me.GroupBox4.Controls.Add(Me.ContreValDHTextBox)
        Me.GroupBox4.Controls.Add(MontantAchetéLabel)
        Me.GroupBox4.Controls.Add(Me.MontantAchetéTextBox)
        Me.GroupBox4.Controls.Add(DateLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(177, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(682, 363)
        Me.GroupBox4.TabIndex = 192
        Me.GroupBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(333, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 200
        Me.PictureBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(584, 177)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(42, 29)
        Me.TextBox2.TabIndex = 199
        Me.TextBox2.Visible = False
        '
        'TNDDI
        '
        Me.TNDDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNDDI.Location = New System.Drawing.Point(398, 333)
        Me.TNDDI.Name = "TNDDI"
        Me.TNDDI.Size = New System.Drawing.Size(170, 29)
        Me.TNDDI.TabIndex = 198
        '
        'CIdentifiant
        '
        Me.CIdentifiant.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CIdentifiant.FormattingEnabled = True
        Me.CIdentifiant.Items.AddRange(New Object() {"Carte Nationale d’Identité", "Carte d’Immatriculation", "Registre de Commerce", "Agrément Office des Changes"})
        Me.CIdentifiant.Location = New System.Drawing.Point(107, 261)
        Me.CIdentifiant.Name = "CIdentifiant"
        Me.CIdentifiant.Size = New System.Drawing.Size(225, 28)
        Me.CIdentifiant.TabIndex = 196
        '
        'TIdentifiant
        '
        Me.TIdentifiant.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TIdentifiant.Location = New System.Drawing.Point(462, 258)
        Me.TIdentifiant.Name = "TIdentifiant"
        Me.TIdentifiant.Size = New System.Drawing.Size(214, 29)
        Me.TIdentifiant.TabIndex = 195
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(588, 388)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(98, 50)
        Me.Button4.TabIndex = 193
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RPerson2)
        Me.GroupBox7.Controls.Add(Me.RPerson1)
        Me.GroupBox7.Location = New System.Drawing.Point(74, 545)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(423, 39)
        Me.GroupBox7.TabIndex = 198
        Me.GroupBox7.TabStop = False
        '
        'RPerson2
        '
        Me.RPerson2.AutoSize = True
        Me.RPerson2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPerson2.Location = New System.Drawing.Point(186, 16)
        Me.RPerson2.Name = "RPerson2"
        Me.RPerson2.Size = New System.Drawing.Size(120, 17)
        Me.RPerson2.TabIndex = 1
        Me.RPerson2.Text = "Personne Morale"
        Me.RPerson2.UseVisualStyleBackColor = True
        '
        'RPerson1
        '
        Me.RPerson1.AutoSize = True
        Me.RPerson1.Checked = True
        Me.RPerson1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPerson1.Location = New System.Drawing.Point(14, 16)
        Me.RPerson1.Name = "RPerson1"
        Me.RPerson1.Size = New System.Drawing.Size(133, 17)
        Me.RPerson1.TabIndex = 0
        Me.RPerson1.TabStop = True
        Me.RPerson1.Text = "Personne Physique"
        Me.RPerson1.UseVisualStyleBackColor = True
        '
        'CB2B
        '
        Me.CB2B.AutoSize = True
        Me.CB2B.BackColor = System.Drawing.Color.White
        Me.CB2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2B.Location = New System.Drawing.Point(122, 244)
        Me.CB2B.Name = "CB2B"
        Me.CB2B.Size = New System.Drawing.Size(43, 19)
        Me.CB2B.TabIndex = 199
        Me.CB2B.Text = "2B"
        Me.CB2B.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(597, 545)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(96, 20)
        Me.DateTimePicker1.TabIndex = 200
        Me.DateTimePicker1.Visible = False
        '
        'RCais1
        '
        Me.RCais1.AutoSize = True
        Me.RCais1.BackColor = System.Drawing.Color.Red
        Me.RCais1.ForeColor = System.Drawing.Color.Tomato
        Me.RCais1.Location = New System.Drawing.Point(185, 630)
        Me.RCais1.Name = "RCais1"
        Me.RCais1.Size = New System.Drawing.Size(28, 17)
        Me.RCais1.TabIndex = 202
        Me.RCais1.TabStop = True
        Me.RCais1.Text = " "
        Me.RCais1.UseVisualStyleBackColor = False
        '
        'RCais2
        '
        Me.RCais2.AutoSize = True
        Me.RCais2.BackColor = System.Drawing.Color.LightGreen
        Me.RCais2.ForeColor = System.Drawing.Color.Tomato
        Me.RCais2.Location = New System.Drawing.Point(228, 630)
        Me.RCais2.Name = "RCais2"
        Me.RCais2.Size = New System.Drawing.Size(28, 17)
        Me.RCais2.TabIndex = 203
        Me.RCais2.TabStop = True
        Me.RCais2.Text = " "
        Me.RCais2.UseVisualStyleBackColor = False
        '
        'RCais3
        '
        Me.RCais3.AutoSize = True
        Me.RCais3.BackColor = System.Drawing.Color.Gold
        Me.RCais3.ForeColor = System.Drawing.Color.Tomato
        Me.RCais3.Location = New System.Drawing.Point(273, 630)
        Me.RCais3.Name = "RCais3"
        Me.RCais3.Size = New System.Drawing.Size(28, 17)
        Me.RCais3.TabIndex = 204
        Me.RCais3.TabStop = True
        Me.RCais3.Text = " "
        Me.RCais3.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(573, 444)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(98, 50)
        Me.Button7.TabIndex = 205
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.Image = My.Resources.Resources.RB1
        Me.Button6.Location = New System.Drawing.Point(99, 285)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(51, 50)
        Me.Button6.TabIndex = 201
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.ocean
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Image = My.Resources.Resources.Fermer
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(1170, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 37)
        Me.Button5.TabIndex = 189
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Image = My.Resources.Resources.Print
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.Location = New System.Drawing.Point(18, 285)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 50)
        Me.Button3.TabIndex = 146
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.SaveFF
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.Location = New System.Drawing.Point(677, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(176, 50)
        Me.Button2.TabIndex = 133
        Me.Button2.Text = "Enregistrer Tout"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(717, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 53)
        Me.Button1.TabIndex = 132
        Me.Button1.Text = "Enregistrer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(622, 586)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(124, 44)
        Me.Button8.TabIndex = 206
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(350, 595)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(13, 13)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(123, 21)
        Me.WebBrowser1.TabIndex = 207
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(344, 625)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(130, 32)
        Me.TextBox3.TabIndex = 208
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(580, 505)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(68, 20)
        Me.TextBox4.TabIndex = 209
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(881, 18)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(277, 29)
        Me.TextBox5.TabIndex = 210
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(85, 628)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 18)
        Me.Label6.TabIndex = 211
        Me.Label6.Text = "Utilisateur"
        '
        'TextEUR
        '
        Me.TextEUR.Location = New System.Drawing.Point(900, 517)
        Me.TextEUR.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEUR.Name = "TextEUR"
        Me.TextEUR.Size = New System.Drawing.Size(68, 20)
        Me.TextEUR.TabIndex = 212
        Me.TextEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextEUR.Visible = False
        '
        'TextUSD
        '
        Me.TextUSD.Location = New System.Drawing.Point(1012, 517)
        Me.TextUSD.Margin = New System.Windows.Forms.Padding(2)
        Me.TextUSD.Name = "TextUSD"
        Me.TextUSD.Size = New System.Drawing.Size(68, 20)
        Me.TextUSD.TabIndex = 213
        Me.TextUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextUSD.Visible = False
        '
        'TextGBP
        '
        Me.TextGBP.Location = New System.Drawing.Point(1131, 518)
        Me.TextGBP.Margin = New System.Windows.Forms.Padding(2)
        Me.TextGBP.Name = "TextGBP"
        Me.TextGBP.Size = New System.Drawing.Size(68, 20)
        Me.TextGBP.TabIndex = 214
        Me.TextGBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextGBP.Visible = False
        '
        'TextCHF
        '
        Me.TextCHF.Location = New System.Drawing.Point(1244, 518)
        Me.TextCHF.Margin = New System.Windows.Forms.Padding(2)
        Me.TextCHF.Name = "TextCHF"
        Me.TextCHF.Size = New System.Drawing.Size(68, 20)
        Me.TextCHF.TabIndex = 215
        Me.TextCHF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextCHF.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(862, 520)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "EUR"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(974, 520)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 217
        Me.Label8.Text = "USD"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(1094, 521)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 218
        Me.Label9.Text = "GBP"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(1211, 521)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "CHF"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(1034, 548)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 221
        Me.Label11.Text = "MARGE En DH"
        Me.Label11.Visible = False
        '
        'Textmrg
        '
        Me.Textmrg.Location = New System.Drawing.Point(1131, 545)
        Me.Textmrg.Margin = New System.Windows.Forms.Padding(2)
        Me.Textmrg.Name = "Textmrg"
        Me.Textmrg.Size = New System.Drawing.Size(68, 20)
        Me.Textmrg.TabIndex = 220
        Me.Textmrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Textmrg.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(746, 514)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(83, 34)
        Me.Button9.TabIndex = 222
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 200
        '
        'FAchat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1346, 797)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Textmrg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextCHF)
        Me.Controls.Add(Me.TextGBP)
        Me.Controls.Add(Me.TextUSD)
        Me.Controls.Add(Me.TextEUR)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.RCais3)
        Me.Controls.Add(Me.RCais2)
        Me.Controls.Add(Me.RCais1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.CB2B)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.AchatDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TmpAchatDataGridView1)
        Me.Controls.Add(Me.DeviseDataGridView)
        Me.Controls.Add(Me.DeviseBindingNavigator)
        Me.Controls.Add(Me.Gpays)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FAchat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FAchat"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpAchatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Gpays.ResumeLayout(False)
        Me.Gpays.PerformLayout()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeviseBindingNavigator.ResumeLayout(False)
        Me.DeviseBindingNavigator.PerformLayout()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpAchatDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
