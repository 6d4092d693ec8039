<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFF5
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
        Dim NomEtabLabel As System.Windows.Forms.Label
        Dim AdressEtabLabel As System.Windows.Forms.Label
        Dim NumAutoriseLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim NumBTLabel As System.Windows.Forms.Label
        Dim NumBTLabel1 As System.Windows.Forms.Label
        Dim DateOLabel1 As System.Windows.Forms.Label
        Dim DateOLabel As System.Windows.Forms.Label
        Dim NatureDeviseLabel As System.Windows.Forms.Label
        Dim MontantAchetéLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FFF5))
        Me.TmpachatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangeGDataSet = New Lornefen.ChangeGDataSet()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TmpachatTableAdapter = New Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter()
        Me.TableAdapterManager = New Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager()
        Me.NomEtabTextBox = New System.Windows.Forms.TextBox()
        Me.AdressEtabTextBox = New System.Windows.Forms.TextBox()
        Me.NumAutoriseTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.NumBTTextBox = New System.Windows.Forms.TextBox()
        Me.NumBTTextBox1 = New System.Windows.Forms.TextBox()
        Me.DateOTextBox = New System.Windows.Forms.TextBox()
        Me.DateOTextBox1 = New System.Windows.Forms.TextBox()
        Me.NatureDeviseTextBox = New System.Windows.Forms.TextBox()
        Me.MontantAchetéTextBox = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        NomEtabLabel = New System.Windows.Forms.Label()
        AdressEtabLabel = New System.Windows.Forms.Label()
        NumAutoriseLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        NumBTLabel = New System.Windows.Forms.Label()
        NumBTLabel1 = New System.Windows.Forms.Label()
        DateOLabel1 = New System.Windows.Forms.Label()
        DateOLabel = New System.Windows.Forms.Label()
        NatureDeviseLabel = New System.Windows.Forms.Label()
        MontantAchetéLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        TotalLabel = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomEtabLabel
        '
        resources.ApplyResources(NomEtabLabel, "NomEtabLabel")
        NomEtabLabel.Name = "NomEtabLabel"
        '
        'AdressEtabLabel
        '
        resources.ApplyResources(AdressEtabLabel, "AdressEtabLabel")
        AdressEtabLabel.Name = "AdressEtabLabel"
        '
        'NumAutoriseLabel
        '
        resources.ApplyResources(NumAutoriseLabel, "NumAutoriseLabel")
        NumAutoriseLabel.Name = "NumAutoriseLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'NumBTLabel
        '
        resources.ApplyResources(NumBTLabel, "NumBTLabel")
        NumBTLabel.Name = "NumBTLabel"
        '
        'NumBTLabel1
        '
        resources.ApplyResources(NumBTLabel1, "NumBTLabel1")
        NumBTLabel1.Name = "NumBTLabel1"
        '
        'DateOLabel1
        '
        resources.ApplyResources(DateOLabel1, "DateOLabel1")
        DateOLabel1.Name = "DateOLabel1"
        '
        'DateOLabel
        '
        resources.ApplyResources(DateOLabel, "DateOLabel")
        DateOLabel.Name = "DateOLabel"
        '
        'NatureDeviseLabel
        '
        resources.ApplyResources(NatureDeviseLabel, "NatureDeviseLabel")
        NatureDeviseLabel.Name = "NatureDeviseLabel"
        '
        'MontantAchetéLabel
        '
        resources.ApplyResources(MontantAchetéLabel, "MontantAchetéLabel")
        MontantAchetéLabel.Name = "MontantAchetéLabel"
        '
        'CoursAppliquéLabel
        '
        resources.ApplyResources(CoursAppliquéLabel, "CoursAppliquéLabel")
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        '
        'ContreValDHLabel
        '
        resources.ApplyResources(ContreValDHLabel, "ContreValDHLabel")
        ContreValDHLabel.Name = "ContreValDHLabel"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'TmpachatBindingSource
        '
        Me.TmpachatBindingSource.DataMember = "Tmpachat"
        Me.TmpachatBindingSource.DataSource = Me.ChangeGDataSet
        '
        'ChangeGDataSet
        '
        Me.ChangeGDataSet.DataSetName = "ChangeGDataSet"
        Me.ChangeGDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'TmpachatTableAdapter
        '
        Me.TmpachatTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TmpachatTableAdapter = Me.TmpachatTableAdapter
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
        'NomEtabTextBox
        '
        Me.NomEtabTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.NomEtabTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NomEtabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NomEtab", True))
        resources.ApplyResources(Me.NomEtabTextBox, "NomEtabTextBox")
        Me.NomEtabTextBox.Name = "NomEtabTextBox"
        '
        'AdressEtabTextBox
        '
        Me.AdressEtabTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.AdressEtabTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdressEtabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "AdressEtab", True))
        resources.ApplyResources(Me.AdressEtabTextBox, "AdressEtabTextBox")
        Me.AdressEtabTextBox.Name = "AdressEtabTextBox"
        '
        'NumAutoriseTextBox
        '
        Me.NumAutoriseTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.NumAutoriseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumAutoriseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NumAutorise", True))
        resources.ApplyResources(Me.NumAutoriseTextBox, "NumAutoriseTextBox")
        Me.NumAutoriseTextBox.Name = "NumAutoriseTextBox"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NumAutorise", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "AdressEtab", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NomEtab", True))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'NumBTTextBox
        '
        Me.NumBTTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.NumBTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumBTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NumBT", True))
        resources.ApplyResources(Me.NumBTTextBox, "NumBTTextBox")
        Me.NumBTTextBox.Name = "NumBTTextBox"
        '
        'NumBTTextBox1
        '
        Me.NumBTTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.NumBTTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumBTTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NumBT", True))
        resources.ApplyResources(Me.NumBTTextBox1, "NumBTTextBox1")
        Me.NumBTTextBox1.Name = "NumBTTextBox1"
        '
        'DateOTextBox
        '
        Me.DateOTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.DateOTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "DateO", True))
        resources.ApplyResources(Me.DateOTextBox, "DateOTextBox")
        Me.DateOTextBox.Name = "DateOTextBox"
        '
        'DateOTextBox1
        '
        Me.DateOTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.DateOTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateOTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "DateO", True))
        resources.ApplyResources(Me.DateOTextBox1, "DateOTextBox1")
        Me.DateOTextBox1.Name = "DateOTextBox1"
        '
        'NatureDeviseTextBox
        '
        Me.NatureDeviseTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.NatureDeviseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NatureDeviseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NatureDevise", True))
        resources.ApplyResources(Me.NatureDeviseTextBox, "NatureDeviseTextBox")
        Me.NatureDeviseTextBox.Name = "NatureDeviseTextBox"
        '
        'MontantAchetéTextBox
        '
        Me.MontantAchetéTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MontantAchetéTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MontantAchetéTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "MontantAcheté", True))
        resources.ApplyResources(Me.MontantAchetéTextBox, "MontantAchetéTextBox")
        Me.MontantAchetéTextBox.Name = "MontantAchetéTextBox"
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.CoursAppliquéTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CoursAppliquéTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "CoursAppliqué", True))
        resources.ApplyResources(Me.CoursAppliquéTextBox, "CoursAppliquéTextBox")
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ContreValDHTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContreValDHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "ContreValDH", True))
        resources.ApplyResources(Me.ContreValDHTextBox, "ContreValDHTextBox")
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "ContreValDH", True))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "CoursAppliqué", True))
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "MontantAcheté", True))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "NatureDevise", True))
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'TotalLabel
        '
        resources.ApplyResources(TotalLabel, "TotalLabel")
        TotalLabel.Name = "TotalLabel"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "Total", True))
        resources.ApplyResources(Me.TotalTextBox, "TotalTextBox")
        Me.TotalTextBox.Name = "TotalTextBox"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TmpachatBindingSource, "Total", True))
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'FFF5
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(TotalLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(ContreValDHLabel)
        Me.Controls.Add(Me.ContreValDHTextBox)
        Me.Controls.Add(CoursAppliquéLabel)
        Me.Controls.Add(Me.CoursAppliquéTextBox)
        Me.Controls.Add(MontantAchetéLabel)
        Me.Controls.Add(Me.MontantAchetéTextBox)
        Me.Controls.Add(NatureDeviseLabel)
        Me.Controls.Add(Me.NatureDeviseTextBox)
        Me.Controls.Add(DateOLabel)
        Me.Controls.Add(Me.DateOTextBox1)
        Me.Controls.Add(DateOLabel1)
        Me.Controls.Add(Me.DateOTextBox)
        Me.Controls.Add(NumBTLabel1)
        Me.Controls.Add(Me.NumBTTextBox1)
        Me.Controls.Add(NumBTLabel)
        Me.Controls.Add(Me.NumBTTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(NumAutoriseLabel)
        Me.Controls.Add(Me.NumAutoriseTextBox)
        Me.Controls.Add(AdressEtabLabel)
        Me.Controls.Add(Me.AdressEtabTextBox)
        Me.Controls.Add(NomEtabLabel)
        Me.Controls.Add(Me.NomEtabTextBox)
        Me.Name = "FFF5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TmpachatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeGDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TmpachatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents TmpachatTableAdapter As Lornefen.ChangeGDataSetTableAdapters.TmpachatTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantAchetéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NatureDeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumBTTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumBTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents NumAutoriseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdressEtabTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomEtabTextBox As System.Windows.Forms.TextBox
    Public WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
End Class
