Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtatDotation1() As EtatDotation1DataTable
        Get
            Return Me.tableEtatDotation1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtatDotation2() As EtatDotation2DataTable
        Get
            Return Me.tableEtatDotation2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtatDotation3() As EtatDotation3DataTable
        Get
            Return Me.tableEtatDotation3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtatDotation4() As EtatDotation4DataTable
        Get
            Return Me.tableEtatDotation4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListeNoire() As ListeNoireDataTable
        Get
            Return Me.tableListeNoire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recap() As RecapDataTable
        Get
            Return Me.tableRecap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReleveBnk() As ReleveBnkDataTable
        Get
            Return Me.tableReleveBnk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelMensuelAch() As RelMensuelAchDataTable
        Get
            Return Me.tableRelMensuelAch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelMensuelVent() As RelMensuelVentDataTable
        Get
            Return Me.tableRelMensuelVent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tmpachat() As TmpachatDataTable
        Get
            Return Me.tableTmpachat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpBanque() As TmpBanqueDataTable
        Get
            Return Me.tableTmpBanque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpD() As tmpDDataTable
        Get
            Return Me.tabletmpD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tmpvente() As TmpventeDataTable
        Get
            Return Me.tableTmpvente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property utilisat() As utilisatDataTable
        Get
            Return Me.tableutilisat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vente() As VenteDataTable
        Get
            Return Me.tableVente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ChangeGDataSet = CType(MyBase.Clone,ChangeGDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ChangeGDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ChangeGDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAchat = New AchatDataTable()
        MyBase.Tables.Add(Me.tableAchat)
        Me.tableAchatErr = New AchatErrDataTable()
        MyBase.Tables.Add(Me.tableAchatErr)
        Me.tableAttij = New AttijDataTable()
        MyBase.Tables.Add(Me.tableAttij)
        Me.tableAttija = New AttijaDataTable()
        MyBase.Tables.Add(Me.tableAttija)
        Me.tableBanque = New BanqueDataTable()
        MyBase.Tables.Add(Me.tableBanque)
        Me.tableBanqueMar = New BanqueMarDataTable()
        MyBase.Tables.Add(Me.tableBanqueMar)
        Me.tableC30j = New C30jDataTable()
        MyBase.Tables.Add(Me.tableC30j)
        Me.tableCaisse = New CaisseDataTable()
        MyBase.Tables.Add(Me.tableCaisse)
        Me.tableCédants = New CédantsDataTable()
        MyBase.Tables.Add(Me.tableCédants)
        Me.tableCheque = New ChequeDataTable()
        MyBase.Tables.Add(Me.tableCheque)
        Me.tableCirculaire = New CirculaireDataTable()
        MyBase.Tables.Add(Me.tableCirculaire)
        Me.tableClient = New ClientDataTable()
        MyBase.Tables.Add(Me.tableClient)
        Me.tableCodeBnk = New CodeBnkDataTable()
        MyBase.Tables.Add(Me.tableCodeBnk)
        Me.tableCodeDevice = New CodeDeviceDataTable()
        MyBase.Tables.Add(Me.tableCodeDevice)
        Me.tableCourbes = New CourbesDataTable()
        MyBase.Tables.Add(Me.tableCourbes)
        Me.tableCoursJ = New CoursJDataTable()
        MyBase.Tables.Add(Me.tableCoursJ)
        Me.tableCoursJ18VALRILIN = New CoursJ18VALRILINDataTable()
        MyBase.Tables.Add(Me.tableCoursJ18VALRILIN)
        Me.tableCoursJG = New CoursJGDataTable()
        MyBase.Tables.Add(Me.tableCoursJG)
        Me.tabledefaut = New defautDataTable()
        MyBase.Tables.Add(Me.tabledefaut)
        Me.tabledevise = New deviseDataTable()
        MyBase.Tables.Add(Me.tabledevise)
        Me.tableDotation = New DotationDataTable()
        MyBase.Tables.Add(Me.tableDotation)
        Me.tableDotG = New DotGDataTable()
        MyBase.Tables.Add(Me.tableDotG)
        Me.tableDotGF = New DotGFDataTable()
        MyBase.Tables.Add(Me.tableDotGF)
        Me.tableDVJ = New DVJDataTable()
        MyBase.Tables.Add(Me.tableDVJ)
        Me.tableEjournal = New EjournalDataTable()
        MyBase.Tables.Add(Me.tableEjournal)
        Me.tableEMensuel = New EMensuelDataTable()
        MyBase.Tables.Add(Me.tableEMensuel)
        Me.tableetablis = New etablisDataTable()
        MyBase.Tables.Add(Me.tableetablis)
        Me.tableEtatDotation1 = New EtatDotation1DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation1)
        Me.tableEtatDotation2 = New EtatDotation2DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation2)
        Me.tableEtatDotation3 = New EtatDotation3DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation3)
        Me.tableEtatDotation4 = New EtatDotation4DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation4)
        Me.tableEtatRecapulat = New EtatRecapulatDataTable()
        MyBase.Tables.Add(Me.tableEtatRecapulat)
        Me.tablefichstok = New fichstokDataTable()
        MyBase.Tables.Add(Me.tablefichstok)
        Me.tableJournal = New JournalDataTable()
        MyBase.Tables.Add(Me.tableJournal)
        Me.tableJournalErr = New JournalErrDataTable()
        MyBase.Tables.Add(Me.tableJournalErr)
        Me.tableListeNoire = New ListeNoireDataTable()
        MyBase.Tables.Add(Me.tableListeNoire)
        Me.tableNbre = New NbreDataTable()
        MyBase.Tables.Add(Me.tableNbre)
        Me.tablePart = New PartDataTable()
        MyBase.Tables.Add(Me.tablePart)
        Me.tablePays = New PaysDataTable()
        MyBase.Tables.Add(Me.tablePays)
        Me.tableRecap = New RecapDataTable()
        MyBase.Tables.Add(Me.tableRecap)
        Me.tableReleveA = New ReleveADataTable()
        MyBase.Tables.Add(Me.tableReleveA)
        Me.tableReleveBnk = New ReleveBnkDataTable()
        MyBase.Tables.Add(Me.tableReleveBnk)
        Me.tableReleveV = New ReleveVDataTable()
        MyBase.Tables.Add(Me.tableReleveV)
        Me.tableRelMensuelAch = New RelMensuelAchDataTable()
        MyBase.Tables.Add(Me.tableRelMensuelAch)
        Me.tableRelMensuelAch0 = New RelMensuelAch0DataTable()
        MyBase.Tables.Add(Me.tableRelMensuelAch0)
        Me.tableRelMensuelVent = New RelMensuelVentDataTable()
        MyBase.Tables.Add(Me.tableRelMensuelVent)
        Me.tableRelMensuelVent0 = New RelMensuelVent0DataTable()
        MyBase.Tables.Add(Me.tableRelMensuelVent0)
        Me.tableSuivDev = New SuivDevDataTable()
        MyBase.Tables.Add(Me.tableSuivDev)
        Me.tableTable_des_erreurs = New Table_des_erreursDataTable()
        MyBase.Tables.Add(Me.tableTable_des_erreurs)
        Me.tableTmpachat = New TmpachatDataTable()
        MyBase.Tables.Add(Me.tableTmpachat)
        Me.tableTmpBanque = New TmpBanqueDataTable()
        MyBase.Tables.Add(Me.tableTmpBanque)
        Me.tabletmpD = New tmpDDataTable()
        MyBase.Tables.Add(Me.tabletmpD)
        Me.tabletmpDC = New tmpDCDataTable()
        MyBase.Tables.Add(Me.tabletmpDC)
        Me.tabletmpdevise = New tmpdeviseDataTable()
        MyBase.Tables.Add(Me.tabletmpdevise)
        Me.tableTmpvente = New TmpventeDataTable()
        MyBase.Tables.Add(Me.tableTmpvente)
        Me.tableTOTDVJ = New TOTDVJDataTable()
        MyBase.Tables.Add(Me.tableTOTDVJ)
        Me.tableutilisat = New utilisatDataTable()
        MyBase.Tables.Add(Me.tableutilisat)
        Me.tablevalidcaisse = New validcaisseDataTable()
        MyBase.Tables.Add(Me.tablevalidcaisse)
        Me.tableVente = New VenteDataTable()
        MyBase.Tables.Add(Me.tableVente)
        Me.tableVenteErr = New VenteErrDataTable()
        MyBase.Tables.Add(Me.tableVenteErr)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
