Option Strict Off
Option Explicit On

Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CoursJGRow
        Inherits Global.System.Data.DataRow
        
        Private tableCoursJG As CoursJGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoursJG = CType(Me.Table,CoursJGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Byte
            Get
                Return CType(Me(Me.tableCoursJG.IdColumn),Byte)
            End Get
            Set
                Me(Me.tableCoursJG.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.DateOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateO' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.DateOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Devises() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.DevisesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Devises' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.DevisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.C1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'C1' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.C2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'C2' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.C3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'C3' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.VBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VB' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.VBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.VCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VC' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.VCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ordre() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.OrdreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ordre' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.OrdreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EurUsd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.EurUsdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EurUsd' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.EurUsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EUI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCoursJG.EUIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EUI' dans la table 'CoursJG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoursJG.EUIColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class deviseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AchatJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledevise.AchatJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AchatJ' dans la table 'devise' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevise.AchatJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VenteJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledevise.VenteJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VenteJ' dans la table 'devise' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevise.VenteJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Champ1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledevise.Champ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Champ1' dans la table 'devise' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevise.Champ1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DotationRow
        Inherits Global.System.Data.DataRow
        
        Private tableDotation As DotationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDotation = CType(Me.Table,DotationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NatDotation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotation.NatDotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NatDotation' dans la table 'Dotation' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotation.NatDotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodeDot() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotation.CodeDotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeDot' dans la table 'Dotation' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotation.CodeDotColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DotGRow
        Inherits Global.System.Data.DataRow
        
        Private tableDotG As DotGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDotG = CType(Me.Table,DotGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tableDotG.NumColumn),Integer)
            End Get
            Set
                Me(Me.tableDotG.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numautorise() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotG.NumautoriseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numautorise' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.NumautoriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mois() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDotG.MoisColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mois' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.MoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annee() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDotG.AnneeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Annee' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodeNatDot() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDotG.CodeNatDotColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeNatDot' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.CodeNatDotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotG.NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nom' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCNI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotG.NumCNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumCNI' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.NumCNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumPasseport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotG.NumPasseportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumPasseport' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.NumPasseportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MontantAdulte() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDotG.MontantAdulteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantAdulte' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.MontantAdulteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property montantEnfant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDotG.montantEnfantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'montantEnfant' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.montantEnfantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOctroi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDotG.DateOctroiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateOctroi' dans la table 'DotG' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotG.DateOctroiColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DotGFRow
        Inherits Global.System.Data.DataRow
        
        Private tableDotGF As DotGFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDotGF = CType(Me.Table,DotGFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.NumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Num' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numautorise() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.NumautoriseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numautorise' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.NumautoriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mois() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.MoisColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mois' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.MoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annee() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.AnneeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Annee' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodeNatDot() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.CodeNatDotColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeNatDot' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.CodeNatDotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nom' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCNI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.NumCNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumCNI' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.NumCNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumPasseport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.NumPasseportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumPasseport' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.NumPasseportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MontantAdulte() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.MontantAdulteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantAdulte' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.MontantAdulteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property montantEnfant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.montantEnfantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'montantEnfant' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.montantEnfantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOctroi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDotGF.DateOctroiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateOctroi' dans la table 'DotGF' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDotGF.DateOctroiColumn) = value
            End Set
        End Property
    End Class
    
End Class
