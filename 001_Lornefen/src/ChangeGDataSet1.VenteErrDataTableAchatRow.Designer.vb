Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VenteErrDataTable
        Inherits Global.System.Data.TypedTableBase(Of VenteErrRow)
        
        Private columnOpération As Global.System.Data.DataColumn
        
        Private columnNumBorderau As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnPièce As Global.System.Data.DataColumn
        
        Private columnNatureDevise As Global.System.Data.DataColumn
        
        Private columnNatureDotation As Global.System.Data.DataColumn
        
        Private columnMontantDevise As Global.System.Data.DataColumn
        
        Private columnMontantAcheté As Global.System.Data.DataColumn
        
        Private columnCoursAppliqué As Global.System.Data.DataColumn
        
        Private columnContreValDH As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnCédants As Global.System.Data.DataColumn
        
        Private columnNatDotation As Global.System.Data.DataColumn
        
        Private columnCodeDot As Global.System.Data.DataColumn
        
        Private columnMontantVendu As Global.System.Data.DataColumn
        
        Private columnDateO As Global.System.Data.DataColumn
        
        Private columnOrdre As Global.System.Data.DataColumn
        
        Private columnCaisse As Global.System.Data.DataColumn
        
        Private columnCaisseinit As Global.System.Data.DataColumn
        
        Private columnLieu As Global.System.Data.DataColumn
        
        Private columnAutorite As Global.System.Data.DataColumn
        
        Private columnNationalite As Global.System.Data.DataColumn
        
        Private columnPays As Global.System.Data.DataColumn
        
        Private columnUtilisateur As Global.System.Data.DataColumn
        
        Private columnNR As Global.System.Data.DataColumn
        
        Private columnRachat As Global.System.Data.DataColumn
        
        Private columnHeure As Global.System.Data.DataColumn
        
        Private columnCoursA As Global.System.Data.DataColumn
        
        Private columnMineur As Global.System.Data.DataColumn
        
        Private columnCNI As Global.System.Data.DataColumn
        
        Private columnCND As Global.System.Data.DataColumn
        
        Private columnNID As Global.System.Data.DataColumn
        
        Private columnRAN As Global.System.Data.DataColumn
        
        Private columnRAD As Global.System.Data.DataColumn
        
        Private columnNumBT As Global.System.Data.DataColumn
        
        Private columnCodePays As Global.System.Data.DataColumn
        
        Private columnCodeD As Global.System.Data.DataColumn
        
        Public Event VenteErrRowChanging As VenteErrRowChangeEventHandler
        
        Public Event VenteErrRowChanged As VenteErrRowChangeEventHandler
        
        Public Event VenteErrRowDeleting As VenteErrRowChangeEventHandler
        
        Public Event VenteErrRowDeleted As VenteErrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOpération = New Global.System.Data.DataColumn("Opération", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpération)
            Me.columnNumBorderau = New Global.System.Data.DataColumn("NumBorderau", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumBorderau)
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnPièce = New Global.System.Data.DataColumn("Pièce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPièce)
            Me.columnNatureDevise = New Global.System.Data.DataColumn("NatureDevise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureDevise)
            Me.columnNatureDotation = New Global.System.Data.DataColumn("NatureDotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureDotation)
            Me.columnMontantDevise = New Global.System.Data.DataColumn("MontantDevise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontantDevise)
            Me.columnMontantAcheté = New Global.System.Data.DataColumn("MontantAcheté", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontantAcheté)
            Me.columnCoursAppliqué = New Global.System.Data.DataColumn("CoursAppliqué", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursAppliqué)
            Me.columnContreValDH = New Global.System.Data.DataColumn("ContreValDH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContreValDH)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnCédants = New Global.System.Data.DataColumn("Cédants", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCédants)
            Me.columnNatDotation = New Global.System.Data.DataColumn("NatDotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatDotation)
            Me.columnCodeDot = New Global.System.Data.DataColumn("CodeDot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeDot)
            Me.columnMontantVendu = New Global.System.Data.DataColumn("MontantVendu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontantVendu)
            Me.columnDateO = New Global.System.Data.DataColumn("DateO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateO)
            Me.columnOrdre = New Global.System.Data.DataColumn("Ordre", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdre)
            Me.columnCaisse = New Global.System.Data.DataColumn("Caisse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaisse)
            Me.columnCaisseinit = New Global.System.Data.DataColumn("Caisseinit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaisseinit)
            Me.columnLieu = New Global.System.Data.DataColumn("Lieu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieu)
            Me.columnAutorite = New Global.System.Data.DataColumn("Autorite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorite)
            Me.columnNationalite = New Global.System.Data.DataColumn("Nationalite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalite)
            Me.columnPays = New Global.System.Data.DataColumn("Pays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPays)
            Me.columnUtilisateur = New Global.System.Data.DataColumn("Utilisateur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilisateur)
            Me.columnNR = New Global.System.Data.DataColumn("NR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNR)
            Me.columnRachat = New Global.System.Data.DataColumn("Rachat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRachat)
            Me.columnHeure = New Global.System.Data.DataColumn("Heure", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeure)
            Me.columnCoursA = New Global.System.Data.DataColumn("CoursA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursA)
            Me.columnMineur = New Global.System.Data.DataColumn("Mineur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMineur)
            Me.columnCNI = New Global.System.Data.DataColumn("CNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNI)
            Me.columnCND = New Global.System.Data.DataColumn("CND", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCND)
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnRAN = New Global.System.Data.DataColumn("RAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAN)
            Me.columnRAD = New Global.System.Data.DataColumn("RAD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAD)
            Me.columnNumBT = New Global.System.Data.DataColumn("NumBT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumBT)
            Me.columnCodePays = New Global.System.Data.DataColumn("CodePays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodePays)
            Me.columnCodeD = New Global.System.Data.DataColumn("CodeD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeD)
            Me.columnClient.MaxLength = 50
            Me.columnPièce.MaxLength = 50
            Me.columnNatureDevise.MaxLength = 50
            Me.columnNatureDotation.MaxLength = 50
            Me.columnCédants.MaxLength = 50
            Me.columnNatDotation.MaxLength = 50
            Me.columnCodeDot.MaxLength = 20
            Me.columnLieu.MaxLength = 50
            Me.columnAutorite.MaxLength = 50
            Me.columnNationalite.MaxLength = 50
            Me.columnPays.MaxLength = 50
            Me.columnUtilisateur.MaxLength = 50
            Me.columnRachat.MaxLength = 1
            Me.columnMineur.MaxLength = 1
            Me.columnCNI.MaxLength = 50
            Me.columnNID.MaxLength = 4
            Me.columnRAN.MaxLength = 20
            Me.columnNumBT.MaxLength = 20
            Me.columnCodePays.MaxLength = 2
            Me.columnCodeD.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVenteErrRow() As VenteErrRow
            Return CType(Me.NewRow,VenteErrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VenteErrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VenteErrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VenteErrRowChanged(Me, New VenteErrRowChangeEvent(CType(e.Row,VenteErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VenteErrRowChanging(Me, New VenteErrRowChangeEvent(CType(e.Row,VenteErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VenteErrRowDeleted(Me, New VenteErrRowChangeEvent(CType(e.Row,VenteErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VenteErrRowDeleting(Me, New VenteErrRowChangeEvent(CType(e.Row,VenteErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVenteErrRow(ByVal row As VenteErrRow)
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
            attribute2.FixedValue = "VenteErrDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AchatRow
        Inherits Global.System.Data.DataRow
        
        Private tableAchat As AchatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAchat = CType(Me.Table,AchatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tableAchat.NumColumn),Integer)
            End Get
            Set
                Me(Me.tableAchat.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Opération() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.OpérationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Opération' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.OpérationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBorderau() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.NumBorderauColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumBorderau' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.NumBorderauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Client' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pièce() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.PièceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pièce' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.PièceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NatureDevise() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.NatureDeviseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NatureDevise' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.NatureDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NatureDotation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.NatureDotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NatureDotation' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.NatureDotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MontantDevise() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.MontantDeviseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantDevise' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.MontantDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoursAppliqué() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.CoursAppliquéColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CoursAppliqué' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.CoursAppliquéColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContreValDH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.ContreValDHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ContreValDH' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.ContreValDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MontantAcheté() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.MontantAchetéColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantAcheté' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.MontantAchetéColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Total' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cédants() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.CédantsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cédants' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.CédantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NatDotation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.NatDotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NatDotation' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.NatDotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codecedant() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchat.CodecedantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Codecedant' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.CodecedantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MontantVendu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.MontantVenduColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantVendu' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.MontantVenduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAchat.DateOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateO' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.DateOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ordre() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAchat.OrdreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ordre' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.OrdreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caisse() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAchat.CaisseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Caisse' dans la table 'Achat' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchat.CaisseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
