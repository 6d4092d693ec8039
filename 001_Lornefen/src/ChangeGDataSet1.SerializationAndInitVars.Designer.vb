Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAchat = CType(MyBase.Tables("Achat"),AchatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAchat) Is Nothing) Then
                Me.tableAchat.InitVars
            End If
        End If
        Me.tableAchatErr = CType(MyBase.Tables("AchatErr"),AchatErrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAchatErr) Is Nothing) Then
                Me.tableAchatErr.InitVars
            End If
        End If
        Me.tableAttij = CType(MyBase.Tables("Attij"),AttijDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttij) Is Nothing) Then
                Me.tableAttij.InitVars
            End If
        End If
        Me.tableAttija = CType(MyBase.Tables("Attija"),AttijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttija) Is Nothing) Then
                Me.tableAttija.InitVars
            End If
        End If
        Me.tableBanque = CType(MyBase.Tables("Banque"),BanqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanque) Is Nothing) Then
                Me.tableBanque.InitVars
            End If
        End If
        Me.tableBanqueMar = CType(MyBase.Tables("BanqueMar"),BanqueMarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanqueMar) Is Nothing) Then
                Me.tableBanqueMar.InitVars
            End If
        End If
        Me.tableC30j = CType(MyBase.Tables("C30j"),C30jDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC30j) Is Nothing) Then
                Me.tableC30j.InitVars
            End If
        End If
        Me.tableCaisse = CType(MyBase.Tables("Caisse"),CaisseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaisse) Is Nothing) Then
                Me.tableCaisse.InitVars
            End If
        End If
        Me.tableCédants = CType(MyBase.Tables("Cédants"),CédantsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCédants) Is Nothing) Then
                Me.tableCédants.InitVars
            End If
        End If
        Me.tableCheque = CType(MyBase.Tables("Cheque"),ChequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheque) Is Nothing) Then
                Me.tableCheque.InitVars
            End If
        End If
        Me.tableCirculaire = CType(MyBase.Tables("Circulaire"),CirculaireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCirculaire) Is Nothing) Then
                Me.tableCirculaire.InitVars
            End If
        End If
        Me.tableClient = CType(MyBase.Tables("Client"),ClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient) Is Nothing) Then
                Me.tableClient.InitVars
            End If
        End If
        Me.tableCodeBnk = CType(MyBase.Tables("CodeBnk"),CodeBnkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeBnk) Is Nothing) Then
                Me.tableCodeBnk.InitVars
            End If
        End If
        Me.tableCodeDevice = CType(MyBase.Tables("CodeDevice"),CodeDeviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeDevice) Is Nothing) Then
                Me.tableCodeDevice.InitVars
            End If
        End If
        Me.tableCourbes = CType(MyBase.Tables("Courbes"),CourbesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCourbes) Is Nothing) Then
                Me.tableCourbes.InitVars
            End If
        End If
        Me.tableCoursJ = CType(MyBase.Tables("CoursJ"),CoursJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJ) Is Nothing) Then
                Me.tableCoursJ.InitVars
            End If
        End If
        Me.tableCoursJ18VALRILIN = CType(MyBase.Tables("CoursJ18VALRILIN"),CoursJ18VALRILINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJ18VALRILIN) Is Nothing) Then
                Me.tableCoursJ18VALRILIN.InitVars
            End If
        End If
        Me.tableCoursJG = CType(MyBase.Tables("CoursJG"),CoursJGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJG) Is Nothing) Then
                Me.tableCoursJG.InitVars
            End If
        End If
        Me.tabledefaut = CType(MyBase.Tables("defaut"),defautDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefaut) Is Nothing) Then
                Me.tabledefaut.InitVars
            End If
        End If
        Me.tabledevise = CType(MyBase.Tables("devise"),deviseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledevise) Is Nothing) Then
                Me.tabledevise.InitVars
            End If
        End If
        Me.tableDotation = CType(MyBase.Tables("Dotation"),DotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDotation) Is Nothing) Then
                Me.tableDotation.InitVars
            End If
        End If
        Me.tableDotG = CType(MyBase.Tables("DotG"),DotGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDotG) Is Nothing) Then
                Me.tableDotG.InitVars
            End If
        End If
        Me.tableDotGF = CType(MyBase.Tables("DotGF"),DotGFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDotGF) Is Nothing) Then
                Me.tableDotGF.InitVars
            End If
        End If
        Me.tableDVJ = CType(MyBase.Tables("DVJ"),DVJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDVJ) Is Nothing) Then
                Me.tableDVJ.InitVars
            End If
        End If
        Me.tableEjournal = CType(MyBase.Tables("Ejournal"),EjournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEjournal) Is Nothing) Then
                Me.tableEjournal.InitVars
            End If
        End If
        Me.tableEMensuel = CType(MyBase.Tables("EMensuel"),EMensuelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMensuel) Is Nothing) Then
                Me.tableEMensuel.InitVars
            End If
        End If
        Me.tableetablis = CType(MyBase.Tables("etablis"),etablisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetablis) Is Nothing) Then
                Me.tableetablis.InitVars
            End If
        End If
        Me.tableEtatDotation1 = CType(MyBase.Tables("EtatDotation1"),EtatDotation1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtatDotation1) Is Nothing) Then
                Me.tableEtatDotation1.InitVars
            End If
        End If
        Me.tableEtatDotation2 = CType(MyBase.Tables("EtatDotation2"),EtatDotation2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtatDotation2) Is Nothing) Then
                Me.tableEtatDotation2.InitVars
            End If
        End If
        Me.tableEtatDotation3 = CType(MyBase.Tables("EtatDotation3"),EtatDotation3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtatDotation3) Is Nothing) Then
                Me.tableEtatDotation3.InitVars
            End If
        End If
        Me.tableEtatDotation4 = CType(MyBase.Tables("EtatDotation4"),EtatDotation4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtatDotation4) Is Nothing) Then
                Me.tableEtatDotation4.InitVars
            End If
        End If
        Me.tableEtatRecapulat = CType(MyBase.Tables("EtatRecapulat"),EtatRecapulatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtatRecapulat) Is Nothing) Then
                Me.tableEtatRecapulat.InitVars
            End If
        End If
        Me.tablefichstok = CType(MyBase.Tables("fichstok"),fichstokDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefichstok) Is Nothing) Then
                Me.tablefichstok.InitVars
            End If
        End If
        Me.tableJournal = CType(MyBase.Tables("Journal"),JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournal) Is Nothing) Then
                Me.tableJournal.InitVars
            End If
        End If
        Me.tableJournalErr = CType(MyBase.Tables("JournalErr"),JournalErrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournalErr) Is Nothing) Then
                Me.tableJournalErr.InitVars
            End If
        End If
        Me.tableListeNoire = CType(MyBase.Tables("ListeNoire"),ListeNoireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListeNoire) Is Nothing) Then
                Me.tableListeNoire.InitVars
            End If
        End If
        Me.tableNbre = CType(MyBase.Tables("Nbre"),NbreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNbre) Is Nothing) Then
                Me.tableNbre.InitVars
            End If
        End If
        Me.tablePart = CType(MyBase.Tables("Part"),PartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart) Is Nothing) Then
                Me.tablePart.InitVars
            End If
        End If
        Me.tablePays = CType(MyBase.Tables("Pays"),PaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePays) Is Nothing) Then
                Me.tablePays.InitVars
            End If
        End If
        Me.tableRecap = CType(MyBase.Tables("Recap"),RecapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecap) Is Nothing) Then
                Me.tableRecap.InitVars
            End If
        End If
        Me.tableReleveA = CType(MyBase.Tables("ReleveA"),ReleveADataTable)
        If (initTable = true) Then
            If (Not (Me.tableReleveA) Is Nothing) Then
                Me.tableReleveA.InitVars
            End If
        End If
        Me.tableReleveBnk = CType(MyBase.Tables("ReleveBnk"),ReleveBnkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReleveBnk) Is Nothing) Then
                Me.tableReleveBnk.InitVars
            End If
        End If
        Me.tableReleveV = CType(MyBase.Tables("ReleveV"),ReleveVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReleveV) Is Nothing) Then
                Me.tableReleveV.InitVars
            End If
        End If
        Me.tableRelMensuelAch = CType(MyBase.Tables("RelMensuelAch"),RelMensuelAchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelMensuelAch) Is Nothing) Then
                Me.tableRelMensuelAch.InitVars
            End If
        End If
        Me.tableRelMensuelAch0 = CType(MyBase.Tables("RelMensuelAch0"),RelMensuelAch0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelMensuelAch0) Is Nothing) Then
                Me.tableRelMensuelAch0.InitVars
            End If
        End If
        Me.tableRelMensuelVent = CType(MyBase.Tables("RelMensuelVent"),RelMensuelVentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelMensuelVent) Is Nothing) Then
                Me.tableRelMensuelVent.InitVars
            End If
        End If
        Me.tableRelMensuelVent0 = CType(MyBase.Tables("RelMensuelVent0"),RelMensuelVent0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelMensuelVent0) Is Nothing) Then
                Me.tableRelMensuelVent0.InitVars
            End If
        End If
        Me.tableSuivDev = CType(MyBase.Tables("SuivDev"),SuivDevDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuivDev) Is Nothing) Then
                Me.tableSuivDev.InitVars
            End If
        End If
        Me.tableTable_des_erreurs = CType(MyBase.Tables("Table des erreurs"),Table_des_erreursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_des_erreurs) Is Nothing) Then
                Me.tableTable_des_erreurs.InitVars
            End If
        End If
        Me.tableTmpachat = CType(MyBase.Tables("Tmpachat"),TmpachatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpachat) Is Nothing) Then
                Me.tableTmpachat.InitVars
            End If
        End If
        Me.tableTmpBanque = CType(MyBase.Tables("TmpBanque"),TmpBanqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpBanque) Is Nothing) Then
                Me.tableTmpBanque.InitVars
            End If
        End If
        Me.tabletmpD = CType(MyBase.Tables("tmpD"),tmpDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpD) Is Nothing) Then
                Me.tabletmpD.InitVars
            End If
        End If
        Me.tabletmpDC = CType(MyBase.Tables("tmpDC"),tmpDCDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpDC) Is Nothing) Then
                Me.tabletmpDC.InitVars
            End If
        End If
        Me.tabletmpdevise = CType(MyBase.Tables("tmpdevise"),tmpdeviseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpdevise) Is Nothing) Then
                Me.tabletmpdevise.InitVars
            End If
        End If
        Me.tableTmpvente = CType(MyBase.Tables("Tmpvente"),TmpventeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpvente) Is Nothing) Then
                Me.tableTmpvente.InitVars
            End If
        End If
        Me.tableTOTDVJ = CType(MyBase.Tables("TOTDVJ"),TOTDVJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOTDVJ) Is Nothing) Then
                Me.tableTOTDVJ.InitVars
            End If
        End If
        Me.tableutilisat = CType(MyBase.Tables("utilisat"),utilisatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableutilisat) Is Nothing) Then
                Me.tableutilisat.InitVars
            End If
        End If
        Me.tablevalidcaisse = CType(MyBase.Tables("validcaisse"),validcaisseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevalidcaisse) Is Nothing) Then
                Me.tablevalidcaisse.InitVars
            End If
        End If
        Me.tableVente = CType(MyBase.Tables("Vente"),VenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVente) Is Nothing) Then
                Me.tableVente.InitVars
            End If
        End If
        Me.tableVenteErr = CType(MyBase.Tables("VenteErr"),VenteErrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVenteErr) Is Nothing) Then
                Me.tableVenteErr.InitVars
            End If
        End If
    End Sub
    
End Class
