Partial Public Class ChangeGDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelMensuelAchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nom' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre1' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre2' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre3' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre4' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre5' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre6' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre7' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre8' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre9' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre10' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre11' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre12' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre13' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre14' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre15' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre16() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre16' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autre17() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.Autre17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Autre17' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.Autre17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdressEtab() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.AdressEtabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AdressEtab' dans la table 'RelMensuelAch' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.AdressEtabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomEtab() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.NomEtabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NomEtab' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.NomEtabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumAutorise() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.NumAutoriseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumAutorise' dans la table 'RelMensuelAch' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.NumAutoriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VilleEtab() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.VilleEtabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VilleEtab' dans la table 'RelMensuelAch' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.VilleEtabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tél() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.TélColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tél' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.TélColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fax' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RC() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.RCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RC' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.RCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.IFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IF' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.IFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.ICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ICE' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.ICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Patente' dans la table 'RelMensuelAch' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.PatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNSS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.CNSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CNSS' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.CNSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compte() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.CompteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Compte' dans la table 'RelMensuelAch' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.CompteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capital() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRelMensuelAch.CapitalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Capital' dans la table 'RelMensuelAch' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRelMensuelAch.CapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateoNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.dateoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateoNull()
            Me(Me.tableRelMensuelAch.dateoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMoisNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.MoisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMoisNull()
            Me(Me.tableRelMensuelAch.MoisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCédantsNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.CédantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCédantsNull()
            Me(Me.tableRelMensuelAch.CédantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAEuroNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.MAEuroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAEuroNull()
            Me(Me.tableRelMensuelAch.MAEuroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMADollarNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.MADollarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMADollarNull()
            Me(Me.tableRelMensuelAch.MADollarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMALivSterNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.MALivSterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMALivSterNull()
            Me(Me.tableRelMensuelAch.MALivSterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContValDHNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.ContValDHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContValDHNull()
            Me(Me.tableRelMensuelAch.ContValDHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalNull()
            Me(Me.tableRelMensuelAch.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutreDevNull() As Boolean
            Return Me.IsNull(Me.tableRelMensuelAch.AutreDevColumn)
        End Function
        
    End Class
    
End Class
