<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMenu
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GestionErreurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErreurAchatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaisieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErreurVenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaisieToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerifCaisseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaisseduJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaisseAnnuelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoursAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulterArchiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchiverSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GRTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdBJToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BKAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttijariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DéfaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerifToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RécupererToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeNoireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BAchat = New System.Windows.Forms.Button()
        Me.BVente = New System.Windows.Forms.Button()
        Me.BBanque = New System.Windows.Forms.Button()
        Me.Bcaisse = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BJournal = New System.Windows.Forms.Button()
        Me.BSCuisse = New System.Windows.Forms.Button()
        Me.BImprimM = New System.Windows.Forms.Button()
        Me.Bcommis = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Bsociete = New System.Windows.Forms.Button()
        Me.BDevise = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PQuit = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PQuit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestionErreurToolStripMenuItem, Me.VerifCaisseToolStripMenuItem, Me.CommisToolStripMenuItem, Me.ConsulterArchiveToolStripMenuItem, Me.GrtToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ClientsToolStripMenuItem, Me.ListeNoireToolStripMenuItem, Me.ToolStripMenuItem2, Me.QuitterToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GestionErreurToolStripMenuItem
        '
        Me.GestionErreurToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErreurAchatToolStripMenuItem, Me.ErreurVenteToolStripMenuItem})
        Me.GestionErreurToolStripMenuItem.Name = "GestionErreurToolStripMenuItem"
        Me.GestionErreurToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.GestionErreurToolStripMenuItem.Text = "Gestion Erreur"
        '
        'ErreurAchatToolStripMenuItem
        '
        Me.ErreurAchatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaisieToolStripMenuItem, Me.ConsultationToolStripMenuItem})
        Me.ErreurAchatToolStripMenuItem.Name = "ErreurAchatToolStripMenuItem"
        Me.ErreurAchatToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.ErreurAchatToolStripMenuItem.Text = "Erreur Achat"
        '
        'SaisieToolStripMenuItem
        '
        Me.SaisieToolStripMenuItem.Name = "SaisieToolStripMenuItem"
        Me.SaisieToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.SaisieToolStripMenuItem.Text = "Saisie"
        '
        'ConsultationToolStripMenuItem
        '
        Me.ConsultationToolStripMenuItem.Name = "ConsultationToolStripMenuItem"
        Me.ConsultationToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.ConsultationToolStripMenuItem.Text = "Consultation"
        '
        'ErreurVenteToolStripMenuItem
        '
        Me.ErreurVenteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaisieToolStripMenuItem1, Me.ConsultationToolStripMenuItem1})
        Me.ErreurVenteToolStripMenuItem.Name = "ErreurVenteToolStripMenuItem"
        Me.ErreurVenteToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.ErreurVenteToolStripMenuItem.Text = "Erreur Vente"
        '
        'SaisieToolStripMenuItem1
        '
        Me.SaisieToolStripMenuItem1.Name = "SaisieToolStripMenuItem1"
        Me.SaisieToolStripMenuItem1.Size = New System.Drawing.Size(68, 20)
        Me.SaisieToolStripMenuItem1.Text = "Saisie"
        '
        'ConsultationToolStripMenuItem1
        '
        Me.ConsultationToolStripMenuItem1.Name = "ConsultationToolStripMenuItem1"
        Me.ConsultationToolStripMenuItem1.Size = New System.Drawing.Size(116, 20)
        Me.ConsultationToolStripMenuItem1.Text = "Consultation"
        '
        'VerifCaisseToolStripMenuItem
        '
        Me.VerifCaisseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaisseduJourToolStripMenuItem, Me.CaisseAnnuelleToolStripMenuItem})
        Me.VerifCaisseToolStripMenuItem.Name = "VerifCaisseToolStripMenuItem"
        Me.VerifCaisseToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.VerifCaisseToolStripMenuItem.Text = "Vérif Caisse"
        '
        'CaisseduJourToolStripMenuItem
        '
        Me.CaisseduJourToolStripMenuItem.Name = "CaisseduJourToolStripMenuItem"
        Me.CaisseduJourToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.CaisseduJourToolStripMenuItem.Text = "Caisse du Jour"
        '
        'CaisseAnnuelleToolStripMenuItem
        '
        Me.CaisseAnnuelleToolStripMenuItem.Name = "CaisseAnnuelleToolStripMenuItem"
        Me.CaisseAnnuelleToolStripMenuItem.Size = New System.Drawing.Size(140, 20)
        Me.CaisseAnnuelleToolStripMenuItem.Text = "Caisse Annuelle"
        '
        'CommisToolStripMenuItem
        '
        Me.CommisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoursAToolStripMenuItem})
        Me.CommisToolStripMenuItem.Name = "CommisToolStripMenuItem"
        Me.CommisToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.CommisToolStripMenuItem.Text = "Commis"
        '
        'CoursAToolStripMenuItem
        '
        Me.CoursAToolStripMenuItem.Name = "CoursAToolStripMenuItem"
        Me.CoursAToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.CoursAToolStripMenuItem.Text = "Cours A"
        '
        'ConsulterArchiveToolStripMenuItem
        '
        Me.ConsulterArchiveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivesToolStripMenuItem, Me.ArchiverSiteToolStripMenuItem})
        Me.ConsulterArchiveToolStripMenuItem.Name = "ConsulterArchiveToolStripMenuItem"
        Me.ConsulterArchiveToolStripMenuItem.Size = New System.Drawing.Size(156, 20)
        Me.ConsulterArchiveToolStripMenuItem.Text = "Consulter Archive"
        '
        'ArchivesToolStripMenuItem
        '
        Me.ArchivesToolStripMenuItem.Name = "ArchivesToolStripMenuItem"
        Me.ArchivesToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.ArchivesToolStripMenuItem.Text = "Archives"
        '
        'ArchiverSiteToolStripMenuItem
        '
        Me.ArchiverSiteToolStripMenuItem.Name = "ArchiverSiteToolStripMenuItem"
        Me.ArchiverSiteToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.ArchiverSiteToolStripMenuItem.Text = "Archiver Site"
        '
        'GrtToolStripMenuItem
        '
        Me.GrtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GRTToolStripMenuItem1, Me.OrdreToolStripMenuItem, Me.OrdBJToolStripMenuItem})
        Me.GrtToolStripMenuItem.Name = "GrtToolStripMenuItem"
        Me.GrtToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.GrtToolStripMenuItem.Text = "GRT"
        '
        'GRTToolStripMenuItem1
        '
        Me.GRTToolStripMenuItem1.Name = "GRTToolStripMenuItem1"
        Me.GRTToolStripMenuItem1.Size = New System.Drawing.Size(60, 20)
        Me.GRTToolStripMenuItem1.Text = "GRT"
        '
        'OrdreToolStripMenuItem
        '
        Me.OrdreToolStripMenuItem.Name = "OrdreToolStripMenuItem"
        Me.OrdreToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.OrdreToolStripMenuItem.Text = "Ordre"
        '
        'OrdBJToolStripMenuItem
        '
        Me.OrdBJToolStripMenuItem.Name = "OrdBJToolStripMenuItem"
        Me.OrdBJToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.OrdBJToolStripMenuItem.Text = "Ordre BJ"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BKAMToolStripMenuItem, Me.AttijariToolStripMenuItem, Me.AutresToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(60, 20)
        Me.ToolStripMenuItem3.Text = "Cours"
        '
        'BKAMToolStripMenuItem
        '
        Me.BKAMToolStripMenuItem.Name = "BKAMToolStripMenuItem"
        Me.BKAMToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.BKAMToolStripMenuItem.Text = "BKAM"
        '
        'AttijariToolStripMenuItem
        '
        Me.AttijariToolStripMenuItem.Name = "AttijariToolStripMenuItem"
        Me.AttijariToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.AttijariToolStripMenuItem.Text = "Attijari"
        '
        'AutresToolStripMenuItem
        '
        Me.AutresToolStripMenuItem.Name = "AutresToolStripMenuItem"
        Me.AutresToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.AutresToolStripMenuItem.Text = "Autres"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DéfaultToolStripMenuItem, Me.VerifToolStripMenuItem, Me.ClientToolStripMenuItem, Me.RécupererToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem1.Text = "Outils"
        '
        'DéfaultToolStripMenuItem
        '
        Me.DéfaultToolStripMenuItem.Name = "DéfaultToolStripMenuItem"
        Me.DéfaultToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.DéfaultToolStripMenuItem.Text = "Défaut"
        '
        'VerifToolStripMenuItem
        '
        Me.VerifToolStripMenuItem.Name = "VerifToolStripMenuItem"
        Me.VerifToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.VerifToolStripMenuItem.Text = "Vérif"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ClientToolStripMenuItem.Text = "Client"
        '
        'RécupererToolStripMenuItem
        '
        Me.RécupererToolStripMenuItem.Name = "RécupererToolStripMenuItem"
        Me.RécupererToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.RécupererToolStripMenuItem.Text = "Récupérer"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'ListeNoireToolStripMenuItem
        '
        Me.ListeNoireToolStripMenuItem.Name = "ListeNoireToolStripMenuItem"
        Me.ListeNoireToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.ListeNoireToolStripMenuItem.Text = "Liste Noire"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItem2.Text = "Site Web"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BAchat)
        Me.GroupBox1.Controls.Add(Me.BVente)
        Me.GroupBox1.Controls.Add(Me.BBanque)
        Me.GroupBox1.Controls.Add(Me.Bcaisse)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 235)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opérations"
        '
        'BAchat
        '
        Me.BAchat.Location = New System.Drawing.Point(20, 25)
        Me.BAchat.Name = "BAchat"
        Me.BAchat.Size = New System.Drawing.Size(200, 40)
        Me.BAchat.TabIndex = 0
        Me.BAchat.Text = "Achat"
        Me.BAchat.UseVisualStyleBackColor = True
        '
        'BVente
        '
        Me.BVente.Location = New System.Drawing.Point(20, 75)
        Me.BVente.Name = "BVente"
        Me.BVente.Size = New System.Drawing.Size(200, 40)
        Me.BVente.TabIndex = 1
        Me.BVente.Text = "Vente"
        Me.BVente.UseVisualStyleBackColor = True
        '
        'BBanque
        '
        Me.BBanque.Location = New System.Drawing.Point(20, 125)
        Me.BBanque.Name = "BBanque"
        Me.BBanque.Size = New System.Drawing.Size(200, 40)
        Me.BBanque.TabIndex = 2
        Me.BBanque.Text = "Banque"
        Me.BBanque.UseVisualStyleBackColor = True
        '
        'Bcaisse
        '
        Me.Bcaisse.Location = New System.Drawing.Point(20, 175)
        Me.Bcaisse.Name = "Bcaisse"
        Me.Bcaisse.Size = New System.Drawing.Size(200, 40)
        Me.Bcaisse.TabIndex = 3
        Me.Bcaisse.Text = "Caisse"
        Me.Bcaisse.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.BJournal)
        Me.GroupBox2.Controls.Add(Me.BSCuisse)
        Me.GroupBox2.Location = New System.Drawing.Point(262, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 235)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Consultations"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(20, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 40)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Consultation Achat"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 75)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 40)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Consultation Vente"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BJournal
        '
        Me.BJournal.Location = New System.Drawing.Point(20, 125)
        Me.BJournal.Name = "BJournal"
        Me.BJournal.Size = New System.Drawing.Size(200, 40)
        Me.BJournal.TabIndex = 2
        Me.BJournal.Text = "Journal"
        Me.BJournal.UseVisualStyleBackColor = True
        '
        'BSCuisse
        '
        Me.BSCuisse.Location = New System.Drawing.Point(20, 175)
        Me.BSCuisse.Name = "BSCuisse"
        Me.BSCuisse.Size = New System.Drawing.Size(200, 40)
        Me.BSCuisse.TabIndex = 3
        Me.BSCuisse.Text = "Suivi Caisse"
        Me.BSCuisse.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BImprimM)
        Me.GroupBox3.Controls.Add(Me.Bcommis)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Location = New System.Drawing.Point(512, 110)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 235)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Etats"
        '
        'BImprimM
        '
        Me.BImprimM.Location = New System.Drawing.Point(20, 25)
        Me.BImprimM.Name = "BImprimM"
        Me.BImprimM.Size = New System.Drawing.Size(200, 40)
        Me.BImprimM.TabIndex = 0
        Me.BImprimM.Text = "Imprimés Mensuels"
        Me.BImprimM.UseVisualStyleBackColor = True
        '
        'Bcommis
        '
        Me.Bcommis.Location = New System.Drawing.Point(20, 75)
        Me.Bcommis.Name = "Bcommis"
        Me.Bcommis.Size = New System.Drawing.Size(200, 40)
        Me.Bcommis.TabIndex = 1
        Me.Bcommis.Text = "Commissions"
        Me.Bcommis.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(20, 125)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 40)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Recalcul Cours A"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Bsociete)
        Me.GroupBox4.Controls.Add(Me.BDevise)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(762, 110)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 235)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Paramètres"
        '
        'Bsociete
        '
        Me.Bsociete.Location = New System.Drawing.Point(20, 25)
        Me.Bsociete.Name = "Bsociete"
        Me.Bsociete.Size = New System.Drawing.Size(200, 40)
        Me.Bsociete.TabIndex = 0
        Me.Bsociete.Text = "Société"
        Me.Bsociete.UseVisualStyleBackColor = True
        '
        'BDevise
        '
        Me.BDevise.Location = New System.Drawing.Point(20, 75)
        Me.BDevise.Name = "BDevise"
        Me.BDevise.Size = New System.Drawing.Size(200, 40)
        Me.BDevise.TabIndex = 1
        Me.BDevise.Text = "Devises"
        Me.BDevise.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(20, 125)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PQuit)
        Me.GroupBox5.Location = New System.Drawing.Point(762, 360)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(240, 110)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Quitter"
        '
        'PQuit
        '
        Me.PQuit.BackColor = System.Drawing.Color.Firebrick
        Me.PQuit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PQuit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PQuit.Location = New System.Drawing.Point(20, 25)
        Me.PQuit.Name = "PQuit"
        Me.PQuit.Size = New System.Drawing.Size(200, 70)
        Me.PQuit.TabIndex = 0
        Me.PQuit.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 65)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(586, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Gestion Change version Fevrier 2025  صرف العملات"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'FMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1024, 490)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Principal"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PQuit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Bcommis As System.Windows.Forms.Button
    Friend WithEvents BImprimM As System.Windows.Forms.Button
    Friend WithEvents Bsociete As System.Windows.Forms.Button
    Friend WithEvents PQuit As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents BDevise As System.Windows.Forms.Button
    Public WithEvents BAchat As System.Windows.Forms.Button
    Public WithEvents BVente As System.Windows.Forms.Button
    Public WithEvents BBanque As System.Windows.Forms.Button
    Public WithEvents BJournal As System.Windows.Forms.Button
    Public WithEvents Bcaisse As System.Windows.Forms.Button
    Public WithEvents BSCuisse As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GestionErreurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErreurAchatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaisieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErreurVenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaisieToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DéfaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerifToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents OrdreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerifCaisseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GRTToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdBJToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsulterArchiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchiverSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaisseduJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaisseAnnuelleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RécupererToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
