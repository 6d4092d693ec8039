Partial Class FBank
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBank))
        Dim Label3 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim MontantAchetéLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.DeviseDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ChangeGDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BanqueDataGridView = New System.Windows.Forms.DataGridView()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpérationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumBorderauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PièceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NatureDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontantVenduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoursAppliquéDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContreValDHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontantDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontantAchetéDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NatureDotationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CédantsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NatDotationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MoisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaisseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaisseinitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CcompteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoursADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UtilisateurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TPassDH = New System.Windows.Forms.TextBox()
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TReste = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.CBnk = New System.Windows.Forms.ComboBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TBanque = New System.Windows.Forms.TextBox()
        Me.TDate = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BanqueTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.BanqueTableAdapter()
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
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label3 = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        NumBorderauLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeviseBindingNavigator.SuspendLayout()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ChangeGDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanqueDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(189, 277)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(185, 20)
        Label3.TabIndex = 192
        Label3.Text = "Passer DH à la caisse"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.White
        DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateLabel.ForeColor = System.Drawing.Color.Black
        DateLabel.Location = New System.Drawing.Point(176, 34)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(53, 20)
        DateLabel.TabIndex = 170
        DateLabel.Text = "Date:"
        '
        'MontantAchetéLabel
        '
        MontantAchetéLabel.AutoSize = True
        MontantAchetéLabel.BackColor = System.Drawing.Color.White
        MontantAchetéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MontantAchetéLabel.Location = New System.Drawing.Point(14, 131)
        MontantAchetéLabel.Name = "MontantAchetéLabel"
        MontantAchetéLabel.Size = New System.Drawing.Size(137, 20)
        MontantAchetéLabel.TabIndex = 168
        MontantAchetéLabel.Text = "Montant Vendu:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(368, 149)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(62, 20)
        Label2.TabIndex = 190
        Label2.Text = "Reste:"
        '
        'ContreValDHLabel
        '
        ContreValDHLabel.AutoSize = True
        ContreValDHLabel.BackColor = System.Drawing.Color.White
        ContreValDHLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContreValDHLabel.Location = New System.Drawing.Point(14, 204)
        ContreValDHLabel.Name = "ContreValDHLabel"
        ContreValDHLabel.Size = New System.Drawing.Size(130, 20)
        ContreValDHLabel.TabIndex = 166
        ContreValDHLabel.Text = "Contre Val DH:"
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.BackColor = System.Drawing.Color.White
        CoursAppliquéLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoursAppliquéLabel.Location = New System.Drawing.Point(15, 169)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(136, 20)
        CoursAppliquéLabel.TabIndex = 164
        CoursAppliquéLabel.Text = "Cours Appliqué:"
        '
        'NatureDeviseLabel
        '
        NatureDeviseLabel.AutoSize = True
        NatureDeviseLabel.BackColor = System.Drawing.Color.White
        NatureDeviseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NatureDeviseLabel.Location = New System.Drawing.Point(6, 90)
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        NatureDeviseLabel.Size = New System.Drawing.Size(127, 20)
        NatureDeviseLabel.TabIndex = 162
        NatureDeviseLabel.Text = "Nature Devise:"
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.BackColor = System.Drawing.Color.White
        NumBorderauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumBorderauLabel.Location = New System.Drawing.Point(412, 58)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(129, 20)
        NumBorderauLabel.TabIndex = 161
        NumBorderauLabel.Text = "Num Borderau:"
        NumBorderauLabel.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.White
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(21, 238)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(71, 20)
        Label1.TabIndex = 175
        Label1.Text = "Banque"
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
        Me.DeviseBindingNavigator.Size = New System.Drawing.Size(1278, 25)
        Me.DeviseBindingNavigator.TabIndex = 0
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
        Me.DeviseDataGridView.AllowUserToOrderColumns = True
        Me.DeviseDataGridView.AutoGenerateColumns = False
        Me.DeviseDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DeviseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn11})
        Me.DeviseDataGridView.DataSource = Me.DeviseBindingSource
        Me.DeviseDataGridView.Location = New System.Drawing.Point(876, 13)
        Me.DeviseDataGridView.Name = "DeviseDataGridView"
        Me.DeviseDataGridView.Size = New System.Drawing.Size(372, 465)
        Me.DeviseDataGridView.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Controls.Add(Me.RB2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 86)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.RB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2.Location = New System.Drawing.Point(6, 49)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(168, 24)
        Me.RB2.TabIndex = 131
        Me.RB2.TabStop = True
        Me.RB2.Text = "Plusieurs Devises"
        Me.RB2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'ChangeGDataSetBindingSource
        '
        Me.ChangeGDataSetBindingSource.DataSource = Me.ChangeGDataSet
        Me.ChangeGDataSetBindingSource.Position = 0
        '
        'BanqueDataGridView
        '
        Me.BanqueDataGridView.AllowUserToAddRows = False
        Me.BanqueDataGridView.AutoGenerateColumns = False
        Me.BanqueDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.BanqueDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BanqueDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.OpérationDataGridViewTextBoxColumn, Me.NumBorderauDataGridViewTextBoxColumn, Me.ClientDataGridViewTextBoxColumn, Me.PièceDataGridViewTextBoxColumn, Me.NatureDeviseDataGridViewTextBoxColumn, Me.DateODataGridViewTextBoxColumn, Me.CodeDDataGridViewTextBoxColumn, Me.MontantVenduDataGridViewTextBoxColumn, Me.CoursAppliquéDataGridViewTextBoxColumn, Me.ContreValDHDataGridViewTextBoxColumn, Me.MontantDeviseDataGridViewTextBoxColumn, Me.MontantAchetéDataGridViewTextBoxColumn, Me.NatureDotationDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.CédantsDataGridViewTextBoxColumn, Me.NatDotationDataGridViewTextBoxColumn, Me.MoisDataGridViewTextBoxColumn, Me.OrdreDataGridViewTextBoxColumn, Me.CaisseDataGridViewTextBoxColumn, Me.CaisseinitDataGridViewTextBoxColumn, Me.SupplementDataGridViewTextBoxColumn, Me.CcompteDataGridViewTextBoxColumn, Me.HeureDataGridViewTextBoxColumn, Me.CoursADataGridViewTextBoxColumn, Me.UtilisateurDataGridViewTextBoxColumn})
        Me.BanqueDataGridView.DataSource = Me.BanqueBindingSource
        Me.BanqueDataGridView.Location = New System.Drawing.Point(201, 360)
        Me.BanqueDataGridView.Name = "BanqueDataGridView"
        Me.BanqueDataGridView.Size = New System.Drawing.Size(668, 296)
        Me.BanqueDataGridView.TabIndex = 0
        Me.BanqueDataGridView.VirtualMode = True
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "Num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "Num"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.Visible = False
        '
        'OpérationDataGridViewTextBoxColumn
        '
        Me.OpérationDataGridViewTextBoxColumn.DataPropertyName = "Opération"
        Me.OpérationDataGridViewTextBoxColumn.HeaderText = "Opération"
        Me.OpérationDataGridViewTextBoxColumn.Name = "OpérationDataGridViewTextBoxColumn"
        Me.OpérationDataGridViewTextBoxColumn.Visible = False
        '
        'NumBorderauDataGridViewTextBoxColumn
        '
        Me.NumBorderauDataGridViewTextBoxColumn.DataPropertyName = "NumBorderau"
        Me.NumBorderauDataGridViewTextBoxColumn.HeaderText = "Num"
        Me.NumBorderauDataGridViewTextBoxColumn.Name = "NumBorderauDataGridViewTextBoxColumn"
        Me.NumBorderauDataGridViewTextBoxColumn.Width = 50
        '
        'ClientDataGridViewTextBoxColumn
        '
        Me.ClientDataGridViewTextBoxColumn.DataPropertyName = "Client"
        Me.ClientDataGridViewTextBoxColumn.HeaderText = "Client"
        Me.ClientDataGridViewTextBoxColumn.Name = "ClientDataGridViewTextBoxColumn"
        Me.ClientDataGridViewTextBoxColumn.Width = 50
        '
        'PièceDataGridViewTextBoxColumn
        '
        Me.PièceDataGridViewTextBoxColumn.DataPropertyName = "Pièce"
        Me.PièceDataGridViewTextBoxColumn.HeaderText = "Pièce"
        Me.PièceDataGridViewTextBoxColumn.Name = "PièceDataGridViewTextBoxColumn"
        Me.PièceDataGridViewTextBoxColumn.Visible = False
        '
        'NatureDeviseDataGridViewTextBoxColumn
        '
        Me.NatureDeviseDataGridViewTextBoxColumn.DataPropertyName = "NatureDevise"
        Me.NatureDeviseDataGridViewTextBoxColumn.HeaderText = "NatureDevise"
        Me.NatureDeviseDataGridViewTextBoxColumn.Name = "NatureDeviseDataGridViewTextBoxColumn"
        Me.NatureDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'DateODataGridViewTextBoxColumn
        '
        Me.DateODataGridViewTextBoxColumn.DataPropertyName = "DateO"
        Me.DateODataGridViewTextBoxColumn.HeaderText = "DateO"
        Me.DateODataGridViewTextBoxColumn.Name = "DateODataGridViewTextBoxColumn"
        Me.DateODataGridViewTextBoxColumn.Width = 80
        '
        'CodeDDataGridViewTextBoxColumn
        '
        Me.CodeDDataGridViewTextBoxColumn.DataPropertyName = "CodeD"
        Me.CodeDDataGridViewTextBoxColumn.HeaderText = "CodeD"
        Me.CodeDDataGridViewTextBoxColumn.Name = "CodeDDataGridViewTextBoxColumn"
        Me.CodeDDataGridViewTextBoxColumn.Width = 50
        '
        'MontantVenduDataGridViewTextBoxColumn
        '
        Me.MontantVenduDataGridViewTextBoxColumn.DataPropertyName = "MontantVendu"
        Me.MontantVenduDataGridViewTextBoxColumn.HeaderText = "MontantVendu"
        Me.MontantVenduDataGridViewTextBoxColumn.Name = "MontantVenduDataGridViewTextBoxColumn"
        '
        'CoursAppliquéDataGridViewTextBoxColumn
        '
        Me.CoursAppliquéDataGridViewTextBoxColumn.DataPropertyName = "CoursAppliqué"
        Me.CoursAppliquéDataGridViewTextBoxColumn.HeaderText = "CoursAppliqué"
        Me.CoursAppliquéDataGridViewTextBoxColumn.Name = "CoursAppliquéDataGridViewTextBoxColumn"
        '
        'ContreValDHDataGridViewTextBoxColumn
        '
        Me.ContreValDHDataGridViewTextBoxColumn.DataPropertyName = "ContreValDH"
        Me.ContreValDHDataGridViewTextBoxColumn.HeaderText = "ContreValDH"
        Me.ContreValDHDataGridViewTextBoxColumn.Name = "ContreValDHDataGridViewTextBoxColumn"
        Me.ContreValDHDataGridViewTextBoxColumn.Width = 150
        '
        'MontantDeviseDataGridViewTextBoxColumn
        '
        Me.MontantDeviseDataGridViewTextBoxColumn.DataPropertyName = "MontantDevise"
        Me.MontantDeviseDataGridViewTextBoxColumn.HeaderText = "MontantDevise"
        Me.MontantDeviseDataGridViewTextBoxColumn.Name = "MontantDeviseDataGridViewTextBoxColumn"
        Me.MontantDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'MontantAchetéDataGridViewTextBoxColumn
        '
        Me.MontantAchetéDataGridViewTextBoxColumn.DataPropertyName = "MontantAcheté"
        Me.MontantAchetéDataGridViewTextBoxColumn.HeaderText = "MontantAcheté"
        Me.MontantAchetéDataGridViewTextBoxColumn.Name = "MontantAchetéDataGridViewTextBoxColumn"
        Me.MontantAchetéDataGridViewTextBoxColumn.Visible = False
        '
        'NatureDotationDataGridViewTextBoxColumn
        '
        Me.NatureDotationDataGridViewTextBoxColumn.DataPropertyName = "NatureDotation"
        Me.NatureDotationDataGridViewTextBoxColumn.HeaderText = "NatureDotation"
        Me.NatureDotationDataGridViewTextBoxColumn.Name = "NatureDotationDataGridViewTextBoxColumn"
        Me.NatureDotationDataGridViewTextBoxColumn.Visible = False
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.Visible = False
        '
        'CédantsDataGridViewTextBoxColumn
        '
        Me.CédantsDataGridViewTextBoxColumn.DataPropertyName = "Cédants"
        Me.CédantsDataGridViewTextBoxColumn.HeaderText = "Cédants"
        Me.CédantsDataGridViewTextBoxColumn.Name = "CédantsDataGridViewTextBoxColumn"
        Me.CédantsDataGridViewTextBoxColumn.Visible = False
        '
        'NatDotationDataGridViewTextBoxColumn
        '
        Me.NatDotationDataGridViewTextBoxColumn.DataPropertyName = "NatDotation"
        Me.NatDotationDataGridViewTextBoxColumn.HeaderText = "NatDotation"
        Me.NatDotationDataGridViewTextBoxColumn.Name = "NatDotationDataGridViewTextBoxColumn"
        Me.NatDotationDataGridViewTextBoxColumn.Visible = False
        '
        'MoisDataGridViewTextBoxColumn
        '
        Me.MoisDataGridViewTextBoxColumn.DataPropertyName = "Mois"
        Me.MoisDataGridViewTextBoxColumn.HeaderText = "Mois"
        Me.MoisDataGridViewTextBoxColumn.Name = "MoisDataGridViewTextBoxColumn"
        Me.MoisDataGridViewTextBoxColumn.Visible = False
        '
        'OrdreDataGridViewTextBoxColumn
        '
        Me.OrdreDataGridViewTextBoxColumn.DataPropertyName = "Ordre"
        Me.OrdreDataGridViewTextBoxColumn.HeaderText = "Ordre"
        Me.OrdreDataGridViewTextBoxColumn.Name = "OrdreDataGridViewTextBoxColumn"
        Me.OrdreDataGridViewTextBoxColumn.Visible = False
        '
        'CaisseDataGridViewTextBoxColumn
        '
        Me.CaisseDataGridViewTextBoxColumn.DataPropertyName = "Caisse"
        Me.CaisseDataGridViewTextBoxColumn.HeaderText = "Caisse"
        Me.CaisseDataGridViewTextBoxColumn.Name = "CaisseDataGridViewTextBoxColumn"
        Me.CaisseDataGridViewTextBoxColumn.Visible = False
        '
        'CaisseinitDataGridViewTextBoxColumn
        '
        Me.CaisseinitDataGridViewTextBoxColumn.DataPropertyName = "Caisseinit"
        Me.CaisseinitDataGridViewTextBoxColumn.HeaderText = "Caisseinit"
        Me.CaisseinitDataGridViewTextBoxColumn.Name = "CaisseinitDataGridViewTextBoxColumn"
        Me.CaisseinitDataGridViewTextBoxColumn.Visible = False
        '
        'SupplementDataGridViewTextBoxColumn
        '
        Me.SupplementDataGridViewTextBoxColumn.DataPropertyName = "Supplement"
        Me.SupplementDataGridViewTextBoxColumn.HeaderText = "Supplement"
        Me.SupplementDataGridViewTextBoxColumn.Name = "SupplementDataGridViewTextBoxColumn"
        Me.SupplementDataGridViewTextBoxColumn.Visible = False
        '
        'CcompteDataGridViewTextBoxColumn
        '
        Me.CcompteDataGridViewTextBoxColumn.DataPropertyName = "Ccompte"
        Me.CcompteDataGridViewTextBoxColumn.HeaderText = "Ccompte"
        Me.CcompteDataGridViewTextBoxColumn.Name = "CcompteDataGridViewTextBoxColumn"
        Me.CcompteDataGridViewTextBoxColumn.Visible = False
        '
        'HeureDataGridViewTextBoxColumn
        '
        Me.HeureDataGridViewTextBoxColumn.DataPropertyName = "Heure"
        Me.HeureDataGridViewTextBoxColumn.HeaderText = "Heure"
        Me.HeureDataGridViewTextBoxColumn.Name = "HeureDataGridViewTextBoxColumn"
        Me.HeureDataGridViewTextBoxColumn.Visible = False
        '
        'CoursADataGridViewTextBoxColumn
        '
        Me.CoursADataGridViewTextBoxColumn.DataPropertyName = "CoursA"
        Me.CoursADataGridViewTextBoxColumn.HeaderText = "CoursA"
        Me.CoursADataGridViewTextBoxColumn.Name = "CoursADataGridViewTextBoxColumn"
        Me.CoursADataGridViewTextBoxColumn.Visible = False
        '
        'UtilisateurDataGridViewTextBoxColumn
        '
        Me.UtilisateurDataGridViewTextBoxColumn.DataPropertyName = "Utilisateur"
        Me.UtilisateurDataGridViewTextBoxColumn.HeaderText = "Utilisateur"
        Me.UtilisateurDataGridViewTextBoxColumn.Name = "UtilisateurDataGridViewTextBoxColumn"
        Me.UtilisateurDataGridViewTextBoxColumn.Visible = False
        '
        'BanqueBindingSource
        '
        Me.BanqueBindingSource.DataMember = "Banque"
        Me.BanqueBindingSource.DataSource = Me.ChangeGDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 284)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 195
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = My.Resources.Resources.Save
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button6.Location = New System.Drawing.Point(31, 428)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(129, 50)
        Me.Button6.TabIndex = 197
        Me.Button6.Text = "Refresh"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(885, 494)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(363, 228)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 196
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.ocean1
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(DateLabel)
        Me.GroupBox2.Controls.Add(Me.TPassDH)
        Me.GroupBox2.Controls.Add(Me.MontantVenduTextBox)
        Me.GroupBox2.Controls.Add(MontantAchetéLabel)
        Me.GroupBox2.Controls.Add(Me.ContreValDHTextBox)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(ContreValDHLabel)
        Me.GroupBox2.Controls.Add(Me.TReste)
        Me.GroupBox2.Controls.Add(Me.CoursAppliquéTextBox)
        Me.GroupBox2.Controls.Add(CoursAppliquéLabel)
        Me.GroupBox2.Controls.Add(Me.NatureDeviseTextBox)
        Me.GroupBox2.Controls.Add(NatureDeviseLabel)
        Me.GroupBox2.Controls.Add(NumBorderauLabel)
        Me.GroupBox2.Controls.Add(Me.CBnk)
        Me.GroupBox2.Controls.Add(Me.CDevise)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TBanque)
        Me.GroupBox2.Controls.Add(Me.TDate)
        Me.GroupBox2.Location = New System.Drawing.Point(201, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(675, 341)
        Me.GroupBox2.TabIndex = 194
        Me.GroupBox2.TabStop = False
        '
        'TPassDH
        '
        Me.TPassDH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPassDH.Location = New System.Drawing.Point(390, 271)
        Me.TPassDH.Name = "TPassDH"
        Me.TPassDH.Size = New System.Drawing.Size(105, 26)
        Me.TPassDH.TabIndex = 193
        Me.TPassDH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(157, 125)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(157, 27)
        Me.MontantVenduTextBox.TabIndex = 169
        Me.MontantVenduTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(157, 198)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.ReadOnly = True
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(157, 27)
        Me.ContreValDHTextBox.TabIndex = 167
        Me.ContreValDHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.SaveFF
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.Location = New System.Drawing.Point(514, 285)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 50)
        Me.Button1.TabIndex = 178
        Me.Button1.Text = "Enregistrer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TReste
        '
        Me.TReste.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TReste.Location = New System.Drawing.Point(436, 143)
        Me.TReste.Name = "TReste"
        Me.TReste.Size = New System.Drawing.Size(152, 26)
        Me.TReste.TabIndex = 189
        Me.TReste.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(157, 163)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(157, 27)
        Me.CoursAppliquéTextBox.TabIndex = 165
        Me.CoursAppliquéTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(139, 84)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.ReadOnly = True
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(263, 26)
        Me.NatureDeviseTextBox.TabIndex = 163
        '
        'CBnk
        '
        Me.CBnk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBnk.FormattingEnabled = True
        Me.CBnk.Location = New System.Drawing.Point(390, 230)
        Me.CBnk.Name = "CBnk"
        Me.CBnk.Size = New System.Drawing.Size(272, 24)
        Me.CBnk.Sorted = True
        Me.CBnk.TabIndex = 177
        '
        'CDevise
        '
        Me.CDevise.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDevise.FormattingEnabled = True
        Me.CDevise.Location = New System.Drawing.Point(408, 84)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(254, 28)
        Me.CDevise.TabIndex = 171
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(547, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(115, 26)
        Me.TextBox1.TabIndex = 172
        Me.TextBox1.Visible = False
        '
        'TBanque
        '
        Me.TBanque.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBanque.Location = New System.Drawing.Point(141, 232)
        Me.TBanque.Name = "TBanque"
        Me.TBanque.Size = New System.Drawing.Size(243, 22)
        Me.TBanque.TabIndex = 176
        '
        'TDate
        '
        Me.TDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Location = New System.Drawing.Point(235, 28)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(167, 26)
        Me.TDate.TabIndex = 173
        Me.TDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.ocean
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Image = My.Resources.Resources.Fermer
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(1254, 13)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 37)
        Me.Button5.TabIndex = 191
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources._1374380578_48055
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button4.Location = New System.Drawing.Point(12, 217)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(133, 50)
        Me.Button4.TabIndex = 181
        Me.Button4.Text = "Supprimer"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = My.Resources.Resources.Print
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.Location = New System.Drawing.Point(12, 144)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 50)
        Me.Button3.TabIndex = 180
        Me.Button3.Text = "Consulter"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.Image = My.Resources.Resources.SaveFF
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.Location = New System.Drawing.Point(693, 687)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 50)
        Me.Button2.TabIndex = 179
        Me.Button2.Text = "Enregistrer Tout"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'BanqueTableAdapter
        '
        Me.BanqueTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valeur"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Valeur"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Formule"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Formule"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Devise"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Devise"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AchatClientèle"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AchatClientèle"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "AchatInter"
        Me.DataGridViewTextBoxColumn7.HeaderText = "AchatInter"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "VenteInter"
        Me.DataGridViewTextBoxColumn8.HeaderText = "VenteInter"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VenteClientèle"
        Me.DataGridViewTextBoxColumn9.HeaderText = "VenteClientèle"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CaisseIni"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CaisseIni"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CaisseFin"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CaisseFin"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Caisse1"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Caisse1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Caisse2"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Caisse2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Caisse3"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Caisse3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Caisse4"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Caisse4"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Utilisat"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Utilisat"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DateJ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "DateJ"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Code"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn20.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "AchatJ"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn21.HeaderText = "AchatJ"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "VenteJ"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn22.HeaderText = "VenteJ"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Caisse"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn11.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'FBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1076, 579)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.BanqueDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DeviseDataGridView)
        Me.Controls.Add(Me.DeviseBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FBank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FBank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeviseBindingNavigator.ResumeLayout(False)
        Me.DeviseBindingNavigator.PerformLayout()
        CType(Me.DeviseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ChangeGDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanqueDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
