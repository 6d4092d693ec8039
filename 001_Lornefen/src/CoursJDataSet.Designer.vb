'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CoursJDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CoursJDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAttija As AttijaDataTable
    
    Private tableCourbes As CourbesDataTable
    
    Private tableCoursJ As CoursJDataTable
    
    Private tableCoursJ18 As CoursJ18DataTable
    
    Private tableCoursJ18VALRILIN As CoursJ18VALRILINDataTable
    
    Private tableCoursJ18Tmp As CoursJ18TmpDataTable
    
    Private tableDotG As DotGDataTable
    
    Private tableDotGF As DotGFDataTable
    
    Private tableEtatDotation1 As EtatDotation1DataTable
    
    Private tableEtatDotation2 As EtatDotation2DataTable
    
    Private tableEtatDotation3 As EtatDotation3DataTable
    
    Private tableEtatDotation4 As EtatDotation4DataTable
    
    Private tableTmpCoursJ As TmpCoursJDataTable
    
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
            If (Not (ds.Tables("Attija")) Is Nothing) Then
                MyBase.Tables.Add(New AttijaDataTable(ds.Tables("Attija")))
            End If
            If (Not (ds.Tables("Courbes")) Is Nothing) Then
                MyBase.Tables.Add(New CourbesDataTable(ds.Tables("Courbes")))
            End If
            If (Not (ds.Tables("CoursJ")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJDataTable(ds.Tables("CoursJ")))
            End If
            If (Not (ds.Tables("CoursJ18")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18DataTable(ds.Tables("CoursJ18")))
            End If
            If (Not (ds.Tables("CoursJ18VALRILIN")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18VALRILINDataTable(ds.Tables("CoursJ18VALRILIN")))
            End If
            If (Not (ds.Tables("CoursJ18Tmp")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18TmpDataTable(ds.Tables("CoursJ18Tmp")))
            End If
            If (Not (ds.Tables("DotG")) Is Nothing) Then
                MyBase.Tables.Add(New DotGDataTable(ds.Tables("DotG")))
            End If
            If (Not (ds.Tables("DotGF")) Is Nothing) Then
                MyBase.Tables.Add(New DotGFDataTable(ds.Tables("DotGF")))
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
            If (Not (ds.Tables("TmpCoursJ")) Is Nothing) Then
                MyBase.Tables.Add(New TmpCoursJDataTable(ds.Tables("TmpCoursJ")))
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
    Public ReadOnly Property Attija() As AttijaDataTable
        Get
            Return Me.tableAttija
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
    Public ReadOnly Property CoursJ18() As CoursJ18DataTable
        Get
            Return Me.tableCoursJ18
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
    Public ReadOnly Property CoursJ18Tmp() As CoursJ18TmpDataTable
        Get
            Return Me.tableCoursJ18Tmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DotG() As DotGDataTable
        Get
            Return Me.tableDotG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DotGF() As DotGFDataTable
        Get
            Return Me.tableDotGF
        End Get
    End Property
    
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
    Public ReadOnly Property TmpCoursJ() As TmpCoursJDataTable
        Get
            Return Me.tableTmpCoursJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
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
        Dim cln As CoursJDataSet = CType(MyBase.Clone,CoursJDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Attija")) Is Nothing) Then
                MyBase.Tables.Add(New AttijaDataTable(ds.Tables("Attija")))
            End If
            If (Not (ds.Tables("Courbes")) Is Nothing) Then
                MyBase.Tables.Add(New CourbesDataTable(ds.Tables("Courbes")))
            End If
            If (Not (ds.Tables("CoursJ")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJDataTable(ds.Tables("CoursJ")))
            End If
            If (Not (ds.Tables("CoursJ18")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18DataTable(ds.Tables("CoursJ18")))
            End If
            If (Not (ds.Tables("CoursJ18VALRILIN")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18VALRILINDataTable(ds.Tables("CoursJ18VALRILIN")))
            End If
            If (Not (ds.Tables("CoursJ18Tmp")) Is Nothing) Then
                MyBase.Tables.Add(New CoursJ18TmpDataTable(ds.Tables("CoursJ18Tmp")))
            End If
            If (Not (ds.Tables("DotG")) Is Nothing) Then
                MyBase.Tables.Add(New DotGDataTable(ds.Tables("DotG")))
            End If
            If (Not (ds.Tables("DotGF")) Is Nothing) Then
                MyBase.Tables.Add(New DotGFDataTable(ds.Tables("DotGF")))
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
            If (Not (ds.Tables("TmpCoursJ")) Is Nothing) Then
                MyBase.Tables.Add(New TmpCoursJDataTable(ds.Tables("TmpCoursJ")))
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
        Me.tableAttija = CType(MyBase.Tables("Attija"),AttijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttija) Is Nothing) Then
                Me.tableAttija.InitVars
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
        Me.tableCoursJ18 = CType(MyBase.Tables("CoursJ18"),CoursJ18DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJ18) Is Nothing) Then
                Me.tableCoursJ18.InitVars
            End If
        End If
        Me.tableCoursJ18VALRILIN = CType(MyBase.Tables("CoursJ18VALRILIN"),CoursJ18VALRILINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJ18VALRILIN) Is Nothing) Then
                Me.tableCoursJ18VALRILIN.InitVars
            End If
        End If
        Me.tableCoursJ18Tmp = CType(MyBase.Tables("CoursJ18Tmp"),CoursJ18TmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoursJ18Tmp) Is Nothing) Then
                Me.tableCoursJ18Tmp.InitVars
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
        Me.tableTmpCoursJ = CType(MyBase.Tables("TmpCoursJ"),TmpCoursJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpCoursJ) Is Nothing) Then
                Me.tableTmpCoursJ.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CoursJDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CoursJDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAttija = New AttijaDataTable()
        MyBase.Tables.Add(Me.tableAttija)
        Me.tableCourbes = New CourbesDataTable()
        MyBase.Tables.Add(Me.tableCourbes)
        Me.tableCoursJ = New CoursJDataTable()
        MyBase.Tables.Add(Me.tableCoursJ)
        Me.tableCoursJ18 = New CoursJ18DataTable()
        MyBase.Tables.Add(Me.tableCoursJ18)
        Me.tableCoursJ18VALRILIN = New CoursJ18VALRILINDataTable()
        MyBase.Tables.Add(Me.tableCoursJ18VALRILIN)
        Me.tableCoursJ18Tmp = New CoursJ18TmpDataTable()
        MyBase.Tables.Add(Me.tableCoursJ18Tmp)
        Me.tableDotG = New DotGDataTable()
        MyBase.Tables.Add(Me.tableDotG)
        Me.tableDotGF = New DotGFDataTable()
        MyBase.Tables.Add(Me.tableDotGF)
        Me.tableEtatDotation1 = New EtatDotation1DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation1)
        Me.tableEtatDotation2 = New EtatDotation2DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation2)
        Me.tableEtatDotation3 = New EtatDotation3DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation3)
        Me.tableEtatDotation4 = New EtatDotation4DataTable()
        MyBase.Tables.Add(Me.tableEtatDotation4)
        Me.tableTmpCoursJ = New TmpCoursJDataTable()
        MyBase.Tables.Add(Me.tableTmpCoursJ)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCourbes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoursJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoursJ18() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoursJ18VALRILIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoursJ18Tmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDotG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDotGF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEtatDotation1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEtatDotation2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEtatDotation3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEtatDotation4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTmpCoursJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
