<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMODVNT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FMODVNT))
        Dim ClientLabel As System.Windows.Forms.Label
        Dim PièceLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim MontantVenduLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim OrdreLabel As System.Windows.Forms.Label
        Dim CNILabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AdresseTextBox = New System.Windows.Forms.TextBox
        Me.VenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet
        Me.CNITextBox = New System.Windows.Forms.TextBox
        Me.OrdreTextBox = New System.Windows.Forms.TextBox
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox
        Me.PièceTextBox = New System.Windows.Forms.TextBox
        Me.ClientTextBox = New System.Windows.Forms.TextBox
        Me.VenteTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.VenteTableAdapter
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
        Me.VenteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.VenteBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.NumBorderauTextBox = New System.Windows.Forms.TextBox
        ClientLabel = New System.Windows.Forms.Label
        PièceLabel = New System.Windows.Forms.Label
        NatureDeviseLabel = New System.Windows.Forms.Label
        MontantVenduLabel = New System.Windows.Forms.Label
        CoursAppliquéLabel = New System.Windows.Forms.Label
        ContreValDHLabel = New System.Windows.Forms.Label
        OrdreLabel = New System.Windows.Forms.Label
        CNILabel = New System.Windows.Forms.Label
        AdresseLabel = New System.Windows.Forms.Label
        NumBorderauLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VenteBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.Location = New System.Drawing.Point(269, 23)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(36, 13)
        ClientLabel.TabIndex = 0
        ClientLabel.Text = "Client:"
        '
        'PièceLabel
        '
        PièceLabel.AutoSize = True
        PièceLabel.Location = New System.Drawing.Point(270, 47)
        PièceLabel.Name = "PièceLabel"
        PièceLabel.Size = New System.Drawing.Size(37, 13)
        PièceLabel.TabIndex = 2
        PièceLabel.Text = "Pièce:"
        '
        'NatureDeviseLabel
        '
        NatureDeviseLabel.AutoSize = True
        NatureDeviseLabel.Location = New System.Drawing.Point(274, 78)
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        NatureDeviseLabel.Size = New System.Drawing.Size(78, 13)
        NatureDeviseLabel.TabIndex = 4
        NatureDeviseLabel.Text = "Nature Devise:"
        '
        'MontantVenduLabel
        '
        MontantVenduLabel.AutoSize = True
        MontantVenduLabel.Location = New System.Drawing.Point(283, 101)
        MontantVenduLabel.Name = "MontantVenduLabel"
        MontantVenduLabel.Size = New System.Drawing.Size(83, 13)
        MontantVenduLabel.TabIndex = 6
        MontantVenduLabel.Text = "Montant Vendu:"
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.Location = New System.Drawing.Point(285, 127)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(81, 13)
        CoursAppliquéLabel.TabIndex = 8
        CoursAppliquéLabel.Text = "Cours Appliqué:"
        '
        'ContreValDHLabel
        '
        ContreValDHLabel.AutoSize = True
        ContreValDHLabel.Location = New System.Drawing.Point(288, 153)
        ContreValDHLabel.Name = "ContreValDHLabel"
        ContreValDHLabel.Size = New System.Drawing.Size(78, 13)
        ContreValDHLabel.TabIndex = 10
        ContreValDHLabel.Text = "Contre Val DH:"
        '
        'OrdreLabel
        '
        OrdreLabel.AutoSize = True
        OrdreLabel.Location = New System.Drawing.Point(330, 179)
        OrdreLabel.Name = "OrdreLabel"
        OrdreLabel.Size = New System.Drawing.Size(36, 13)
        OrdreLabel.TabIndex = 12
        OrdreLabel.Text = "Ordre:"
        '
        'CNILabel
        '
        CNILabel.AutoSize = True
        CNILabel.Location = New System.Drawing.Point(430, 47)
        CNILabel.Name = "CNILabel"
        CNILabel.Size = New System.Drawing.Size(28, 13)
        CNILabel.TabIndex = 14
        CNILabel.Text = "CNI:"
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Location = New System.Drawing.Point(318, 216)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(48, 13)
        AdresseLabel.TabIndex = 16
        AdresseLabel.Text = "Adresse:"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(271, 51)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(114, 26)
        Me.TextBox1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(115, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "N° BORDEREAU:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(NumBorderauLabel)
        Me.GroupBox1.Controls.Add(Me.NumBorderauTextBox)
        Me.GroupBox1.Controls.Add(AdresseLabel)
        Me.GroupBox1.Controls.Add(Me.AdresseTextBox)
        Me.GroupBox1.Controls.Add(CNILabel)
        Me.GroupBox1.Controls.Add(Me.CNITextBox)
        Me.GroupBox1.Controls.Add(OrdreLabel)
        Me.GroupBox1.Controls.Add(Me.OrdreTextBox)
        Me.GroupBox1.Controls.Add(ContreValDHLabel)
        Me.GroupBox1.Controls.Add(Me.ContreValDHTextBox)
        Me.GroupBox1.Controls.Add(CoursAppliquéLabel)
        Me.GroupBox1.Controls.Add(Me.CoursAppliquéTextBox)
        Me.GroupBox1.Controls.Add(MontantVenduLabel)
        Me.GroupBox1.Controls.Add(Me.MontantVenduTextBox)
        Me.GroupBox1.Controls.Add(NatureDeviseLabel)
        Me.GroupBox1.Controls.Add(Me.NatureDeviseTextBox)
        Me.GroupBox1.Controls.Add(PièceLabel)
        Me.GroupBox1.Controls.Add(Me.PièceTextBox)
        Me.GroupBox1.Controls.Add(ClientLabel)
        Me.GroupBox1.Controls.Add(Me.ClientTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(53, 129)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(835, 316)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VENTES"
        '
        'AdresseTextBox
        '
        Me.AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "Adresse", True))
        Me.AdresseTextBox.Location = New System.Drawing.Point(372, 213)
        Me.AdresseTextBox.Name = "AdresseTextBox"
        Me.AdresseTextBox.Size = New System.Drawing.Size(371, 20)
        Me.AdresseTextBox.TabIndex = 17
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
        'CNITextBox
        '
        Me.CNITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "CNI", True))
        Me.CNITextBox.Location = New System.Drawing.Point(464, 44)
        Me.CNITextBox.Name = "CNITextBox"
        Me.CNITextBox.Size = New System.Drawing.Size(100, 20)
        Me.CNITextBox.TabIndex = 15
        '
        'OrdreTextBox
        '
        Me.OrdreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "Ordre", True))
        Me.OrdreTextBox.Location = New System.Drawing.Point(372, 176)
        Me.OrdreTextBox.Name = "OrdreTextBox"
        Me.OrdreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OrdreTextBox.TabIndex = 13
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "ContreValDH", True))
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(372, 150)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ContreValDHTextBox.TabIndex = 11
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "CoursAppliqué", True))
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(372, 124)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CoursAppliquéTextBox.TabIndex = 9
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "MontantVendu", True))
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(372, 98)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MontantVenduTextBox.TabIndex = 7
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "NatureDevise", True))
        Me.NatureDeviseTextBox.Location = New System.Drawing.Point(358, 75)
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        Me.NatureDeviseTextBox.Size = New System.Drawing.Size(325, 20)
        Me.NatureDeviseTextBox.TabIndex = 5
        '
        'PièceTextBox
        '
        Me.PièceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "Pièce", True))
        Me.PièceTextBox.Location = New System.Drawing.Point(313, 44)
        Me.PièceTextBox.Name = "PièceTextBox"
        Me.PièceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PièceTextBox.TabIndex = 3
        '
        'ClientTextBox
        '
        Me.ClientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "Client", True))
        Me.ClientTextBox.Location = New System.Drawing.Point(311, 20)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(372, 20)
        Me.ClientTextBox.TabIndex = 1
        '
        'VenteTableAdapter
        '
        Me.VenteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchatErrTableAdapter = Nothing
        Me.TableAdapterManager.AchatTableAdapter = Nothing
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
        Me.TableAdapterManager.VenteTableAdapter = Me.VenteTableAdapter
        '
        'VenteBindingNavigator
        '
        Me.VenteBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VenteBindingNavigator.BindingSource = Me.VenteBindingSource
        Me.VenteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VenteBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VenteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VenteBindingNavigatorSaveItem})
        Me.VenteBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VenteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VenteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VenteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VenteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VenteBindingNavigator.Name = "VenteBindingNavigator"
        Me.VenteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VenteBindingNavigator.Size = New System.Drawing.Size(986, 25)
        Me.VenteBindingNavigator.TabIndex = 6
        Me.VenteBindingNavigator.Text = "BindingNavigator1"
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
        'VenteBindingNavigatorSaveItem
        '
        Me.VenteBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VenteBindingNavigatorSaveItem.Image = CType(resources.GetObject("VenteBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VenteBindingNavigatorSaveItem.Name = "VenteBindingNavigatorSaveItem"
        Me.VenteBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VenteBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.Location = New System.Drawing.Point(28, 43)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(78, 13)
        NumBorderauLabel.TabIndex = 18
        NumBorderauLabel.Text = "Num Borderau:"
        '
        'NumBorderauTextBox
        '
        Me.NumBorderauTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "NumBorderau", True))
        Me.NumBorderauTextBox.Location = New System.Drawing.Point(112, 40)
        Me.NumBorderauTextBox.Name = "NumBorderauTextBox"
        Me.NumBorderauTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NumBorderauTextBox.TabIndex = 19
        '
        'FMODVNT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(986, 464)
        Me.Controls.Add(Me.VenteBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FMODVNT"
        Me.Text = "FMODVNT"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VenteBindingNavigator.ResumeLayout(False)
        Me.VenteBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents VenteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VenteTableAdapter As Lornefen.ChangeGDataSetTableAdapters.VenteTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VenteBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents VenteBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNITextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantVenduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PièceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumBorderauTextBox As System.Windows.Forms.TextBox
End Class
