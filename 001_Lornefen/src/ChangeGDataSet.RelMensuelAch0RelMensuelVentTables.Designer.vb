Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelMensuelAch0DataTable
        Inherits Global.System.Data.TypedTableBase(Of RelMensuelAch0Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RelMensuelAch0Row
            Get
                Return CType(Me.Rows(index),RelMensuelAch0Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAch0RowChanging As RelMensuelAch0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAch0RowChanged As RelMensuelAch0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAch0RowDeleting As RelMensuelAch0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAch0RowDeleted As RelMensuelAch0RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRelMensuelAch0Row(ByVal row As RelMensuelAch0Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRelMensuelAch0Row( _
                    ByVal dateO As Date,  _
                    ByVal Mois As String,  _
                    ByVal Cédants As String,  _
                    ByVal MAEuro As Double,  _
                    ByVal MADollar As Double,  _
                    ByVal MALivSter As Double,  _
                    ByVal ContValDH As Double,  _
                    ByVal Total As Double,  _
                    ByVal AutreDev As Double,  _
                    ByVal Ordre As Byte,  _
                    ByVal Caisse As Double,  _
                    ByVal Caisseinit As Double,  _
                    ByVal Autres As String,  _
                    ByVal CodeDot As String,  _
                    ByVal xx As String,  _
                    ByVal Rachat As Double,  _
                    ByVal VBank As Double,  _
                    ByVal VbankC As Double,  _
                    ByVal Nom As String,  _
                    ByVal AdressEtab As String,  _
                    ByVal NomEtab As String,  _
                    ByVal NumAutorise As String,  _
                    ByVal VilleEtab As String,  _
                    ByVal Tél As String,  _
                    ByVal Fax As String,  _
                    ByVal RC As String,  _
                    ByVal _IF As String,  _
                    ByVal ICE As String,  _
                    ByVal Patente As String,  _
                    ByVal CNSS As String,  _
                    ByVal Compte As String,  _
                    ByVal Capital As Double) As RelMensuelAch0Row
            Dim rowRelMensuelAch0Row As RelMensuelAch0Row = CType(Me.NewRow,RelMensuelAch0Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, dateO, Mois, Cédants, MAEuro, MADollar, MALivSter, ContValDH, Total, AutreDev, Ordre, Caisse, Caisseinit, Autres, CodeDot, xx, Rachat, VBank, VbankC, Nom, AdressEtab, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, _IF, ICE, Patente, CNSS, Compte, Capital}
            rowRelMensuelAch0Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelMensuelAch0Row)
            Return rowRelMensuelAch0Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNum(ByVal Num As Integer) As RelMensuelAch0Row
            Return CType(Me.Rows.Find(New Object() {Num}),RelMensuelAch0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelMensuelAch0DataTable = CType(MyBase.Clone,RelMensuelAch0DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelMensuelAch0DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum = MyBase.Columns("Num")
            Me.columndateO = MyBase.Columns("dateO")
            Me.columnMois = MyBase.Columns("Mois")
            Me.columnCédants = MyBase.Columns("Cédants")
            Me.columnMAEuro = MyBase.Columns("MAEuro")
            Me.columnMADollar = MyBase.Columns("MADollar")
            Me.columnMALivSter = MyBase.Columns("MALivSter")
            Me.columnContValDH = MyBase.Columns("ContValDH")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnAutreDev = MyBase.Columns("AutreDev")
            Me.columnOrdre = MyBase.Columns("Ordre")
            Me.columnCaisse = MyBase.Columns("Caisse")
            Me.columnCaisseinit = MyBase.Columns("Caisseinit")
            Me.columnAutres = MyBase.Columns("Autres")
            Me.columnCodeDot = MyBase.Columns("CodeDot")
            Me.columnxx = MyBase.Columns("xx")
            Me.columnRachat = MyBase.Columns("Rachat")
            Me.columnVBank = MyBase.Columns("VBank")
            Me.columnVbankC = MyBase.Columns("VbankC")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnAdressEtab = MyBase.Columns("AdressEtab")
            Me.columnNomEtab = MyBase.Columns("NomEtab")
            Me.columnNumAutorise = MyBase.Columns("NumAutorise")
            Me.columnVilleEtab = MyBase.Columns("VilleEtab")
            Me.columnTél = MyBase.Columns("Tél")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnRC = MyBase.Columns("RC")
            Me.columnIF = MyBase.Columns("IF")
            Me.columnICE = MyBase.Columns("ICE")
            Me.columnPatente = MyBase.Columns("Patente")
            Me.columnCNSS = MyBase.Columns("CNSS")
            Me.columnCompte = MyBase.Columns("Compte")
            Me.columnCapital = MyBase.Columns("Capital")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            Me.columndateO = New Global.System.Data.DataColumn("dateO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateO)
            Me.columnMois = New Global.System.Data.DataColumn("Mois", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMois)
            Me.columnCédants = New Global.System.Data.DataColumn("Cédants", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCédants)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum}, true))
            Me.columnNum.AutoIncrement = true
            Me.columnNum.AutoIncrementSeed = -1
            Me.columnNum.AutoIncrementStep = -1
            Me.columnNum.AllowDBNull = false
            Me.columnNum.Unique = true
            Me.columnMois.MaxLength = 10
            Me.columnCédants.MaxLength = 50
            Me.columnAutres.MaxLength = 250
            Me.columnCodeDot.MaxLength = 5
            Me.columnxx.MaxLength = 250
            Me.columnNom.MaxLength = 150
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRelMensuelAch0Row() As RelMensuelAch0Row
            Return CType(Me.NewRow,RelMensuelAch0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelMensuelAch0Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelMensuelAch0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RelMensuelAch0RowChanged(Me, New RelMensuelAch0RowChangeEvent(CType(e.Row,RelMensuelAch0Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RelMensuelAch0RowChanging(Me, New RelMensuelAch0RowChangeEvent(CType(e.Row,RelMensuelAch0Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RelMensuelAch0RowDeleted(Me, New RelMensuelAch0RowChangeEvent(CType(e.Row,RelMensuelAch0Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RelMensuelAch0RowDeleting(Me, New RelMensuelAch0RowChangeEvent(CType(e.Row,RelMensuelAch0Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRelMensuelAch0Row(ByVal row As RelMensuelAch0Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ChangeGDataSet = New ChangeGDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RelMensuelAch0DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RelMensuelVentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelMensuelVentRow)
        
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
        
        Private columnCaisseinit As Global.System.Data.DataColumn
        
        Private columnAutres As Global.System.Data.DataColumn
        
        Private columnCodeDot As Global.System.Data.DataColumn
        
        Private columnxx As Global.System.Data.DataColumn
        
        Private columnRachat As Global.System.Data.DataColumn
        
        Private columnVBank As Global.System.Data.DataColumn
        
        Private columnVbankC As Global.System.Data.DataColumn
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnAutre1 As Global.System.Data.DataColumn
        
        Private columnAutre2 As Global.System.Data.DataColumn
        
        Private columnAutre3 As Global.System.Data.DataColumn
        
        Private columnAutre4 As Global.System.Data.DataColumn
        
        Private columnAutre5 As Global.System.Data.DataColumn
        
        Private columnAutre6 As Global.System.Data.DataColumn
        
        Private columnAutre7 As Global.System.Data.DataColumn
        
        Private columnAutre8 As Global.System.Data.DataColumn
        
        Private columnAutre9 As Global.System.Data.DataColumn
        
        Private columnAutre10 As Global.System.Data.DataColumn
        
        Private columnAutre11 As Global.System.Data.DataColumn
        
        Private columnAutre12 As Global.System.Data.DataColumn
        
        Private columnAutre13 As Global.System.Data.DataColumn
        
        Private columnAutre14 As Global.System.Data.DataColumn
        
        Private columnAutre15 As Global.System.Data.DataColumn
        
        Private columnAutre16 As Global.System.Data.DataColumn
        
        Private columnAutre17 As Global.System.Data.DataColumn
        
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
        
    End Class
    
End Class
