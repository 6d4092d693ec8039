Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ChangeGDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAchat As AchatDataTable
    
    Private tableAchatErr As AchatErrDataTable
    
    Private tableAttij As AttijDataTable
    
    Private tableAttija As AttijaDataTable
    
    Private tableBanque As BanqueDataTable
    
    Private tableBanqueMar As BanqueMarDataTable
    
    Private tableC30j As C30jDataTable
    
    Private tableCaisse As CaisseDataTable
    
    Private tableCédants As CédantsDataTable
    
    Private tableCheque As ChequeDataTable
    
    Private tableCirculaire As CirculaireDataTable
    
    Private tableClient As ClientDataTable
    
    Private tableCodeBnk As CodeBnkDataTable
    
    Private tableCodeDevice As CodeDeviceDataTable
    
    Private tableCourbes As CourbesDataTable
    
    Private tableCoursJ As CoursJDataTable
    
    Private tableCoursJ18VALRILIN As CoursJ18VALRILINDataTable
    
    Private tableCoursJG As CoursJGDataTable
    
    Private tabledefaut As defautDataTable
    
    Private tabledevise As deviseDataTable
    
    Private tableDotation As DotationDataTable
    
    Private tableDotG As DotGDataTable
    
    Private tableDotGF As DotGFDataTable
    
    Private tableDVJ As DVJDataTable
    
    Private tableEjournal As EjournalDataTable
    
    Private tableEMensuel As EMensuelDataTable
    
    Private tableetablis As etablisDataTable
    
    Private tableEtatDotation1 As EtatDotation1DataTable
    
    Private tableEtatDotation2 As EtatDotation2DataTable
    
    Private tableEtatDotation3 As EtatDotation3DataTable
    
    Private tableEtatDotation4 As EtatDotation4DataTable
    
    Private tableEtatRecapulat As EtatRecapulatDataTable
    
    Private tablefichstok As fichstokDataTable
    
    Private tableJournal As JournalDataTable
    
    Private tableJournalErr As JournalErrDataTable
    
    Private tableListeNoire As ListeNoireDataTable
    
    Private tableNbre As NbreDataTable
    
    Private tablePart As PartDataTable
    
    Private tablePays As PaysDataTable
    
    Private tableRecap As RecapDataTable
    
    Private tableReleveA As ReleveADataTable
    
    Private tableReleveBnk As ReleveBnkDataTable
    
    Private tableReleveV As ReleveVDataTable
    
    Private tableRelMensuelAch As RelMensuelAchDataTable
    
    Private tableRelMensuelAch0 As RelMensuelAch0DataTable
    
    Private tableRelMensuelVent As RelMensuelVentDataTable
    
    Private tableRelMensuelVent0 As RelMensuelVent0DataTable
    
    Private tableSuivDev As SuivDevDataTable
    
    Private tableTable_des_erreurs As Table_des_erreursDataTable
    
    Private tableTmpachat As TmpachatDataTable
    
    Private tableTmpBanque As TmpBanqueDataTable
    
    Private tabletmpD As tmpDDataTable
    
    Private tabletmpDC As tmpDCDataTable
    
    Private tabletmpdevise As tmpdeviseDataTable
    
    Private tableTmpvente As TmpventeDataTable
    
    Private tableTOTDVJ As TOTDVJDataTable
    
    Private tableutilisat As utilisatDataTable
    
    Private tablevalidcaisse As validcaisseDataTable
    
    Private tableVente As VenteDataTable
    
    Private tableVenteErr As VenteErrDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Achat")) Is Nothing) Then
                MyBase.Tables.Add(New AchatDataTable(ds.Tables("Achat")))
            End If
            If (Not (ds.Tables("AchatErr")) Is Nothing) Then
                MyBase.Tables.Add(New AchatErrDataTable(ds.Tables("AchatErr")))
            End If
            If (Not (ds.Tables("Attij")) Is Nothing) Then
                MyBase.Tables.Add(New AttijDataTable(ds.Tables("Attij")))
            End If
            If (Not (ds.Tables("Attija")) Is Nothing) Then
                MyBase.Tables.Add(New AttijaDataTable(ds.Tables("Attija")))
            End If
            If (Not (ds.Tables("Banque")) Is Nothing) Then
                MyBase.Tables.Add(New BanqueDataTable(ds.Tables("Banque")))
            End If
            If (Not (ds.Tables("BanqueMar")) Is Nothing) Then
                MyBase.Tables.Add(New BanqueMarDataTable(ds.Tables("BanqueMar")))
            End If
            If (Not (ds.Tables("C30j")) Is Nothing) Then
                MyBase.Tables.Add(New C30jDataTable(ds.Tables("C30j")))
            End If
            If (Not (ds.Tables("Caisse")) Is Nothing) Then
                MyBase.Tables.Add(New CaisseDataTable(ds.Tables("Caisse")))
            End If
            If (Not (ds.Tables("Cédants")) Is Nothing) Then
                MyBase.Tables.Add(New CédantsDataTable(ds.Tables("Cédants")))
            End If
            If (Not (ds.Tables("Cheque")) Is Nothing) Then
                MyBase.Tables.Add(New ChequeDataTable(ds.Tables("Cheque")))
            End If
            If (Not (ds.Tables("Circulaire")) Is Nothing) Then
                MyBase.Tables.Add(New CirculaireDataTable(ds.Tables("Circulaire")))
            End If
            If (Not (ds.Tables("Client")) Is Nothing) Then
                MyBase.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("CodeBnk")) Is Nothing) Then
                MyBase.Tables.Add(New CodeBnkDataTable(ds.Tables("CodeBnk")))
            End If
            If (Not (ds.Tables("CodeDevice")) Is Nothing) Then
                MyBase.Tables.Add(New CodeDeviceDataTable(ds.Tables("CodeDevice")))
            End If
            If (Not (ds.Tables("Courbes")) Is Nothing) Then
                MyBase.Tables.Add(New CourbesDataTable(ds.Tables("Courbes")))
            End If
            If (Not (ds.Tables("CoursJ")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJDataTable(ds.Tables("CoursJ")))
            End If
            If (Not (ds.Tables("CoursJ18VALRILIN")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18VALRILINDataTable(ds.Tables("CoursJ18VALRILIN")))
            End If
            If (Not (ds.Tables("CoursJG")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJGDataTable(ds.Tables("CoursJG")))
            End If
            If (Not (ds.Tables("defaut")) Is Nothing) Then
                MyBase.Tables.Add(New defautDataTable(ds.Tables("defaut")))
            End If
            If (Not (ds.Tables("devise")) Is Nothing) Then
                MyBase.Tables.Add(New deviseDataTable(ds.Tables("devise")))
            End If
            If (Not (ds.Tables("Dotation")) Is Nothing) Then
                MyBase.Tables.Add(New DotationDataTable(ds.Tables("Dotation")))
            End If
            If (Not (ds.Tables("DotG")) Is Nothing) Then
                MyBase.Tables.Add(New DotGDataTable(ds.Tables("DotG")))
            End If
            If (Not (ds.Tables("DotGF")) Is Nothing) Then
                MyBase.Tables.Add(New DotGFDataTable(ds.Tables("DotGF")))
            End If
            If (Not (ds.Tables("DVJ")) Is Nothing) Then
                MyBase.Tables.Add(New DVJDataTable(ds.Tables("DVJ")))
            End If
            If (Not (ds.Tables("Ejournal")) Is Nothing) Then
                MyBase.Tables.Add(New EjournalDataTable(ds.Tables("Ejournal")))
            End If
            If (Not (ds.Tables("EMensuel")) Is Nothing) Then
                MyBase.Tables.Add(New EMensuelDataTable(ds.Tables("EMensuel")))
            End If
            If (Not (ds.Tables("etablis")) Is Nothing) Then
                MyBase.Tables.Add(New etablisDataTable(ds.Tables("etablis")))
            End If
            If (Not (ds.Tables("EtatDotation1")) Is Nothing) Then
                MyBase.Tables.Add(New EtatDotation1DataTable(ds.Tables("EtatDotation1")))
            End If
            If (Not (ds.Tables("EtatDotation2")) Is Nothing) Then
                MyBase.Tables.Add(New EtatDotation2DataTable(ds.Tables("EtatDotation2")))
            End If
            If (Not (ds.Tables("EtatDotation3")) Is Nothing) Then
                MyBase.Tables.Add(New EtatDotation3DataTable(ds.Tables("EtatDotation3")))
            End If
            If (Not (ds.Tables("EtatDotation4")) Is Nothing) Then
                MyBase.Tables.Add(New EtatDotation4DataTable(ds.Tables("EtatDotation4")))
            End If
            If (Not (ds.Tables("EtatRecapulat")) Is Nothing) Then
                MyBase.Tables.Add(New EtatRecapulatDataTable(ds.Tables("EtatRecapulat")))
            End If
            If (Not (ds.Tables("fichstok")) Is Nothing) Then
                MyBase.Tables.Add(New fichstokDataTable(ds.Tables("fichstok")))
            End If
            If (Not (ds.Tables("Journal")) Is Nothing) Then
                MyBase.Tables.Add(New JournalDataTable(ds.Tables("Journal")))
            End If
            If (Not (ds.Tables("JournalErr")) Is Nothing) Then
                MyBase.Tables.Add(New JournalErrDataTable(ds.Tables("JournalErr")))
            End If
            If (Not (ds.Tables("ListeNoire")) Is Nothing) Then
                MyBase.Tables.Add(New ListeNoireDataTable(ds.Tables("ListeNoire")))
            End If
            If (Not (ds.Tables("Nbre")) Is Nothing) Then
                MyBase.Tables.Add(New NbreDataTable(ds.Tables("Nbre")))
            End If
            If (Not (ds.Tables("Part")) Is Nothing) Then
                MyBase.Tables.Add(New PartDataTable(ds.Tables("Part")))
            End If
            If (Not (ds.Tables("Pays")) Is Nothing) Then
                MyBase.Tables.Add(New PaysDataTable(ds.Tables("Pays")))
            End If
            If (Not (ds.Tables("Recap")) Is Nothing) Then
                MyBase.Tables.Add(New RecapDataTable(ds.Tables("Recap")))
            End If
            If (Not (ds.Tables("ReleveA")) Is Nothing) Then
                MyBase.Tables.Add(New ReleveADataTable(ds.Tables("ReleveA")))
            End If
            If (Not (ds.Tables("ReleveBnk")) Is Nothing) Then
                MyBase.Tables.Add(New ReleveBnkDataTable(ds.Tables("ReleveBnk")))
            End If
            If (Not (ds.Tables("ReleveV")) Is Nothing) Then
                MyBase.Tables.Add(New ReleveVDataTable(ds.Tables("ReleveV")))
            End If
            If (Not (ds.Tables("RelMensuelAch")) Is Nothing) Then
                MyBase.Tables.Add(New RelMensuelAchDataTable(ds.Tables("RelMensuelAch")))
            End If
            If (Not (ds.Tables("RelMensuelAch0")) Is Nothing) Then
                MyBase.Tables.Add(New RelMensuelAch0DataTable(ds.Tables("RelMensuelAch0")))
            End If
            If (Not (ds.Tables("RelMensuelVent")) Is Nothing) Then
                MyBase.Tables.Add(New RelMensuelVentDataTable(ds.Tables("RelMensuelVent")))
            End If
            If (Not (ds.Tables("RelMensuelVent0")) Is Nothing) Then
                MyBase.Tables.Add(New RelMensuelVent0DataTable(ds.Tables("RelMensuelVent0")))
            End If
            If (Not (ds.Tables("SuivDev")) Is Nothing) Then
                MyBase.Tables.Add(New SuivDevDataTable(ds.Tables("SuivDev")))
            End If
            If (Not (ds.Tables("Table des erreurs")) Is Nothing) Then
                MyBase.Tables.Add(New Table_des_erreursDataTable(ds.Tables("Table des erreurs")))
            End If
            If (Not (ds.Tables("Tmpachat")) Is Nothing) Then
                MyBase.Tables.Add(New TmpachatDataTable(ds.Tables("Tmpachat")))
            End If
            If (Not (ds.Tables("TmpBanque")) Is Nothing) Then
                MyBase.Tables.Add(New TmpBanqueDataTable(ds.Tables("TmpBanque")))
            End If
            If (Not (ds.Tables("tmpD")) Is Nothing) Then
                MyBase.Tables.Add(New tmpDDataTable(ds.Tables("tmpD")))
            End If
            If (Not (ds.Tables("tmpDC")) Is Nothing) Then
                MyBase.Tables.Add(New tmpDCDataTable(ds.Tables("tmpDC")))
            End If
            If (Not (ds.Tables("tmpdevise")) Is Nothing) Then
                MyBase.Tables.Add(New tmpdeviseDataTable(ds.Tables("tmpdevise")))
            End If
            If (Not (ds.Tables("Tmpvente")) Is Nothing) Then
                MyBase.Tables.Add(New TmpventeDataTable(ds.Tables("Tmpvente")))
            End If
            If (Not (ds.Tables("TOTDVJ")) Is Nothing) Then
                MyBase.Tables.Add(New TOTDVJDataTable(ds.Tables("TOTDVJ")))
            End If
            If (Not (ds.Tables("utilisat")) Is Nothing) Then
                MyBase.Tables.Add(New utilisatDataTable(ds.Tables("utilisat")))
            End If
            If (Not (ds.Tables("validcaisse")) Is Nothing) Then
                MyBase.Tables.Add(New validcaisseDataTable(ds.Tables("validcaisse")))
            End If
            If (Not (ds.Tables("Vente")) Is Nothing) Then
                MyBase.Tables.Add(New VenteDataTable(ds.Tables("Vente")))
            End If
            If (Not (ds.Tables("VenteErr")) Is Nothing) Then
                MyBase.Tables.Add(New VenteErrDataTable(ds.Tables("VenteErr")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Achat() As AchatDataTable
        Get
            Return Me.tableAchat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AchatErr() As AchatErrDataTable
        Get
            Return Me.tableAchatErr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attij() As AttijDataTable
        Get
            Return Me.tableAttij
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attija() As AttijaDataTable
        Get
            Return Me.tableAttija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Banque() As BanqueDataTable
        Get
            Return Me.tableBanque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BanqueMar() As BanqueMarDataTable
        Get
            Return Me.tableBanqueMar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C30j() As C30jDataTable
        Get
            Return Me.tableC30j
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caisse() As CaisseDataTable
        Get
            Return Me.tableCaisse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cédants() As CédantsDataTable
        Get
            Return Me.tableCédants
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cheque() As ChequeDataTable
        Get
            Return Me.tableCheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Circulaire() As CirculaireDataTable
        Get
            Return Me.tableCirculaire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client() As ClientDataTable
        Get
            Return Me.tableClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeBnk() As CodeBnkDataTable
        Get
            Return Me.tableCodeBnk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeDevice() As CodeDeviceDataTable
        Get
            Return Me.tableCodeDevice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Courbes() As CourbesDataTable
        Get
            Return Me.tableCourbes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CoursJ() As CoursJDataTable
        Get
            Return Me.tableCoursJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CoursJ18VALRILIN() As CoursJ18VALRILINDataTable
        Get
            Return Me.tableCoursJ18VALRILIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CoursJG() As CoursJGDataTable
        Get
            Return Me.tableCoursJG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defaut() As defautDataTable
        Get
            Return Me.tabledefaut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property devise() As deviseDataTable
        Get
            Return Me.tabledevise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dotation() As DotationDataTable
        Get
            Return Me.tableDotation
        End Get
    End Property
    
End Class
