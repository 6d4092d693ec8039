Partial Public Class ChangeGDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpventeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpventeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MineurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMineur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumBTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumBT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodePaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodePays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpventeRow
            Get
                Return CType(Me.Rows(index),TmpventeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTmpventeRow(ByVal row As TmpventeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTmpventeRow( _
                    ByVal Opération As Double,  _
                    ByVal NumBorderau As Double,  _
                    ByVal Client As String,  _
                    ByVal Pièce As String,  _
                    ByVal NatureDevise As String,  _
                    ByVal NatureDotation As String,  _
                    ByVal MontantDevise As Double,  _
                    ByVal MontantAcheté As Double,  _
                    ByVal CoursAppliqué As Double,  _
                    ByVal ContreValDH As Double,  _
                    ByVal Total As Double,  _
                    ByVal Cédants As String,  _
                    ByVal NatDotation As String,  _
                    ByVal CodeDot As String,  _
                    ByVal MontantVendu As Double,  _
                    ByVal DateO As Date,  _
                    ByVal Ordre As Byte,  _
                    ByVal Caisse As Double,  _
                    ByVal Caisseinit As Double,  _
                    ByVal Lieu As String,  _
                    ByVal Autorite As String,  _
                    ByVal Nationalite As String,  _
                    ByVal Pays As String,  _
                    ByVal Utilisateur As String,  _
                    ByVal NR As Boolean,  _
                    ByVal Rachat As String,  _
                    ByVal Heure As Date,  _
                    ByVal CoursA As Double,  _
                    ByVal Mineur As String,  _
                    ByVal CNI As String,  _
                    ByVal CND As Byte,  _
                    ByVal NID As String,  _
                    ByVal RAN As String,  _
                    ByVal RAD As Date,  _
                    ByVal NumBT As String,  _
                    ByVal CodePays As String,  _
                    ByVal Adresse As String,  _
                    ByVal CodeD As String,  _
                    ByVal Err As Boolean,  _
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
                    ByVal Capital As Double) As TmpventeRow
            Dim rowTmpventeRow As TmpventeRow = CType(Me.NewRow,TmpventeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Opération, NumBorderau, Client, Pièce, NatureDevise, NatureDotation, MontantDevise, MontantAcheté, CoursAppliqué, ContreValDH, Total, Cédants, NatDotation, CodeDot, MontantVendu, DateO, Ordre, Caisse, Caisseinit, Lieu, Autorite, Nationalite, Pays, Utilisateur, NR, Rachat, Heure, CoursA, Mineur, CNI, CND, NID, RAN, RAD, NumBT, CodePays, Adresse, CodeD, Err, AdressEtab, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, _IF, ICE, Patente, CNSS, Compte, Capital}
            rowTmpventeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTmpventeRow)
            Return rowTmpventeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNum(ByVal Num As Integer) As TmpventeRow
            Return CType(Me.Rows.Find(New Object() {Num}),TmpventeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpventeDataTable = CType(MyBase.Clone,TmpventeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpventeDataTable()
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
            Me.columnMontantAcheté = MyBase.Columns("MontantAcheté")
            Me.columnCoursAppliqué = MyBase.Columns("CoursAppliqué")
            Me.columnContreValDH = MyBase.Columns("ContreValDH")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnCédants = MyBase.Columns("Cédants")
            Me.columnNatDotation = MyBase.Columns("NatDotation")
            Me.columnCodeDot = MyBase.Columns("CodeDot")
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
            Me.columnNR = MyBase.Columns("NR")
            Me.columnRachat = MyBase.Columns("Rachat")
            Me.columnHeure = MyBase.Columns("Heure")
            Me.columnCoursA = MyBase.Columns("CoursA")
            Me.columnMineur = MyBase.Columns("Mineur")
            Me.columnCNI = MyBase.Columns("CNI")
            Me.columnCND = MyBase.Columns("CND")
            Me.columnNID = MyBase.Columns("NID")
            Me.columnRAN = MyBase.Columns("RAN")
            Me.columnRAD = MyBase.Columns("RAD")
            Me.columnNumBT = MyBase.Columns("NumBT")
            Me.columnCodePays = MyBase.Columns("CodePays")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnCodeD = MyBase.Columns("CodeD")
            Me.columnErr = MyBase.Columns("Err")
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
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnCodeD = New Global.System.Data.DataColumn("CodeD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeD)
            Me.columnErr = New Global.System.Data.DataColumn("Err", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErr)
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
            Me.columnAdresse.MaxLength = 200
            Me.columnCodeD.MaxLength = 3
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
        Public Function NewTmpventeRow() As TmpventeRow
            Return CType(Me.NewRow,TmpventeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpventeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpventeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TmpventeRowChanged(Me, New TmpventeRowChangeEvent(CType(e.Row,TmpventeRow), e.Action))
        End Sub
        
    End Class
    
End Class
