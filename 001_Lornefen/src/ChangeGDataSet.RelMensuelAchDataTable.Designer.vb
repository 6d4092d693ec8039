Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelMensuelAchDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelMensuelAchRow)
        
        Private columnNum As Global.System.Data.DataColumn
        
        Private columndateo As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RelMensuelAch"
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
        Public ReadOnly Property dateoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateo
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
        Public ReadOnly Property CodeDotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeDot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxx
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
        Public ReadOnly Property VBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VbankCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVbankC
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
        Public ReadOnly Property Autre1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Autre17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutre17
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAchRowChanging As RelMensuelAchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAchRowChanged As RelMensuelAchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAchRowDeleting As RelMensuelAchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RelMensuelAchRowDeleted As RelMensuelAchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelMensuelAchDataTable = CType(MyBase.Clone,RelMensuelAchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelMensuelAchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum = MyBase.Columns("Num")
            Me.columndateo = MyBase.Columns("dateo")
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
            Me.columnAutre1 = MyBase.Columns("Autre1")
            Me.columnAutre2 = MyBase.Columns("Autre2")
            Me.columnAutre3 = MyBase.Columns("Autre3")
            Me.columnAutre4 = MyBase.Columns("Autre4")
            Me.columnAutre5 = MyBase.Columns("Autre5")
            Me.columnAutre6 = MyBase.Columns("Autre6")
            Me.columnAutre7 = MyBase.Columns("Autre7")
            Me.columnAutre8 = MyBase.Columns("Autre8")
            Me.columnAutre9 = MyBase.Columns("Autre9")
            Me.columnAutre10 = MyBase.Columns("Autre10")
            Me.columnAutre11 = MyBase.Columns("Autre11")
            Me.columnAutre12 = MyBase.Columns("Autre12")
            Me.columnAutre13 = MyBase.Columns("Autre13")
            Me.columnAutre14 = MyBase.Columns("Autre14")
            Me.columnAutre15 = MyBase.Columns("Autre15")
            Me.columnAutre16 = MyBase.Columns("Autre16")
            Me.columnAutre17 = MyBase.Columns("Autre17")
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
    End Class
    
End Class
