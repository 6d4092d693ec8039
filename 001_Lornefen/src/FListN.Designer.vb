<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FListN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FListN))
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.ListeNoireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListeNoireTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.ListeNoireTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.ListeNoireBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ListeNoireBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ListeNoireDataGridView = New System.Windows.Forms.DataGridView()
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
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeNoireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeNoireBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListeNoireBindingNavigator.SuspendLayout()
        CType(Me.ListeNoireDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListeNoireBindingSource
        '
        Me.ListeNoireBindingSource.DataMember = "ListeNoire"
        Me.ListeNoireBindingSource.DataSource = Me.ChangeGDataSet
        '
        'ListeNoireTableAdapter
        '
        Me.ListeNoireTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ListeNoireTableAdapter = Me.ListeNoireTableAdapter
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
        'ListeNoireBindingNavigator
        '
        Me.ListeNoireBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ListeNoireBindingNavigator.BindingSource = Me.ListeNoireBindingSource
        Me.ListeNoireBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ListeNoireBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ListeNoireBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ListeNoireBindingNavigatorSaveItem})
        Me.ListeNoireBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ListeNoireBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ListeNoireBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ListeNoireBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ListeNoireBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ListeNoireBindingNavigator.Name = "ListeNoireBindingNavigator"
        Me.ListeNoireBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ListeNoireBindingNavigator.Size = New System.Drawing.Size(1276, 25)
        Me.ListeNoireBindingNavigator.TabIndex = 0
        Me.ListeNoireBindingNavigator.Text = "BindingNavigator1"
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
        'ListeNoireBindingNavigatorSaveItem
        '
        Me.ListeNoireBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ListeNoireBindingNavigatorSaveItem.Image = CType(resources.GetObject("ListeNoireBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ListeNoireBindingNavigatorSaveItem.Name = "ListeNoireBindingNavigatorSaveItem"
        Me.ListeNoireBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ListeNoireBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'ListeNoireDataGridView
        '
        Me.ListeNoireDataGridView.AllowUserToAddRows = False
        Me.ListeNoireDataGridView.AllowUserToDeleteRows = False
        Me.ListeNoireDataGridView.AllowUserToOrderColumns = True
        Me.ListeNoireDataGridView.AutoGenerateColumns = False
        Me.ListeNoireDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ListeNoireDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.ListeNoireDataGridView.DataSource = Me.ListeNoireBindingSource
        Me.ListeNoireDataGridView.Location = New System.Drawing.Point(12, 44)
        Me.ListeNoireDataGridView.Name = "ListeNoireDataGridView"
        Me.ListeNoireDataGridView.ReadOnly = True
        Me.ListeNoireDataGridView.Size = New System.Drawing.Size(1235, 664)
        Me.ListeNoireDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Réf"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Réf"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Date inscription"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date inscription"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Prénom"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Prénom"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Nom"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Nom et prénom (Arabe)"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nom et prénom (Arabe)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Date de naissance"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Date de naissance"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CIN"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CIN"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Lieu de naissance"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Lieu de naissance"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Nationalité"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Nationalité"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Passeport"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Passeport"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Décision CNASNU"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Décision CNASNU"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BO"
        Me.DataGridViewTextBoxColumn13.HeaderText = "BO"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'FListN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(1276, 731)
        Me.Controls.Add(Me.ListeNoireDataGridView)
        Me.Controls.Add(Me.ListeNoireBindingNavigator)
        Me.Name = "FListN"
        Me.Text = "FListN"
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeNoireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeNoireBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListeNoireBindingNavigator.ResumeLayout(False)
        Me.ListeNoireBindingNavigator.PerformLayout()
        CType(Me.ListeNoireDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents ListeNoireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListeNoireTableAdapter As Lornefen.ChangeGDataSetTableAdapters.ListeNoireTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ListeNoireBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ListeNoireBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListeNoireDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
