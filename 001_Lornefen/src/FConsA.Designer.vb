<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FConsA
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
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim AutoriteLabel As System.Windows.Forms.Label
        Dim ClientLabel As System.Windows.Forms.Label
        Dim PièceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FConsA))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB12 = New System.Windows.Forms.RadioButton()
        Me.RB11 = New System.Windows.Forms.RadioButton()
        Me.RB10 = New System.Windows.Forms.RadioButton()
        Me.RB9 = New System.Windows.Forms.RadioButton()
        Me.RB8 = New System.Windows.Forms.RadioButton()
        Me.RB7 = New System.Windows.Forms.RadioButton()
        Me.RB6 = New System.Windows.Forms.RadioButton()
        Me.RB5 = New System.Windows.Forms.RadioButton()
        Me.RB4 = New System.Windows.Forms.RadioButton()
        Me.RB3 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.AchatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AchatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.AchatTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.AchatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.AchatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AchatDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.PièceTextBox = New System.Windows.Forms.TextBox()
        Me.AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.AutoriteTextBox = New System.Windows.Forms.TextBox()
        ClientLabel = New System.Windows.Forms.Label()
        PièceLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        AutoriteLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AchatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AchatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AchatBindingNavigator.SuspendLayout()
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB12)
        Me.GroupBox1.Controls.Add(Me.RB11)
        Me.GroupBox1.Controls.Add(Me.RB10)
        Me.GroupBox1.Controls.Add(Me.RB9)
        Me.GroupBox1.Controls.Add(Me.RB8)
        Me.GroupBox1.Controls.Add(Me.RB7)
        Me.GroupBox1.Controls.Add(Me.RB6)
        Me.GroupBox1.Controls.Add(Me.RB5)
        Me.GroupBox1.Controls.Add(Me.RB4)
        Me.GroupBox1.Controls.Add(Me.RB3)
        Me.GroupBox1.Controls.Add(Me.RB2)
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Location = New System.Drawing.Point(125, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 246)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RB12
        '
        Me.RB12.AutoSize = True
        Me.RB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB12.Location = New System.Drawing.Point(251, 189)
        Me.RB12.Name = "RB12"
        Me.RB12.Size = New System.Drawing.Size(91, 21)
        Me.RB12.TabIndex = 11
        Me.RB12.TabStop = True
        Me.RB12.Text = "Decembre"
        Me.RB12.UseVisualStyleBackColor = True
        '
        'RB11
        '
        Me.RB11.AutoSize = True
        Me.RB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB11.Location = New System.Drawing.Point(133, 189)
        Me.RB11.Name = "RB11"
        Me.RB11.Size = New System.Drawing.Size(91, 21)
        Me.RB11.TabIndex = 10
        Me.RB11.TabStop = True
        Me.RB11.Text = "Novembre"
        Me.RB11.UseVisualStyleBackColor = True
        '
        'RB10
        '
        Me.RB10.AutoSize = True
        Me.RB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB10.Location = New System.Drawing.Point(28, 189)
        Me.RB10.Name = "RB10"
        Me.RB10.Size = New System.Drawing.Size(77, 21)
        Me.RB10.TabIndex = 9
        Me.RB10.TabStop = True
        Me.RB10.Text = "Octobre"
        Me.RB10.UseVisualStyleBackColor = True
        '
        'RB9
        '
        Me.RB9.AutoSize = True
        Me.RB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB9.Location = New System.Drawing.Point(251, 140)
        Me.RB9.Name = "RB9"
        Me.RB9.Size = New System.Drawing.Size(95, 21)
        Me.RB9.TabIndex = 8
        Me.RB9.TabStop = True
        Me.RB9.Text = "Septembre"
        Me.RB9.UseVisualStyleBackColor = True
        '
        'RB8
        '
        Me.RB8.AutoSize = True
        Me.RB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB8.Location = New System.Drawing.Point(133, 140)
        Me.RB8.Name = "RB8"
        Me.RB8.Size = New System.Drawing.Size(55, 21)
        Me.RB8.TabIndex = 7
        Me.RB8.TabStop = True
        Me.RB8.Text = "Aout"
        Me.RB8.UseVisualStyleBackColor = True
        '
        'RB7
        '
        Me.RB7.AutoSize = True
        Me.RB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB7.Location = New System.Drawing.Point(28, 140)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(62, 21)
        Me.RB7.TabIndex = 6
        Me.RB7.TabStop = True
        Me.RB7.Text = "Juillet"
        Me.RB7.UseVisualStyleBackColor = True
        '
        'RB6
        '
        Me.RB6.AutoSize = True
        Me.RB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB6.Location = New System.Drawing.Point(251, 86)
        Me.RB6.Name = "RB6"
        Me.RB6.Size = New System.Drawing.Size(52, 21)
        Me.RB6.TabIndex = 5
        Me.RB6.TabStop = True
        Me.RB6.Text = "Juin"
        Me.RB6.UseVisualStyleBackColor = True
        '
        'RB5
        '
        Me.RB5.AutoSize = True
        Me.RB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB5.Location = New System.Drawing.Point(133, 86)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(48, 21)
        Me.RB5.TabIndex = 4
        Me.RB5.TabStop = True
        Me.RB5.Text = "Mai"
        Me.RB5.UseVisualStyleBackColor = True
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB4.Location = New System.Drawing.Point(28, 86)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(53, 21)
        Me.RB4.TabIndex = 3
        Me.RB4.TabStop = True
        Me.RB4.Text = "Avril"
        Me.RB4.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB3.Location = New System.Drawing.Point(251, 34)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(57, 21)
        Me.RB3.TabIndex = 2
        Me.RB3.TabStop = True
        Me.RB3.Text = "Mars"
        Me.RB3.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB2.Location = New System.Drawing.Point(133, 34)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(70, 21)
        Me.RB2.TabIndex = 1
        Me.RB2.TabStop = True
        Me.RB2.Text = "Fevrier"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RB1.Location = New System.Drawing.Point(28, 34)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(72, 21)
        Me.RB1.TabIndex = 0
        Me.RB1.TabStop = True
        Me.RB1.Text = "Janvier"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Image = My.Resources.Resources.Print
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.Location = New System.Drawing.Point(677, 159)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 50)
        Me.Button3.TabIndex = 194
        Me.Button3.Text = "Imprimer"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.ocean
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Image = My.Resources.Resources.Fermer
        Me.Button5.Location = New System.Drawing.Point(1018, 22)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 55)
        Me.Button5.TabIndex = 192
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AchatBindingSource
        '
        Me.AchatBindingSource.DataMember = "Achat"
        Me.AchatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'AchatTableAdapter
        '
        Me.AchatTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchatErrTableAdapter = Nothing
        Me.TableAdapterManager.AchatTableAdapter = Me.AchatTableAdapter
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
        Me.TableAdapterManager.deviseTableAdapter = Nothing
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
        'AchatBindingNavigator
        '
        Me.AchatBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AchatBindingNavigator.BindingSource = Me.AchatBindingSource
        Me.AchatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AchatBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.AchatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AchatBindingNavigatorSaveItem})
        Me.AchatBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AchatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AchatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AchatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AchatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AchatBindingNavigator.Name = "AchatBindingNavigator"
        Me.AchatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AchatBindingNavigator.Size = New System.Drawing.Size(1248, 25)
        Me.AchatBindingNavigator.TabIndex = 195
        Me.AchatBindingNavigator.Text = "BindingNavigator1"
        Me.AchatBindingNavigator.Visible = False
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
        'AchatBindingNavigatorSaveItem
        '
        Me.AchatBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AchatBindingNavigatorSaveItem.Image = CType(resources.GetObject("AchatBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AchatBindingNavigatorSaveItem.Name = "AchatBindingNavigatorSaveItem"
        Me.AchatBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AchatBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'AchatDataGridView
        '
        Me.AchatDataGridView.AllowUserToAddRows = False
        Me.AchatDataGridView.AllowUserToDeleteRows = False
        Me.AchatDataGridView.AutoGenerateColumns = False
        Me.AchatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AchatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewCheckBoxColumn2})
        Me.AchatDataGridView.DataSource = Me.AchatBindingSource
        Me.AchatDataGridView.Location = New System.Drawing.Point(24, 339)
        Me.AchatDataGridView.Name = "AchatDataGridView"
        Me.AchatDataGridView.Size = New System.Drawing.Size(664, 368)
        Me.AchatDataGridView.TabIndex = 195
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Heure"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NumBorderau"
        Me.DataGridViewTextBoxColumn3.HeaderText = "NumBorderau"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CodeD"
        Me.DataGridViewTextBoxColumn39.HeaderText = "CodeD"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MontantAcheté"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MontantAcheté"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ContreValDH"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ContreValDH"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Opération"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Opération"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Client"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Pièce"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Pièce"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NatureDevise"
        Me.DataGridViewTextBoxColumn6.HeaderText = "NatureDevise"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NatureDotation"
        Me.DataGridViewTextBoxColumn7.HeaderText = "NatureDotation"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MontantDevise"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MontantDevise"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Cédants"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Cédants"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "NatDotation"
        Me.DataGridViewTextBoxColumn14.HeaderText = "NatDotation"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Codecedant"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Codecedant"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MontantVendu"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MontantVendu"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DateO"
        Me.DataGridViewTextBoxColumn17.HeaderText = "DateO"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Caisse"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Caisse"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Caisseinit"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Caisseinit"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Lieu"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Lieu"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Autorite"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Autorite"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Nationalite"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Nationalite"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Pays"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Pays"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Utilisateur"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Vendu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Vendu"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "DateV"
        Me.DataGridViewTextBoxColumn27.HeaderText = "DateV"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Rachat"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Rachat"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "CoursV"
        Me.DataGridViewTextBoxColumn30.HeaderText = "CoursV"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "CoursA"
        Me.DataGridViewTextBoxColumn31.HeaderText = "CoursA"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "NID"
        Me.DataGridViewTextBoxColumn32.HeaderText = "NID"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "DImpN"
        Me.DataGridViewTextBoxColumn33.HeaderText = "DImpN"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DImpD"
        Me.DataGridViewTextBoxColumn34.HeaderText = "DImpD"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "NumBT"
        Me.DataGridViewTextBoxColumn35.HeaderText = "NumBT"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "NatureMR"
        Me.DataGridViewTextBoxColumn36.HeaderText = "NatureMR"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "CodePays"
        Me.DataGridViewTextBoxColumn37.HeaderText = "CodePays"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Adresse"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Err"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Err"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(631, 73)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(228, 22)
        Me.DateTimePicker1.TabIndex = 196
        Me.DateTimePicker1.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(631, 107)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(228, 22)
        Me.DateTimePicker2.TabIndex = 197
        Me.DateTimePicker2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(568, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 20)
        Me.Label1.TabIndex = 198
        Me.Label1.Text = "Du: "
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(568, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 20)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "Au: "
        Me.Label2.Visible = False
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.Image = My.Resources.Resources._1374380569_48086
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(885, 673)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(188, 34)
        Me.Button9.TabIndex = 227
        Me.Button9.Text = "Actualiser"
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GB2
        '
        Me.GB2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.GB2.Controls.Add(AutoriteLabel)
        Me.GB2.Controls.Add(Me.AutoriteTextBox)
        Me.GB2.Controls.Add(AdresseLabel)
        Me.GB2.Controls.Add(Me.AdresseTextBox)
        Me.GB2.Controls.Add(PièceLabel)
        Me.GB2.Controls.Add(Me.PièceTextBox)
        Me.GB2.Controls.Add(ClientLabel)
        Me.GB2.Controls.Add(Me.ClientTextBox)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(715, 339)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(413, 291)
        Me.GB2.TabIndex = 228
        Me.GB2.TabStop = False
        Me.GB2.Text = "Modifier Données Client"
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.Location = New System.Drawing.Point(78, 49)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(51, 16)
        ClientLabel.TabIndex = 0
        ClientLabel.Text = "Client:"
        '
        'ClientTextBox
        '
        Me.ClientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AchatBindingSource, "Client", True))
        Me.ClientTextBox.Location = New System.Drawing.Point(135, 46)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(259, 22)
        Me.ClientTextBox.TabIndex = 1
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.Location = New System.Drawing.Point(75, 95)
        PièceLabel.Name = "PièceLabel"
        PièceLabel.Size = New System.Drawing.Size(37, 16)
        PièceLabel.TabIndex = 2
        PièceLabel.Text = "CIN:"
        '
        'PièceTextBox
        '
        Me.PièceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AchatBindingSource, "Pièce", True))
        Me.PièceTextBox.Location = New System.Drawing.Point(136, 128)
        Me.PièceTextBox.Name = "PièceTextBox"
        Me.PièceTextBox.Size = New System.Drawing.Size(144, 22)
        Me.PièceTextBox.TabIndex = 3
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Location = New System.Drawing.Point(60, 173)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(70, 16)
        AdresseLabel.TabIndex = 4
        AdresseLabel.Text = "Adresse:"
        '
        'AdresseTextBox
        '
        Me.AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AchatBindingSource, "Adresse", True))
        Me.AdresseTextBox.Location = New System.Drawing.Point(136, 170)
        Me.AdresseTextBox.Multiline = True
        Me.AdresseTextBox.Name = "AdresseTextBox"
        Me.AdresseTextBox.Size = New System.Drawing.Size(258, 78)
        Me.AdresseTextBox.TabIndex = 5
        '
        'AutoriteLabel
        '
        AutoriteLabel.AutoSize = True
        AutoriteLabel.Location = New System.Drawing.Point(60, 128)
        AutoriteLabel.Name = "AutoriteLabel"
        AutoriteLabel.Size = New System.Drawing.Size(71, 16)
        AutoriteLabel.TabIndex = 6
        AutoriteLabel.Text = "PassPort"
        AddHandler AutoriteLabel.Click, AddressOf Me.AutoriteLabel_Click
        '
        'AutoriteTextBox
        '
        Me.AutoriteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AchatBindingSource, "Autorite", True))
        Me.AutoriteTextBox.Location = New System.Drawing.Point(136, 89)
        Me.AutoriteTextBox.Name = "AutoriteTextBox"
        Me.AutoriteTextBox.Size = New System.Drawing.Size(144, 22)
        Me.AutoriteTextBox.TabIndex = 7
        '
        'FConsA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(1248, 719)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.AchatDataGridView)
        Me.Controls.Add(Me.AchatBindingNavigator)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FConsA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FConsA"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AchatBindingNavigator.ResumeLayout(False)
        Me.AchatBindingNavigator.PerformLayout()
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB12 As System.Windows.Forms.RadioButton
    Friend WithEvents RB11 As System.Windows.Forms.RadioButton
    Friend WithEvents RB10 As System.Windows.Forms.RadioButton
    Friend WithEvents RB9 As System.Windows.Forms.RadioButton
    Friend WithEvents RB8 As System.Windows.Forms.RadioButton
    Friend WithEvents RB7 As System.Windows.Forms.RadioButton
    Friend WithEvents RB6 As System.Windows.Forms.RadioButton
    Friend WithEvents RB5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents AchatBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AchatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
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
    Friend WithEvents AchatBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AchatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.AchatTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AchatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents AdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PièceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoriteTextBox As System.Windows.Forms.TextBox
End Class
