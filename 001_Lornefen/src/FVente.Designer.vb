<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FVente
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
        Dim Label1 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim MontantAchetéLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim ClientLabel As System.Windows.Forms.Label
        Dim PièceLabel As System.Windows.Forms.Label
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.DeviseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeviseTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.DeviseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.TmpAchatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TmpAchatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        Me.VenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RMR = New System.Windows.Forms.RadioButton()
        Me.RMRE = New System.Windows.Forms.RadioButton()
        Me.RER = New System.Windows.Forms.RadioButton()
        Me.RENR = New System.Windows.Forms.RadioButton()
        Me.CB2B = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TDate = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumBorderauTextBox = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox()
        Me.TReste = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.CSIR = New System.Windows.Forms.CheckBox()
        Me.LCLI = New System.Windows.Forms.Label()
        Me.ListClient = New System.Windows.Forms.ListBox()
        Me.TPass = New System.Windows.Forms.TextBox()
        Me.TDExpP = New System.Windows.Forms.TextBox()
        Me.CPassE = New System.Windows.Forms.CheckBox()
        Me.TCNI = New System.Windows.Forms.TextBox()
        Me.TDExpC = New System.Windows.Forms.TextBox()
        Me.CMineur = New System.Windows.Forms.CheckBox()
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.TMDot = New System.Windows.Forms.TextBox()
        Me.TAdresse = New System.Windows.Forms.TextBox()
        Me.CRachat = New System.Windows.Forms.CheckBox()
        Me.LJR = New System.Windows.Forms.Label()
        Me.TJRacha = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RPass = New System.Windows.Forms.RadioButton()
        Me.RCNI = New System.Windows.Forms.RadioButton()
        Me.RCIM = New System.Windows.Forms.RadioButton()
        Me.Gpays = New System.Windows.Forms.GroupBox()
        Me.TPays = New System.Windows.Forms.TextBox()
        Me.CPays = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RDotT = New System.Windows.Forms.RadioButton()
        Me.RDepartS = New System.Windows.Forms.RadioButton()
        Me.REmigre = New System.Windows.Forms.RadioButton()
        Me.RMission = New System.Windows.Forms.RadioButton()
        Me.RHaj = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RPerson1 = New System.Windows.Forms.RadioButton()
        Me.RPerson2 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DeviseDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.VenteDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Label1 = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        NumBorderauLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        ClientLabel = New System.Windows.Forms.Label()
        PièceLabel = New System.Windows.Forms.Label()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpAchatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeviseBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Gpays.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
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
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.White
        DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DateLabel.Location = New System.Drawing.Point(338, 81)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(42, 17)
        DateLabel.Text = "Date:"
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.BackColor = System.Drawing.Color.White
        NumBorderauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NumBorderauLabel.Location = New System.Drawing.Point(298, 118)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(104, 17)
        NumBorderauLabel.Text = "Num Borderau:"
        '
        'NatureDeviseLabel
        '
        NatureDeviseLabel.AutoSize = True
        NatureDeviseLabel.BackColor = System.Drawing.Color.White
        NatureDeviseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NatureDeviseLabel.Location = New System.Drawing.Point(212, 157)
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        NatureDeviseLabel.Size = New System.Drawing.Size(102, 17)
        NatureDeviseLabel.Text = "Nature Devise:"
        '
        'MontantAchetéLabel
        '
        MontantAchetéLabel.AutoSize = True
        MontantAchetéLabel.BackColor = System.Drawing.Color.White
        MontantAchetéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MontantAchetéLabel.Location = New System.Drawing.Point(288, 186)
        MontantAchetéLabel.Name = "MontantAchetéLabel"
        MontantAchetéLabel.Size = New System.Drawing.Size(108, 17)
        MontantAchetéLabel.Text = "Montant Vendu:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label5.Location = New System.Drawing.Point(560, 187)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(49, 17)
        Label5.Text = "Reste:"
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.BackColor = System.Drawing.Color.White
        CoursAppliquéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        CoursAppliquéLabel.Location = New System.Drawing.Point(288, 215)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(108, 17)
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
        ContreValDHLabel.Text = "Contre Val DH:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(327, 273)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(58, 15)
        Label2.Text = "Passport:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(338, 301)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(28, 13)
        Label3.Text = "CNI:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(520, 275)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(48, 13)
        Label6.Text = "Validité:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.White
        Label7.Location = New System.Drawing.Point(520, 301)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(48, 13)
        Label7.Text = "Validité:"
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.BackColor = System.Drawing.Color.White
        ClientLabel.Location = New System.Drawing.Point(339, 327)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(36, 13)
        ClientLabel.Text = "Client:"
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.BackColor = System.Drawing.Color.White
        PièceLabel.Location = New System.Drawing.Point(288, 353)
        PièceLabel.Name = "PièceLabel"
        PièceLabel.Size = New System.Drawing.Size(115, 15)
        PièceLabel.Text = "Résidence Actuelle:"
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeviseBindingSource
        '
        Me.DeviseBindingSource.DataMember = "devise"
        Me.DeviseBindingSource.DataSource = Me.ChangeGDataSet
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
        'TmpAchatBindingSource
        '
        Me.TmpAchatBindingSource.DataMember = "TmpAchat"
        Me.TmpAchatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'TmpAchatTableAdapter
        '
        Me.TmpAchatTableAdapter.ClearBeforeFill = True
        '
        'VenteBindingSource
        '
        Me.VenteBindingSource.DataMember = "Vente"
        Me.VenteBindingSource.DataSource = Me.ChangeGDataSet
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
        Me.DeviseBindingNavigator.Size = New System.Drawing.Size(1367, 25)
        Me.DeviseBindingNavigator.TabIndex = 194
        Me.DeviseBindingNavigator.Text = "BindingNavigator1"
        Me.DeviseBindingNavigator.Visible = False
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
        'DeviseBindingNavigatorSaveItem
        '
        Me.DeviseBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeviseBindingNavigatorSaveItem.Name = "DeviseBindingNavigatorSaveItem"
        Me.DeviseBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DeviseBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Controls.Add(Me.RB2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 86)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.BackColor = System.Drawing.Color.Turquoise
        Me.RB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RB1.Location = New System.Drawing.Point(24, 19)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(88, 24)
        Me.RB1.TabIndex = 0
        Me.RB1.TabStop = True
        Me.RB1.Text = "1 Devise"
        Me.RB1.UseVisualStyleBackColor = False
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.BackColor = System.Drawing.Color.Turquoise
        Me.RB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RB2.Location = New System.Drawing.Point(24, 49)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(151, 24)
        Me.RB2.TabIndex = 1
        Me.RB2.TabStop = True
        Me.RB2.Text = "Plusieurs Devises"
        Me.RB2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RMR)
        Me.GroupBox2.Controls.Add(Me.RMRE)
        Me.GroupBox2.Controls.Add(Me.RER)
        Me.GroupBox2.Controls.Add(Me.RENR)
        Me.GroupBox2.Location = New System.Drawing.Point(46, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(97, 159)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'RMR
        '
        Me.RMR.AutoSize = True
        Me.RMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RMR.Location = New System.Drawing.Point(18, 19)
        Me.RMR.Name = "RMR"
        Me.RMR.Size = New System.Drawing.Size(52, 24)
        Me.RMR.TabIndex = 0
        Me.RMR.TabStop = True
        Me.RMR.Text = "MR"
        Me.RMR.UseVisualStyleBackColor = True
        '
        'RMRE
        '
        Me.RMRE.AutoSize = True
        Me.RMRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RMRE.Location = New System.Drawing.Point(18, 51)
        Me.RMRE.Name = "RMRE"
        Me.RMRE.Size = New System.Drawing.Size(63, 24)
        Me.RMRE.TabIndex = 1
        Me.RMRE.TabStop = True
        Me.RMRE.Text = "MRE"
        Me.RMRE.UseVisualStyleBackColor = True
        '
        'RER
        '
        Me.RER.AutoSize = True
        Me.RER.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RER.Location = New System.Drawing.Point(18, 83)
        Me.RER.Name = "RER"
        Me.RER.Size = New System.Drawing.Size(50, 24)
        Me.RER.TabIndex = 2
        Me.RER.TabStop = True
        Me.RER.Text = "ER"
        Me.RER.UseVisualStyleBackColor = True
        '
        'RENR
        '
        Me.RENR.AutoSize = True
        Me.RENR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RENR.Location = New System.Drawing.Point(18, 115)
        Me.RENR.Name = "RENR"
        Me.RENR.Size = New System.Drawing.Size(61, 24)
        Me.RENR.TabIndex = 3
        Me.RENR.TabStop = True
        Me.RENR.Text = "ENR"
        Me.RENR.UseVisualStyleBackColor = True
        '
        'CB2B
        '
        Me.CB2B.AutoSize = True
        Me.CB2B.BackColor = System.Drawing.Color.White
        Me.CB2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2B.Location = New System.Drawing.Point(154, 269)
        Me.CB2B.Name = "CB2B"
        Me.CB2B.Size = New System.Drawing.Size(43, 19)
        Me.CB2B.TabIndex = 3
        Me.CB2B.Text = "2B"
        Me.CB2B.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Image = Global.Lornefen.My.Resources.Resources.Print
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.Location = New System.Drawing.Point(46, 310)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 50)
        Me.Button3.TabIndex = 4
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.Image = Global.Lornefen.My.Resources.Resources.RB1
        Me.Button6.Location = New System.Drawing.Point(127, 310)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(51, 50)
        Me.Button6.TabIndex = 5
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TDate
        '
        Me.TDate.Enabled = False
        Me.TDate.Location = New System.Drawing.Point(407, 78)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(150, 20)
        Me.TDate.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(407, 115)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(115, 20)
        Me.TextBox1.TabIndex = 7
        '
        'NumBorderauTextBox
        '
        Me.NumBorderauTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.NumBorderauTextBox.Location = New System.Drawing.Point(569, 115)
        Me.NumBorderauTextBox.Name = "NumBorderauTextBox"
        Me.NumBorderauTextBox.Size = New System.Drawing.Size(105, 23)
        Me.NumBorderauTextBox.TabIndex = 8
        Me.NumBorderauTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumBorderauTextBox.Visible = False
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(322, 154)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.ReadOnly = True
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NatureDeviseTextBox.TabIndex = 9
        '
        'CDevise
        '
        Me.CDevise.FormattingEnabled = True
        Me.CDevise.Location = New System.Drawing.Point(528, 157)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(190, 21)
        Me.CDevise.TabIndex = 10
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(407, 183)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(105, 23)
        Me.MontantVenduTextBox.TabIndex = 11
        Me.MontantVenduTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TReste
        '
        Me.TReste.Enabled = False
        Me.TReste.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TReste.Location = New System.Drawing.Point(615, 184)
        Me.TReste.Name = "TReste"
        Me.TReste.Size = New System.Drawing.Size(105, 23)
        Me.TReste.TabIndex = 12
        Me.TReste.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(407, 212)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(105, 23)
        Me.CoursAppliquéTextBox.TabIndex = 13
        Me.CoursAppliquéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.Enabled = False
        Me.ContreValDHTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(407, 241)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(105, 23)
        Me.ContreValDHTextBox.TabIndex = 14
        Me.ContreValDHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CSIR
        '
        Me.CSIR.AutoSize = True
        Me.CSIR.BackColor = System.Drawing.Color.Gainsboro
        Me.CSIR.Location = New System.Drawing.Point(520, 245)
        Me.CSIR.Name = "CSIR"
        Me.CSIR.Size = New System.Drawing.Size(44, 17)
        Me.CSIR.TabIndex = 15
        Me.CSIR.Text = "SIR"
        Me.CSIR.UseVisualStyleBackColor = False
        '
        'LCLI
        '
        Me.LCLI.AutoSize = True
        Me.LCLI.BackColor = System.Drawing.Color.White
        Me.LCLI.Location = New System.Drawing.Point(570, 213)
        Me.LCLI.Name = "LCLI"
        Me.LCLI.Size = New System.Drawing.Size(41, 13)
        Me.LCLI.TabIndex = 16
        Me.LCLI.Text = "Clients"
        '
        'ListClient
        '
        Me.ListClient.FormattingEnabled = True
        Me.ListClient.Location = New System.Drawing.Point(620, 213)
        Me.ListClient.Name = "ListClient"
        Me.ListClient.Size = New System.Drawing.Size(164, 43)
        Me.ListClient.TabIndex = 17
        '
        'TPass
        '
        Me.TPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TPass.Location = New System.Drawing.Point(407, 272)
        Me.TPass.Name = "TPass"
        Me.TPass.Size = New System.Drawing.Size(105, 20)
        Me.TPass.TabIndex = 18
        '
        'TDExpP
        '
        Me.TDExpP.Location = New System.Drawing.Point(574, 272)
        Me.TDExpP.Name = "TDExpP"
        Me.TDExpP.Size = New System.Drawing.Size(90, 20)
        Me.TDExpP.TabIndex = 19
        Me.TDExpP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CPassE
        '
        Me.CPassE.AutoSize = True
        Me.CPassE.BackColor = System.Drawing.Color.Gainsboro
        Me.CPassE.Location = New System.Drawing.Point(674, 274)
        Me.CPassE.Name = "CPassE"
        Me.CPassE.Size = New System.Drawing.Size(110, 17)
        Me.CPassE.TabIndex = 20
        Me.CPassE.Text = "Passport Etranger"
        Me.CPassE.UseVisualStyleBackColor = False
        '
        'TCNI
        '
        Me.TCNI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TCNI.Location = New System.Drawing.Point(407, 298)
        Me.TCNI.Name = "TCNI"
        Me.TCNI.Size = New System.Drawing.Size(105, 20)
        Me.TCNI.TabIndex = 21
        '
        'TDExpC
        '
        Me.TDExpC.Location = New System.Drawing.Point(574, 298)
        Me.TDExpC.Name = "TDExpC"
        Me.TDExpC.Size = New System.Drawing.Size(90, 20)
        Me.TDExpC.TabIndex = 22
        Me.TDExpC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CMineur
        '
        Me.CMineur.AutoSize = True
        Me.CMineur.BackColor = System.Drawing.Color.Gainsboro
        Me.CMineur.Location = New System.Drawing.Point(674, 300)
        Me.CMineur.Name = "CMineur"
        Me.CMineur.Size = New System.Drawing.Size(58, 17)
        Me.CMineur.TabIndex = 23
        Me.CMineur.Text = "Mineur"
        Me.CMineur.UseVisualStyleBackColor = False
        '
        'ClientTextBox
        '
        Me.ClientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ClientTextBox.Location = New System.Drawing.Point(407, 324)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(228, 20)
        Me.ClientTextBox.TabIndex = 24
        '
        'TMDot
        '
        Me.TMDot.Enabled = False
        Me.TMDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TMDot.Location = New System.Drawing.Point(679, 322)
        Me.TMDot.Name = "TMDot"
        Me.TMDot.Size = New System.Drawing.Size(105, 23)
        Me.TMDot.TabIndex = 25
        Me.TMDot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAdresse
        '
        Me.TAdresse.Location = New System.Drawing.Point(407, 350)
        Me.TAdresse.Multiline = True
        Me.TAdresse.Name = "TAdresse"
        Me.TAdresse.Size = New System.Drawing.Size(228, 36)
        Me.TAdresse.TabIndex = 26
        '
        'CRachat
        '
        Me.CRachat.AutoSize = True
        Me.CRachat.BackColor = System.Drawing.Color.Gainsboro
        Me.CRachat.Location = New System.Drawing.Point(407, 394)
        Me.CRachat.Name = "CRachat"
        Me.CRachat.Size = New System.Drawing.Size(61, 17)
        Me.CRachat.TabIndex = 27
        Me.CRachat.Text = "Rachat"
        Me.CRachat.UseVisualStyleBackColor = False
        '
        'LJR
        '
        Me.LJR.AutoSize = True
        Me.LJR.BackColor = System.Drawing.Color.White
        Me.LJR.Location = New System.Drawing.Point(474, 395)
        Me.LJR.Name = "LJR"
        Me.LJR.Size = New System.Drawing.Size(104, 13)
        Me.LJR.TabIndex = 28
        Me.LJR.Text = "Justificatif Rachat:"
        Me.LJR.Visible = False
        '
        'TJRacha
        '
        Me.TJRacha.Location = New System.Drawing.Point(584, 392)
        Me.TJRacha.Name = "TJRacha"
        Me.TJRacha.Size = New System.Drawing.Size(200, 20)
        Me.TJRacha.TabIndex = 29
        Me.TJRacha.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RPass)
        Me.GroupBox6.Controls.Add(Me.RCNI)
        Me.GroupBox6.Controls.Add(Me.RCIM)
        Me.GroupBox6.Location = New System.Drawing.Point(813, 154)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(71, 90)
        Me.GroupBox6.TabIndex = 30
        Me.GroupBox6.TabStop = False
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
        'Gpays
        '
        Me.Gpays.Controls.Add(Me.CPays)
        Me.Gpays.Controls.Add(Me.TPays)
        Me.Gpays.Controls.Add(Label1)
        Me.Gpays.Location = New System.Drawing.Point(35, 421)
        Me.Gpays.Name = "Gpays"
        Me.Gpays.Size = New System.Drawing.Size(508, 51)
        Me.Gpays.TabIndex = 31
        Me.Gpays.TabStop = False
        Me.Gpays.Visible = False
        '
        'TPays
        '
        Me.TPays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TPays.Location = New System.Drawing.Point(56, 16)
        Me.TPays.Name = "TPays"
        Me.TPays.Size = New System.Drawing.Size(200, 23)
        Me.TPays.TabIndex = 141
        '
        'CPays
        '
        Me.CPays.FormattingEnabled = True
        Me.CPays.Location = New System.Drawing.Point(262, 19)
        Me.CPays.Name = "CPays"
        Me.CPays.Size = New System.Drawing.Size(240, 21)
        Me.CPays.TabIndex = 142
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RDotT)
        Me.GroupBox3.Controls.Add(Me.RDepartS)
        Me.GroupBox3.Controls.Add(Me.REmigre)
        Me.GroupBox3.Controls.Add(Me.RMission)
        Me.GroupBox3.Controls.Add(Me.RHaj)
        Me.GroupBox3.Location = New System.Drawing.Point(35, 468)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(508, 118)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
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
        Me.RMission.Location = New System.Drawing.Point(174, 21)
        Me.RMission.Name = "RMission"
        Me.RMission.Size = New System.Drawing.Size(328, 59)
        Me.RMission.TabIndex = 2
        Me.RMission.TabStop = True
        Me.RMission.Text = "Allocations pour missions et stages à l'étranger"
        Me.RMission.UseVisualStyleBackColor = True
        '
        'RHaj
        '
        Me.RHaj.AutoSize = True
        Me.RHaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RHaj.Location = New System.Drawing.Point(200, 84)
        Me.RHaj.Name = "RHaj"
        Me.RHaj.Size = New System.Drawing.Size(150, 21)
        Me.RHaj.TabIndex = 4
        Me.RHaj.TabStop = True
        Me.RHaj.Text = "Dotation Pèrelinage"
        Me.RHaj.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RPerson1)
        Me.GroupBox7.Controls.Add(Me.RPerson2)
        Me.GroupBox7.Location = New System.Drawing.Point(91, 590)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(423, 39)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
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
        'RPerson2
        '
        Me.RPerson2.AutoSize = True
        Me.RPerson2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPerson2.Location = New System.Drawing.Point(186, 16)
        Me.RPerson2.Name = "RPerson2"
        Me.RPerson2.Size = New System.Drawing.Size(120, 17)
        Me.RPerson2.TabIndex = 1
        Me.RPerson2.TabStop = True
        Me.RPerson2.Text = "Personne Morale"
        Me.RPerson2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.Image = Global.Lornefen.My.Resources.Resources.SaveFF
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.Location = New System.Drawing.Point(563, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 50)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Enregistrer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.Image = Global.Lornefen.My.Resources.Resources.SaveFF
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.Location = New System.Drawing.Point(563, 536)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 50)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Enregistrer Tout"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(750, 457)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(98, 50)
        Me.Button5.TabIndex = 36
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(750, 536)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(98, 50)
        Me.Button7.TabIndex = 37
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(890, 440)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(890, 530)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'DeviseDataGridView
        '
        Me.DeviseDataGridView.AllowUserToAddRows = False
        Me.DeviseDataGridView.AllowUserToDeleteRows = False
        Me.DeviseDataGridView.AutoGenerateColumns = False
        Me.DeviseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DeviseDataGridView.DataSource = Me.DeviseBindingSource
        Me.DeviseDataGridView.Location = New System.Drawing.Point(890, 78)
        Me.DeviseDataGridView.Name = "DeviseDataGridView"
        Me.DeviseDataGridView.ReadOnly = True
        Me.DeviseDataGridView.Size = New System.Drawing.Size(447, 336)
        Me.DeviseDataGridView.TabIndex = 40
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
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Formule"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Formule"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AchatClientèle"
        Me.DataGridViewTextBoxColumn4.HeaderText = "AchatClientèle"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AchatInter"
        Me.DataGridViewTextBoxColumn5.HeaderText = "AchatInter"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VenteInter"
        Me.DataGridViewTextBoxColumn6.HeaderText = "VenteInter"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VenteClientèle"
        Me.DataGridViewTextBoxColumn7.HeaderText = "VenteClientèle"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CaisseIni"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CaisseIni"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CaisseFin"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CaisseFin"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Caisse1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Caisse1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Caisse2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Caisse2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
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
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Utilisat"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Utilisat"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Devise"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Devise"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DateJ"
        Me.DataGridViewTextBoxColumn17.HeaderText = "DateJ"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Code"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AchatJ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "AchatJ"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "VenteJ"
        Me.DataGridViewTextBoxColumn20.HeaderText = "VenteJ"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'VenteDataGridView
        '
        Me.VenteDataGridView.AutoGenerateColumns = False
        Me.VenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58})
        Me.VenteDataGridView.DataSource = Me.VenteBindingSource
        Me.VenteDataGridView.Location = New System.Drawing.Point(46, 640)
        Me.VenteDataGridView.Name = "VenteDataGridView"
        Me.VenteDataGridView.Size = New System.Drawing.Size(694, 220)
        Me.VenteDataGridView.TabIndex = 41
        Me.VenteDataGridView.Visible = False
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
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 200
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrintFileName = Nothing
        '
        'FVente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkTurquoise
        Me.ClientSize = New System.Drawing.Size(1367, 640)
        Me.Controls.Add(Me.VenteDataGridView)
        Me.Controls.Add(Me.DeviseDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Gpays)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.TJRacha)
        Me.Controls.Add(Me.LJR)
        Me.Controls.Add(Me.CRachat)
        Me.Controls.Add(Me.TAdresse)
        Me.Controls.Add(PièceLabel)
        Me.Controls.Add(Me.TMDot)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(ClientLabel)
        Me.Controls.Add(Me.CMineur)
        Me.Controls.Add(Me.TDExpC)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.TCNI)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.CPassE)
        Me.Controls.Add(Me.TDExpP)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TPass)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.ListClient)
        Me.Controls.Add(Me.LCLI)
        Me.Controls.Add(Me.CSIR)
        Me.Controls.Add(Me.ContreValDHTextBox)
        Me.Controls.Add(ContreValDHLabel)
        Me.Controls.Add(Me.CoursAppliquéTextBox)
        Me.Controls.Add(CoursAppliquéLabel)
        Me.Controls.Add(Me.TReste)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.MontantVenduTextBox)
        Me.Controls.Add(MontantAchetéLabel)
        Me.Controls.Add(Me.CDevise)
        Me.Controls.Add(Me.NatureDeviseTextBox)
        Me.Controls.Add(NatureDeviseLabel)
        Me.Controls.Add(Me.NumBorderauTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(NumBorderauLabel)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CB2B)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DeviseBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FVente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FVente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpAchatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeviseBindingNavigator.ResumeLayout(False)
        Me.DeviseBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Gpays.ResumeLayout(False)
        Me.Gpays.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents DeviseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeviseTableAdapter As Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DeviseBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DeviseBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TmpAchatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TmpAchatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RMR As System.Windows.Forms.RadioButton
    Friend WithEvents RMRE As System.Windows.Forms.RadioButton
    Friend WithEvents RENR As System.Windows.Forms.RadioButton
    Friend WithEvents RER As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAdresse As System.Windows.Forms.TextBox
    Friend WithEvents TDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CDevise As System.Windows.Forms.ComboBox
    Friend WithEvents NumBorderauTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantVenduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Gpays As System.Windows.Forms.GroupBox
    Friend WithEvents CPays As System.Windows.Forms.ComboBox
    Friend WithEvents TPays As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents REmigre As System.Windows.Forms.RadioButton
    Public WithEvents RMission As System.Windows.Forms.RadioButton
    Friend WithEvents RDepartS As System.Windows.Forms.RadioButton
    Friend WithEvents RDotT As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TPass As System.Windows.Forms.TextBox
    Friend WithEvents TCNI As System.Windows.Forms.TextBox
    Friend WithEvents CRachat As System.Windows.Forms.CheckBox
    Friend WithEvents CMineur As System.Windows.Forms.CheckBox
    Friend WithEvents CPassE As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
