' Defines two typed tables nested in ChangeGDataSet: RelMensuelVentDataTable and
' RelMensuelVent0DataTable. For RelMensuelVentDataTable, the shown members build the column
' schema, create and remove typed rows, re-raise row events with typed arguments, and supply an
' XML schema. For RelMensuelVent0DataTable, the shown members hold one private field per column,
' construct the table and expose each column through a read-only property. Columns live in those
' private fields, which stay Nothing until initialization assigns them. Rows made through NewRow
' come back through NewRowFromBuilder, so the table produces RelMensuelVentRow objects. The static
' schema method adds the DataSet's schema to a schema set unless a byte-identical copy is already
' there.
Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelMensuelVentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelMensuelVentRow)
        
        ''' <summary>
        ''' Builds the table's schema in two phases: first it creates every column and adds it to
        ''' Columns, then it applies the key constraint and length limits. The second phase needs
        ''' columnNum to exist already, so it must follow the first. Calling this twice on one table
        ''' would add columns whose names are already present, which the column collection rejects
        ''' with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column gets a name, a data type, no expression (Nothing) and
            ' MappingType.Element, so it is written as a child element in XML. Adding it right
            ' away fixes its ordinal, so Num is 0, dateO is 1, Mois is 2, and so on down the list.
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            ' dateO is typed Date, so a value assigned to it must convert to Date or the
            ' assignment throws.
            Me.columndateO = New Global.System.Data.DataColumn("dateO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateO)
            Me.columnMois = New Global.System.Data.DataColumn("Mois", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMois)
            ' The column name keeps its accented letter, so lookups by name must spell Cédants
            ' exactly as written here.
            Me.columnCédants = New Global.System.Data.DataColumn("Cédants", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCédants)
            ' MAEuro and the other Double columns get no MaxLength below, since that limit applies
            ' only to text columns.
            Me.columnMAEuro = New Global.System.Data.DataColumn("MAEuro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAEuro)
            Me.columnMADollar = New Global.System.Data.DataColumn("MADollar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMADollar)
            Me.columnMALivSter = New Global.System.Data.DataColumn("MALivSter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMALivSter)
            Me.columnContValDH = New Global.System.Data.DataColumn("ContValDH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContValDH)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnAutreDev = New Global.System.Data.DataColumn("AutreDev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutreDev)
            ' Ordre is a Byte, so it holds only 0 to 255; a value such as 300 fails conversion
            ' when assigned.
            Me.columnOrdre = New Global.System.Data.DataColumn("Ordre", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdre)
            Me.columnCaisse = New Global.System.Data.DataColumn("Caisse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaisse)
            Me.columnCaisseinit = New Global.System.Data.DataColumn("Caisseinit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaisseinit)
            Me.columnAutres = New Global.System.Data.DataColumn("Autres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutres)
            Me.columnCodeDot = New Global.System.Data.DataColumn("CodeDot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeDot)
            ' xx is a plain String column; its 250-character limit is set further down with the
            ' others.
            Me.columnxx = New Global.System.Data.DataColumn("xx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxx)
            Me.columnRachat = New Global.System.Data.DataColumn("Rachat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRachat)
            Me.columnVBank = New Global.System.Data.DataColumn("VBank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBank)
            Me.columnVbankC = New Global.System.Data.DataColumn("VbankC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVbankC)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnAutre1 = New Global.System.Data.DataColumn("Autre1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre1)
            Me.columnAutre2 = New Global.System.Data.DataColumn("Autre2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre2)
            Me.columnAutre3 = New Global.System.Data.DataColumn("Autre3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre3)
            Me.columnAutre4 = New Global.System.Data.DataColumn("Autre4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre4)
            Me.columnAutre5 = New Global.System.Data.DataColumn("Autre5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre5)
            Me.columnAutre6 = New Global.System.Data.DataColumn("Autre6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre6)
            Me.columnAutre7 = New Global.System.Data.DataColumn("Autre7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre7)
            Me.columnAutre8 = New Global.System.Data.DataColumn("Autre8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre8)
            Me.columnAutre9 = New Global.System.Data.DataColumn("Autre9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre9)
            Me.columnAutre10 = New Global.System.Data.DataColumn("Autre10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre10)
            Me.columnAutre11 = New Global.System.Data.DataColumn("Autre11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre11)
            Me.columnAutre12 = New Global.System.Data.DataColumn("Autre12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre12)
            Me.columnAutre13 = New Global.System.Data.DataColumn("Autre13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre13)
            Me.columnAutre14 = New Global.System.Data.DataColumn("Autre14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre14)
            Me.columnAutre15 = New Global.System.Data.DataColumn("Autre15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre15)
            Me.columnAutre16 = New Global.System.Data.DataColumn("Autre16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre16)
            Me.columnAutre17 = New Global.System.Data.DataColumn("Autre17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutre17)
            Me.columnAdressEtab = New Global.System.Data.DataColumn("AdressEtab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdressEtab)
            Me.columnNomEtab = New Global.System.Data.DataColumn("NomEtab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEtab)
            Me.columnNumAutorise = New Global.System.Data.DataColumn("NumAutorise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAutorise)
            Me.columnVilleEtab = New Global.System.Data.DataColumn("VilleEtab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVilleEtab)
            Me.columnTél = New Global.System.Data.DataColumn("Tél", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTél)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnRC = New Global.System.Data.DataColumn("RC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC)
            ' IF alone receives three extended properties naming its table property (IFColumn),
            ' its field (columnIF) and its user column name. They are metadata carried with the
            ' column's schema and do not change which values the column accepts.
            Me.columnIF = New Global.System.Data.DataColumn("IF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIF.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "IFColumn")
            Me.columnIF.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIF")
            Me.columnIF.ExtendedProperties.Add("Generator_UserColumnName", "IF")
            MyBase.Columns.Add(Me.columnIF)
            Me.columnICE = New Global.System.Data.DataColumn("ICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICE)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.columnCNSS = New Global.System.Data.DataColumn("CNSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNSS)
            Me.columnCompte = New Global.System.Data.DataColumn("Compte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompte)
            Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapital)
            ' Constraint1 is a unique constraint on Num with isPrimaryKey True, so Num also
            ' becomes the table's primary key. Adding a row whose Num already exists throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum}, True))
            ' Num counts downward from -1: the first new row gets -1, the next -2, then -3, and so
            ' on.
            Me.columnNum.AutoIncrement = True
            Me.columnNum.AutoIncrementSeed = -1
            Me.columnNum.AutoIncrementStep = -1
            ' Num may not hold DBNull; the auto-increment supplies a value for new rows, so this
            ' mainly rejects an explicit null assignment.
            Me.columnNum.AllowDBNull = False
            Me.columnNum.Unique = True
            ' From here on, MaxLength caps each String column, and assigning a longer value
            ' throws. For example, Mois accepts a 10-character string but rejects an 11-character
            ' one.
            Me.columnMois.MaxLength = 10
            Me.columnCédants.MaxLength = 50
            Me.columnAutres.MaxLength = 250
            Me.columnCodeDot.MaxLength = 5
            Me.columnxx.MaxLength = 250
            Me.columnNom.MaxLength = 150
            ' Autre1 through Autre17 all share the same 15-character limit.
            Me.columnAutre1.MaxLength = 15
            Me.columnAutre2.MaxLength = 15
            Me.columnAutre3.MaxLength = 15
            Me.columnAutre4.MaxLength = 15
            Me.columnAutre5.MaxLength = 15
            Me.columnAutre6.MaxLength = 15
            Me.columnAutre7.MaxLength = 15
            Me.columnAutre8.MaxLength = 15
            Me.columnAutre9.MaxLength = 15
            Me.columnAutre10.MaxLength = 15
            Me.columnAutre11.MaxLength = 15
            Me.columnAutre12.MaxLength = 15
            Me.columnAutre13.MaxLength = 15
            Me.columnAutre14.MaxLength = 15
            Me.columnAutre15.MaxLength = 15
            Me.columnAutre16.MaxLength = 15
            Me.columnAutre17.MaxLength = 15
            Me.columnAdressEtab.MaxLength = 255
            Me.columnNomEtab.MaxLength = 100
            Me.columnNumAutorise.MaxLength = 25
            Me.columnVilleEtab.MaxLength = 100
            Me.columnTél.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnRC.MaxLength = 10
            Me.columnIF.MaxLength = 10
            Me.columnICE.MaxLength = 50
            Me.columnPatente.MaxLength = 10
            Me.columnCNSS.MaxLength = 10
            Me.columnCompte.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new row with this table's schema and default values that is not yet part of
        ''' the table. NewRow builds it through NewRowFromBuilder, which is why the cast holds. The
        ''' caller still has to add the row to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRelMensuelVentRow() As RelMensuelVentRow
            Return CType(Me.NewRow,RelMensuelVentRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this hook whenever it needs a row object, both from NewRow and
        ''' when rows are loaded. That makes each row this table holds a RelMensuelVentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelMensuelVentRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds; it has to agree with the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelMensuelVentRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The typed event receives the same row, cast to RelMensuelVentRow, and the same
        ''' DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RelMensuelVentRowChanged(Me, New RelMensuelVentRowChangeEvent(CType(e.Row,RelMensuelVentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires while the change is still pending, again base event first and typed event second,
        ''' with the row cast and the action passed through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RelMensuelVentRowChanging(Me, New RelMensuelVentRowChangeEvent(CType(e.Row,RelMensuelVentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised once the row has been deleted; the typed argument wraps the same row and action
        ''' as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RelMensuelVentRowDeleted(Me, New RelMensuelVentRowChangeEvent(CType(e.Row,RelMensuelVentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, in the same base-then-typed order as the other
        ''' notifications.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RelMensuelVentRowDeleting(Me, New RelMensuelVentRowChangeEvent(CType(e.Row,RelMensuelVentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection entirely rather than marking it Deleted. No pending
        ''' deletion is left behind for a later save; the row's Delete method is the route that
        ''' keeps one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRelMensuelVentRow(ByVal row As RelMensuelVentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Answers XML serialization with a complex type describing this table and makes sure the
        ''' DataSet's schema is in xs. It registers that schema only if no byte-identical copy is
        ''' already stored for the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type pairs a sequence of two wildcards with two fixed attributes, built
            ' below and joined through type.Particle.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh ChangeGDataSet is used only to read its Namespace and its serializable
            ' schema; it holds no data from the caller.
            Dim ds As ChangeGDataSet = New ChangeGDataSet()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace with
            ' lax validation, leaving room for an inline schema ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute pins its value to the DataSet's namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName is fixed to the class name RelMensuelVentDataTable, so the schema says
            ' which typed table it describes.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RelMensuelVentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable supplies the DataSet's schema; its TargetNamespace is the key
            ' for the duplicate check that follows.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds schemas for that namespace;
            ' otherwise control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1. Each stored candidate is then rewritten
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    ' There may be more than one schema under the same target namespace, so each
                    ' one is checked in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write means a shorter candidate leaves no
                        ' bytes behind from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths cannot match, so only equal lengths
                        ' are compared, both streams rewound to 0. For example, two 500-byte
                        ' streams differing at the byte with index 37 stop with s1.Position at 38,
                        ' not 500, and the next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, so the loop ends at the
                            ' first unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so type is returned
                            ' without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit, including the early Return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched or none existed for that namespace, so xs
            ' gains the DataSet's schema before type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RelMensuelVent0DataTable
        Inherits Global.System.Data.TypedTableBase(Of RelMensuelVent0Row)
        
        ''' <summary>
        ''' One field per column of RelMensuelVent0. Each stays Nothing until assigned, and the
        ''' matching Column property returns it as stored.
        ''' </summary>
        Private columnNum As Global.System.Data.DataColumn
        
        Private columndateO As Global.System.Data.DataColumn
        
        Private columnMois As Global.System.Data.DataColumn
        
        Private columnCédants As Global.System.Data.DataColumn
        
        Private columnMAEuro As Global.System.Data.DataColumn
        
        Private columnMADollar As Global.System.Data.DataColumn
        
        Private columnMALivSter As Global.System.Data.DataColumn
        
        Private columnContValDH As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnAutreDev As Global.System.Data.DataColumn
        
        Private columnOrdre As Global.System.Data.DataColumn
        
        Private columnCaisse As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Held like the other column fields and returned unchanged by CColumn.
        ''' </summary>
        Private columnC As Global.System.Data.DataColumn
        
        Private columnCaisseinit As Global.System.Data.DataColumn
        
        Private columnAutres As Global.System.Data.DataColumn
        
        Private columnRachat As Global.System.Data.DataColumn
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnAdressEtab As Global.System.Data.DataColumn
        
        Private columnNomEtab As Global.System.Data.DataColumn
        
        Private columnNumAutorise As Global.System.Data.DataColumn
        
        Private columnVilleEtab As Global.System.Data.DataColumn
        
        Private columnTél As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnRC As Global.System.Data.DataColumn
        
        Private columnIF As Global.System.Data.DataColumn
        
        Private columnICE As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        Private columnCNSS As Global.System.Data.DataColumn
        
        Private columnCompte As Global.System.Data.DataColumn
        
        Private columnCapital As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty standalone table named RelMensuelVent0. BeginInit and EndInit bracket
        ''' InitClass so the column setup is treated as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RelMensuelVent0"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table and adds no columns or rows. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a null
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Leaving them unset here lets this table keep following whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString. For example, fr-FR against
            ' en-US differs, so the source's Locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base first restores the table from info and context,
        ''' and InitVars is called only after that has finished.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return the stored DataColumn objects, letting callers read column
        ''' metadata or index rows without a name string. Read before the fields are set, they
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MoisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMois
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CédantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCédants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAEuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAEuro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MADollarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMADollar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MALivSterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMALivSter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContValDHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContValDH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutreDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutreDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrdreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaisse
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnC exactly as stored, with no lookup in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaisseinitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaisseinit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RachatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRachat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdressEtabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdressEtab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomEtabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomEtab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumAutoriseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumAutorise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VilleEtabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVilleEtab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TélColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTél
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this returns the field as stored rather than searching
        ''' Columns. It therefore still returns the column object even after that column has been
        ''' removed from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIF
            End Get
        End Property
        
    End Class
    
End Class
