Option Strict Off
Option Explicit On

Namespace ChangeGDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class AchatTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.AchatDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Opération, NumBorderau, Client, Pièce, NatureDevise, NatureDotation,"& _ 
                    " MontantDevise, CoursAppliqué, ContreValDH, MontantAcheté, Total, Cédants, NatDo"& _ 
                    "tation, Codecedant, MontantVendu, DateO, Ordre, Caisse, Caisseinit, Lieu, Autori"& _ 
                    "te, Nationalite, Pays, Utilisateur, Vendu, DateV, Rachat, Heure, CoursV, CoursA,"& _ 
                    " NID, DImpN, DImpD, NumBT, NatureMR, CodePays, Adresse, CodeD, Err FROM Achat")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class AchatErrTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.AchatErrDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Opération, NumBorderau, Client, Pièce, NatureDevise, NatureDotation,"& _ 
                    " MontantDevise, CoursAppliqué, ContreValDH, MontantAcheté, Total, Cédants, NatDo"& _ 
                    "tation, Codecedant, MontantVendu, DateO, Ordre, Caisse, Caisseinit, Lieu, Autori"& _ 
                    "te, Nationalite, Pays, Utilisateur, Vendu, DateV, Rachat, Heure, CoursV, CoursA,"& _ 
                    " NID, DImpN, DImpD, NumBT, NatureMR, CodePays, Adresse, CodeD, Err FROM AchatErr")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class AttijTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.AttijDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Id, DateO, Code, Devises, C1, C2, C3, VB, VC, Ordre, EurUsd, EUI FROM Att"& _ 
                    "ij")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class AttijaTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.AttijaDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Id, DateO, Code, Devises, C1, C2, C3, VB, VC, Ordre, EurUsd, EUI FROM Att"& _ 
                    "ija")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class BanqueTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.BanqueDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Opération, NumBorderau, Client, Pièce, NatureDevise, MontantVendu, C"& _ 
                    "oursAppliqué, ContreValDH, MontantDevise, MontantAcheté, NatureDotation, Total, "& _ 
                    "Cédants, NatDotation, Mois, DateO, Ordre, Caisse, Caisseinit, Supplement, Ccompt"& _ 
                    "e, Heure, CoursA, Utilisateur, CodeD, Commis FROM Banque")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class BanqueMarTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.BanqueMarDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Nom, Code, sigle FROM BanqueMar")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class C30jTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.C30jDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateO, Heure FROM C30j")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CaisseTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CaisseDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateO, Heure FROM Caisse")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CédantsTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CédantsDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Cédant, NATOP, CODES FROM Cédants")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ChequeTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ChequeDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT DateO, Num, Montant, DateV, Client FROM Cheque")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CirculaireTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CirculaireDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, [date], Dot, coDot FROM Circulaire")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ClientTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ClientDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Nom, CNI, Passport, Montant, DateO, Mdot, DT, Adresse, NatDot1, NatD"& _ 
                    "ot2, Mineur1, Mineur2, Mineur3, Mineur4, Mineur5, Mineur6, Mineur7, Ordre, Mineu"& _ 
                    "r FROM Client")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CodeBnkTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CodeBnkDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Nom, CodeBnk, Code, Sigle FROM CodeBnk")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CodeDeviceTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CodeDeviceDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Devise, Ordre, Code FROM CodeDevice")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CourbesTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CourbesDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateO, An, Mois, Mois1, Mois2, Mois3, Mois4, Mois5, Mois6, Mois7, Mo"& _ 
                    "is8, Mois9, Mois10, Mois11, Mois12, MontantA, MontantV, MontantVC, MontantVB FRO"& _ 
                    "M Courbes")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CoursJTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CoursJDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Id, DateO, Code, Devises, C1, C2, C3, VB, VC, Ordre, EurUsd, EUI, CA"& _ 
                    ", CV FROM CoursJ")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CoursJ18VALRILINTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CoursJ18VALRILINDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Id, DateC, Code, Devises, Ordre, EurUsd, EUI, Achat, Vente, C1, C2, C3, C"& _ 
                    "4, C5, C6, C7, C8, BK1, BK2, BK3 FROM CoursJ18VALRILIN")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CoursJGTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.CoursJGDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Id, DateO, Code, Devises, C1, C2, C3, VB, VC, Ordre, EurUsd, EUI FROM Cou"& _ 
                    "rsJG")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class defautTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.defautDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Banque, Client, Devise, Pays, PRC, Bord, Print, NbreB, EmailC, Email"& _ 
                    "S FROM defaut")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class deviseTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.deviseDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Valeur, MontantDevise, Formule, Devise, AchatClientèle, AchatInter, "& _ 
                    "VenteInter, VenteClientèle, Ordre, Caisse, CaisseIni, CaisseFin, Caisse1, Caisse"& _ 
                    "2, Caisse3, Caisse4, Utilisat, DateJ, Code, AchatJ, VenteJ, Champ1 FROM devise")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DotationTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.DotationDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT NatDotation, CodeDot FROM Dotation")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DotGTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.DotGDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi FROM DotG")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DotGFTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.DotGFDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi FROM DotGF")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DVJTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.DVJDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Num1, Devise, AchatJ, VenteJ, Caisse, Ordre, BnkJ FROM DVJ")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EjournalTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EjournalDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Nbre, DateJ, Heure, Valid, Jour FROM Ejournal")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EMensuelTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EMensuelDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateJ, Heure, Valid, Mois, Annee FROM EMensuel")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class etablisTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.etablisDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, nometab, codetab, delegation, academie, Adresse, ville, téléphone, f"& _ 
                    "axe, nbrefonct, saisie, Fondateur, Directeur, numautorise, patente, CNSS, IGR, R"& _ 
                    "C, [IF], Capital, Compte, Email, MPEmail, UseFTP, MPFTP, Serveur, ICE FROM etabl"& _ 
                    "is")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EtatDotation1TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EtatDotation1DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi, Num1, AdressEtab, NomEtab, VilleEtab, Tél"& _ 
                    ", Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capital FROM EtatDotation1")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EtatDotation2TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EtatDotation2DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi, Num1, AdressEtab, NomEtab, VilleEtab, Tél"& _ 
                    ", Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capital FROM EtatDotation2")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EtatDotation3TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EtatDotation3DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi, Num1, AdressEtab, NomEtab, VilleEtab, Tél"& _ 
                    ", Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capital FROM EtatDotation3")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EtatDotation4TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EtatDotation4DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatDot, Nom, NumCNI, NumPasseport, Mon"& _ 
                    "tantAdulte, montantEnfant, DateOctroi, Num1, AdressEtab, NomEtab, VilleEtab, Tél"& _ 
                    ", Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capital FROM EtatDotation4")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EtatRecapulatTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.EtatRecapulatDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, Devise, MontantA, ContreValADH, MontantV, "& _ 
                    "ContreValVDH, AdressEtab, NomEtab, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, "& _ 
                    "CNSS, Compte, Capital FROM EtatRecapulat")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class fichstokTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.fichstokDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT DateO, ordre, Devise, StockI, Achat, Vente, ValeurDH, Stock FROM fichstok")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class JournalTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.JournalDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, NumAutorise, DateB, Numbord, CodeDevise, HeureB, NatureCli, CodePays"& _ 
                    ", NomClient, NatureID, NumID, NumdeclarImport, DatedeclarImport, NatureDot, Mont"& _ 
                    "antDevise, ContreValDH, Cours, NatOP, OrdreF, MontantA, MontantV, NatDot, Adress"& _ 
                    "e FROM Journal")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class JournalErrTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.JournalErrDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, NumAutorise, DateB, Numbord, CodeDevise, HeureB, NatureCli, CodePays"& _ 
                    ", NomClient, NatureID, NumID, NumdeclarImport, DatedeclarImport, NatureDot, Mont"& _ 
                    "antDevise, ContreValDH, Cours, NatOP, OrdreF, MontantA, MontantV, NatDot, Adress"& _ 
                    "e FROM JournalErr")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ListeNoireTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ListeNoireDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT ID, Réf, [Date inscription], Prénom, Nom, [Nom et prénom (Arabe)], [Date "& _ 
                    "de naissance], CIN, [Lieu de naissance], Nationalité, Passeport, [Décision CNASN"& _ 
                    "U], BO FROM ListeNoire")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class NbreTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.NbreDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, NbreOpération, nbre, Caisse, NbreBnk, NbreSuppr, MP, nachat, nvente,"& _ 
                    " DateInit, CaisseGDH, EmailC, EmailS FROM Nbre")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class PartTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.PartDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Utilis, MP, ordre FROM Part")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class PaysTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.PaysDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Pays, Code FROM Pays")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class RecapTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.RecapDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, CodeD, MTA, MTV, CVA, CVV, Mois, Annee, AdressEtab, NomEtab, NumAuto"& _ 
                    "rise, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capital FROM Re"& _ 
                    "cap")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ReleveATableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ReleveADataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatOperation, CodeDevise, MontantDevis"& _ 
                    "e, ContreValDH, AdressEtab, NomEtab, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente"& _ 
                    ", CNSS, Compte, Capital FROM ReleveA")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ReleveBnkTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ReleveBnkDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeBnk, CodeDevise, MontantDevise, Contre"& _ 
                    "ValDH, AdressEtab, NomEtab, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, C"& _ 
                    "ompte, Capital FROM ReleveBnk")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ReleveVTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.ReleveVDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Numautorise, Mois, Annee, CodeNatOperation, CodeDevise, MontantDevis"& _ 
                    "e, ContreValDH, qqq, AdressEtab, NomEtab, VilleEtab, Tél, Fax, RC, [IF], ICE, Pa"& _ 
                    "tente, CNSS, Compte, Capital FROM ReleveV")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class RelMensuelAchTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.RelMensuelAchDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, dateo, Mois, Cédants, MAEuro, MADollar, MALivSter, ContValDH, Total,"& _ 
                    " AutreDev, Ordre, Caisse, Caisseinit, Autres, CodeDot, xx, Rachat, VBank, VbankC"& _ 
                    ", Nom, Autre1, Autre2, Autre3, Autre4, Autre5, Autre6, Autre7, Autre8, Autre9, A"& _ 
                    "utre10, Autre11, Autre12, Autre13, Autre14, Autre15, Autre16, Autre17, AdressEta"& _ 
                    "b, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, Comp"& _ 
                    "te, Capital FROM RelMensuelAch")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class RelMensuelAch0TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.RelMensuelAch0DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, dateO, Mois, Cédants, MAEuro, MADollar, MALivSter, ContValDH, Total,"& _ 
                    " AutreDev, Ordre, Caisse, Caisseinit, Autres, CodeDot, xx, Rachat, VBank, VbankC"& _ 
                    ", Nom, AdressEtab, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, [IF], ICE, Pat"& _ 
                    "ente, CNSS, Compte, Capital FROM RelMensuelAch0")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class RelMensuelVentTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.RelMensuelVentDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, dateO, Mois, Cédants, MAEuro, MADollar, MALivSter, ContValDH, Total,"& _ 
                    " AutreDev, Ordre, Caisse, Caisseinit, Autres, CodeDot, xx, Rachat, VBank, VbankC"& _ 
                    ", Nom, Autre1, Autre2, Autre3, Autre4, Autre5, Autre6, Autre7, Autre8, Autre9, A"& _ 
                    "utre10, Autre11, Autre12, Autre13, Autre14, Autre15, Autre16, Autre17, AdressEta"& _ 
                    "b, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, Comp"& _ 
                    "te, Capital FROM RelMensuelVent")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class RelMensuelVent0TableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.RelMensuelVent0DataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, dateO, Mois, Cédants, MAEuro, MADollar, MALivSter, ContValDH, Total,"& _ 
                    " AutreDev, Ordre, Caisse, C, Caisseinit, Autres, Rachat, Nom, AdressEtab, NomEta"& _ 
                    "b, NumAutorise, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, Compte, Capit"& _ 
                    "al FROM RelMensuelVent0")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class SuivDevTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.SuivDevDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateO, Devise, Montant, Cours, CNTRVAL, Commis FROM SuivDev")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Table_des_erreursTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.Table_des_erreursDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT [Date], EUR, USD, GBP, CAD, GIP, CHF, DKK, SEK, NOK, SAR, KWD, AED, QAR, "& _ 
                    "BHD, GPY, OMR, DZD, TND, LYD, MRO, DH, Heure FROM [Table des erreurs]")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class TmpBanqueTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.TmpBanqueDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Opération, NumBorderau, Client, Pièce, NatureDevise, MontantVendu, C"& _ 
                    "oursAppliqué, ContreValDH, MontantDevise, MontantAcheté, NatureDotation, Total, "& _ 
                    "Cédants, NatDotation, Mois, DateO, Ordre, Caisse, Caisseinit, Supplement, Ccompt"& _ 
                    "e, Heure, CoursA, Utilisateur, CodeD FROM TmpBanque")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class tmpDTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.tmpDDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Code, Devise, Total, [Date], achat, vente, ventBnk, Commis, CoursA, "& _ 
                    "CoursV, CoursBnk, ordre, dat1, dat2, TotAch, TotVent, TotBnk, Trim, Diff, Adress"& _ 
                    "Etab, NomEtab, NumAutorise, VilleEtab, Tél, Fax, RC, [IF], ICE, Patente, CNSS, C"& _ 
                    "ompte, Capital FROM tmpD")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class tmpDCTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.tmpDCDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, dat1, dat2, ordre, Devise, Com1, Com2, Com3, Com4, ComAn, T1, T2, T3"& _ 
                    ", T4, T5 FROM tmpDC")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class tmpdeviseTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.tmpdeviseDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Valeur, MontantDevise, Formule, Devise, AchatClientèle, AchatInter, "& _ 
                    "VenteInter, VenteClientèle, Ordre, Caisse, AchatJ, VenteJ, Caisse1, Caisse2, Cai"& _ 
                    "sse3, Caisse4, Utilisat, Code, DateJ FROM tmpdevise")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class TOTDVJTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.TOTDVJDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Num1, Devise, AchatJ, VenteJ, Caisse, Ordre, BnkJ FROM TOTDVJ")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class utilisatTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.utilisatDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT utilisat1, utilisat2, utilisat3, utilisat4, Caisse1, Caisse2, Caisse3, Ca"& _ 
                    "isse4, EUR, USD, CAD, GBP, GRP, CHF, DKK, SEK, NOK, SAR, KWD, EAD, QAR, BHD, YEN"& _ 
                    ", ROman, Num, Ordre, Utilisat FROM utilisat")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class validcaisseTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.validcaisseDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, DateO, Valide, Heure FROM validcaisse")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class VenteTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.VenteDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Num, Opération, NumBorderau, Client, Pièce, NatureDevise, NatureDotation,"& _ 
                    " MontantDevise, MontantAcheté, CoursAppliqué, ContreValDH, Total, Cédants, NatDo"& _ 
                    "tation, CodeDot, MontantVendu, DateO, Ordre, Caisse, Caisseinit, Lieu, Autorite,"& _ 
                    " Nationalite, Pays, Utilisateur, NR, Rachat, Heure, CoursA, Mineur, CNI, CND, NI"& _ 
                    "D, RAN, RAD, NumBT, CodePays, Adresse, CodeD, Err FROM Vente")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class VenteErrTableAdapter
        Inherits TableAdapter(Of ChangeGDataSet.VenteErrDataTable)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("SELECT Opération, NumBorderau, Client, Pièce, NatureDevise, NatureDotation, Mont"& _ 
                    "antDevise, MontantAcheté, CoursAppliqué, ContreValDH, Total, Cédants, NatDotatio"& _ 
                    "n, CodeDot, MontantVendu, DateO, Ordre, Caisse, Caisseinit, Lieu, Autorite, Nati"& _ 
                    "onalite, Pays, Utilisateur, NR, Rachat, Heure, CoursA, Mineur, CNI, CND, NID, RA"& _ 
                    "N, RAD, NumBT, CodePays, CodeD FROM VenteErr")
        End Sub
    End Class
    
End Namespace
