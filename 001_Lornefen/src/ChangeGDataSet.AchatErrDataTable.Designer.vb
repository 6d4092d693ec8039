Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AchatErrDataTable
        Inherits Global.System.Data.TypedTableBase(Of AchatErrRow)
        
        Private columnNum As Global.System.Data.DataColumn
        
        Private columnOpération As Global.System.Data.DataColumn
        
        Private columnNumBorderau As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnPièce As Global.System.Data.DataColumn
        
        Private columnNatureDevise As Global.System.Data.DataColumn
        
        Private columnNatureDotation As Global.System.Data.DataColumn
        
        Private columnMontantDevise As Global.System.Data.DataColumn
        
        Private columnCoursAppliqué As Global.System.Data.DataColumn
        
        Private columnContreValDH As Global.System.Data.DataColumn
        
        Private columnMontantAcheté As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnCédants As Global.System.Data.DataColumn
        
        Private columnNatDotation As Global.System.Data.DataColumn
        
        Private columnCodecedant As Global.System.Data.DataColumn
        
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
        
        Private columnVendu As Global.System.Data.DataColumn
        
        Private columnDateV As Global.System.Data.DataColumn
        
        Private columnRachat As Global.System.Data.DataColumn
        
        Private columnHeure As Global.System.Data.DataColumn
        
        Private columnCoursV As Global.System.Data.DataColumn
        
        Private columnCoursA As Global.System.Data.DataColumn
        
        Private columnNID As Global.System.Data.DataColumn
        
        Private columnDImpN As Global.System.Data.DataColumn
        
        Private columnDImpD As Global.System.Data.DataColumn
        
        Private columnNumBT As Global.System.Data.DataColumn
        
        Private columnNatureMR As Global.System.Data.DataColumn
        
        Private columnCodePays As Global.System.Data.DataColumn
        
        Private columnAdresse As Global.System.Data.DataColumn
        
        Private columnCodeD As Global.System.Data.DataColumn
        
        Private columnErr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AchatErr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpérationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpération
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumBorderauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumBorderau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PièceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPièce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NatureDeviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureDevise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NatureDotationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureDotation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontantDeviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontantDevise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoursAppliquéColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoursAppliqué
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContreValDHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContreValDH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontantAchetéColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontantAcheté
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
        Public ReadOnly Property CédantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCédants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NatDotationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatDotation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodecedantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodecedant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontantVenduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontantVendu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaisseinitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaisseinit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LieuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationaliteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPays
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AchatErrRowChanging As AchatErrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AchatErrRowChanged As AchatErrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AchatErrRowDeleting As AchatErrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AchatErrRowDeleted As AchatErrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AchatErrDataTable = CType(MyBase.Clone,AchatErrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AchatErrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum = MyBase.Columns("Num")
            Me.columnOpération = MyBase.Columns("Opération")
            Me.columnNumBorderau = MyBase.Columns("NumBorderau")
            Me.columnClient = MyBase.Columns("Client")
            Me.columnPièce = MyBase.Columns("Pièce")
            Me.columnNatureDevise = MyBase.Columns("NatureDevise")
            Me.columnNatureDotation = MyBase.Columns("NatureDotation")
            Me.columnMontantDevise = MyBase.Columns("MontantDevise")
            Me.columnCoursAppliqué = MyBase.Columns("CoursAppliqué")
            Me.columnContreValDH = MyBase.Columns("ContreValDH")
            Me.columnMontantAcheté = MyBase.Columns("MontantAcheté")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnCédants = MyBase.Columns("Cédants")
            Me.columnNatDotation = MyBase.Columns("NatDotation")
            Me.columnCodecedant = MyBase.Columns("Codecedant")
            Me.columnMontantVendu = MyBase.Columns("MontantVendu")
            Me.columnDateO = MyBase.Columns("DateO")
            Me.columnOrdre = MyBase.Columns("Ordre")
            Me.columnCaisse = MyBase.Columns("Caisse")
            Me.columnCaisseinit = MyBase.Columns("Caisseinit")
            Me.columnLieu = MyBase.Columns("Lieu")
            Me.columnAutorite = MyBase.Columns("Autorite")
            Me.columnNationalite = MyBase.Columns("Nationalite")
            Me.columnPays = MyBase.Columns("Pays")
            Me.columnUtilisateur = MyBase.Columns("Utilisateur")
            Me.columnVendu = MyBase.Columns("Vendu")
            Me.columnDateV = MyBase.Columns("DateV")
            Me.columnRachat = MyBase.Columns("Rachat")
            Me.columnHeure = MyBase.Columns("Heure")
            Me.columnCoursV = MyBase.Columns("CoursV")
            Me.columnCoursA = MyBase.Columns("CoursA")
            Me.columnNID = MyBase.Columns("NID")
            Me.columnDImpN = MyBase.Columns("DImpN")
            Me.columnDImpD = MyBase.Columns("DImpD")
            Me.columnNumBT = MyBase.Columns("NumBT")
            Me.columnNatureMR = MyBase.Columns("NatureMR")
            Me.columnCodePays = MyBase.Columns("CodePays")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnCodeD = MyBase.Columns("CodeD")
            Me.columnErr = MyBase.Columns("Err")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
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
            Me.columnCoursAppliqué = New Global.System.Data.DataColumn("CoursAppliqué", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursAppliqué)
            Me.columnContreValDH = New Global.System.Data.DataColumn("ContreValDH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContreValDH)
            Me.columnMontantAcheté = New Global.System.Data.DataColumn("MontantAcheté", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontantAcheté)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnCédants = New Global.System.Data.DataColumn("Cédants", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCédants)
            Me.columnNatDotation = New Global.System.Data.DataColumn("NatDotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatDotation)
            Me.columnCodecedant = New Global.System.Data.DataColumn("Codecedant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodecedant)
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
            Me.columnVendu = New Global.System.Data.DataColumn("Vendu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendu)
            Me.columnDateV = New Global.System.Data.DataColumn("DateV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateV)
            Me.columnRachat = New Global.System.Data.DataColumn("Rachat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRachat)
            Me.columnHeure = New Global.System.Data.DataColumn("Heure", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeure)
            Me.columnCoursV = New Global.System.Data.DataColumn("CoursV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursV)
            Me.columnCoursA = New Global.System.Data.DataColumn("CoursA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursA)
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnDImpN = New Global.System.Data.DataColumn("DImpN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDImpN)
            Me.columnDImpD = New Global.System.Data.DataColumn("DImpD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDImpD)
            Me.columnNumBT = New Global.System.Data.DataColumn("NumBT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumBT)
            Me.columnNatureMR = New Global.System.Data.DataColumn("NatureMR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureMR)
            Me.columnCodePays = New Global.System.Data.DataColumn("CodePays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodePays)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnCodeD = New Global.System.Data.DataColumn("CodeD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeD)
            Me.columnErr = New Global.System.Data.DataColumn("Err", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum}, true))
            Me.columnNum.AutoIncrement = true
            Me.columnNum.AutoIncrementSeed = -1
            Me.columnNum.AutoIncrementStep = -1
            Me.columnNum.AllowDBNull = false
            Me.columnNum.Unique = true
            Me.columnClient.MaxLength = 100
            Me.columnPièce.MaxLength = 50
            Me.columnNatureDevise.MaxLength = 50
            Me.columnNatureDotation.MaxLength = 50
            Me.columnCédants.MaxLength = 100
            Me.columnNatDotation.MaxLength = 50
            Me.columnCodecedant.MaxLength = 20
            Me.columnLieu.MaxLength = 100
            Me.columnAutorite.MaxLength = 100
            Me.columnNationalite.MaxLength = 50
            Me.columnPays.MaxLength = 100
            Me.columnUtilisateur.MaxLength = 100
            Me.columnVendu.MaxLength = 1
            Me.columnRachat.MaxLength = 1
            Me.columnNID.MaxLength = 4
            Me.columnDImpN.MaxLength = 20
            Me.columnNumBT.MaxLength = 20
            Me.columnNatureMR.MaxLength = 50
            Me.columnCodePays.MaxLength = 2
            Me.columnAdresse.MaxLength = 200
            Me.columnCodeD.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AchatErrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AchatErrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AchatErrRowChanged(Me, New AchatErrRowChangeEvent(CType(e.Row,AchatErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AchatErrRowChanging(Me, New AchatErrRowChangeEvent(CType(e.Row,AchatErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AchatErrRowDeleted(Me, New AchatErrRowChangeEvent(CType(e.Row,AchatErrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AchatErrRowDeleting(Me, New AchatErrRowChangeEvent(CType(e.Row,AchatErrRow), e.Action))
        End Sub
        
    End Class
    
End Class
