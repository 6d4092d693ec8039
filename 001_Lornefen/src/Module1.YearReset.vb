' Renumbers the purchase (Achat) and sale (vente) records and resets the data for a new year,
' working through OleDb data adapters on the shared connection cnx. OrdreJour reads each table
' ordered by Heure and gives the rows a running number. Each row also gets a reference made of a
' prefix, the number padded to five digits, a slash and the last two characters of the first row's
' DateO. It then stores the last number issued in the first Nbre row. supprimer empties the
' transaction, bank and journal tables, rebuilds Ejournal and Emensuel for the current year, and
' zeroes client totals and the Nbre counters. Both methods fill the shared dts1/dtt1 and dts2/dtt2
' and write back through a new OleDbCommandBuilder, which can only generate update and delete
' commands for tables that return a primary key or unique column.
Imports System.Data.OleDb
Imports System.Globalization
Imports Microsoft.VisualBasic.FileIO
Imports System.Net

Partial Module Module1

    ''' <summary>
    ''' Late-bound module field; supprimer sets it back to 0 during the year reset.
    ''' </summary>
    Public nbnb As Object
    Public xannée As Object

    ''' <summary>
    ''' Renumbers Achat, then vente, and records both totals in Nbre. dts2 and dtt2 are filled with
    ''' Nbre during the Achat part and reused unchanged for the vente part, so the two parts must
    ''' run in this order.
    ''' </summary>
    Public Sub OrdreJour()
        Dim x, y, xlist As String
        Dim m, k, N As Integer
        Dim annee As VariantType

        y = ""
        xdate = Today
        m = 0
        y = xdate
        x = xdate
        x = "11/02/2019"
        ' Ordering by Heure fixes the sequence in which numbers are handed out, so the earliest
        ' operation gets number 1.
        sql = "select * from Achat Order By Heure "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        nbre = 1
        If nb > 0 Then
            xdat1 = dtt1.Rows(0).Item("DateO")
            ' annee is the last two characters of DateO as text, turned into an integer. A value
            ' whose text ends in "05" gives 5, so the reference ends in "/5", not "/05".
            annee = CInt(Microsoft.VisualBasic.Right(xdat1, 2))
        End If

        Dim NumBT As String : NumBT = "" : trouve = False

        ' Str puts a leading space before a positive number, so Len(xlist) - 1 is the number of
        ' digits in nbre.
        xlist = "" : xlist = Str(nbre)
        For N = 0 To dtt1.Rows.Count - 1
            ' Each case pads nbre to five digits. For nbre 7, Str gives " 7", length 2, case 1, so
            ' NumBT starts "A00007"; for nbre 123 it is case 3 and "A00123". A six-digit nbre
            ' matches no case, and NumBT keeps its previous value.
            Select Case Len(xlist) - 1
                Case 0
                    NumBT = "A00000" & nbre & "/" & annee
                Case 1
                    NumBT = "A0000" & nbre & "/" & annee
                Case 2
                    NumBT = "A000" & nbre & "/" & annee
                Case 3
                    NumBT = "A00" & nbre & "/" & annee
                Case 4
                    NumBT = "A0" & nbre & "/" & annee
                Case 5
                    NumBT = "A" & nbre & "/" & annee
            End Select

            ' A row flagged Err shares its number and reference with the row after it, and the
            ' counter moves on once for the pair. A flagged last row has no partner and is numbered
            ' alone.
            If dtt1.Rows(N).Item("Err") = False Then
                dtt1.Rows(N).Item("Opération") = nbre
                dtt1.Rows(N).Item("Numborderau") = nbre
                dtt1.Rows(N).Item("NumBT") = (NumBT)
            Else
                dtt1.Rows(N).Item("Opération") = nbre
                dtt1.Rows(N).Item("Numborderau") = nbre
                dtt1.Rows(N).Item("NumBT") = (NumBT)

                If N + 1 < dtt1.Rows.Count Then
                    dtt1.Rows(N + 1).Item("Opération") = nbre
                    dtt1.Rows(N + 1).Item("Numborderau") = nbre
                    dtt1.Rows(N + 1).Item("NumBT") = (NumBT)
                End If
                ' Raising N inside the loop, followed by Next N, makes the For skip the partner
                ' row already numbered. The upper bound was evaluated once at the start, so a
                ' flagged last row just ends the loop.
                N = N + 1
            End If

            ' nbre counts numbers issued, not rows. With five rows where the second is flagged,
            ' the rows get 1, 2, 2, 3 and 4, and nbre ends at 5.
            nbre = nbre + 1
            xlist = "" : xlist = Str(nbre)
            ' A new builder and an Update on each pass send every row numbered so far, so rows
            ' written before a failing pass are already stored.
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Achat")
        Next N
        nb1 = dtt1.Rows.Count
        sql = "select * from Nbre"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "Nbre")
        dtt2 = dts2.Tables("Nbre")
        ' Rows(0) requires Nbre to hold a row. nachat gets nbre - 1, the last number issued (4 in
        ' the example above), or 0 when Achat is empty.
        dtt2.Rows(0).Item("nachat") = nbre - 1
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")
        '**************************Vente***************************
        m = 0
        ' Same numbering as for Achat, but with prefix V and a single Update after the loop
        ' instead of one per pass.
        sql = "select * from vente order by Heure"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count

        nbre = 1
        ' When vente is empty nothing is numbered, nbre stays at 1 and nvente becomes 0.
        If nb1 > 0 Then
            xdat1 = CDate(dtt1.Rows(0).Item("DateO"))
            annee = CInt(Microsoft.VisualBasic.Right(xdat1, 2))
            xlist = "" : xlist = Str(nbre)
            trouve = False
            For k = 0 To dtt1.Rows.Count - 1
                Select Case Len(xlist) - 1
                    Case 0
                        NumBT = "V00000" & nbre & "/" & annee
                    Case 1
                        NumBT = "V0000" & nbre & "/" & annee
                    Case 2
                        NumBT = "V000" & nbre & "/" & annee
                    Case 3
                        NumBT = "V00" & nbre & "/" & annee
                    Case 4
                        NumBT = "V0" & nbre & "/" & annee
                    Case 5
                        NumBT = "V" & nbre & "/" & annee
                End Select
                If (dtt1.Rows(k).Item("Err") = False) Then
                    dtt1.Rows(k).Item("Opération") = nbre
                    dtt1.Rows(k).Item("Numborderau") = nbre
                    dtt1.Rows(k).Item("NumBT") = (NumBT)
                Else
                    dtt1.Rows(k).Item("Opération") = nbre
                    dtt1.Rows(k).Item("Numborderau") = nbre
                    dtt1.Rows(k).Item("NumBT") = (NumBT)

                    If k + 1 < dtt1.Rows.Count Then
                        dtt1.Rows(k + 1).Item("Opération") = nbre
                        dtt1.Rows(k + 1).Item("Numborderau") = nbre
                        dtt1.Rows(k + 1).Item("NumBT") = (NumBT)
                    End If
                    ' Skips the partner row already given the same number, exactly as in the Achat
                    ' loop.
                    k = k + 1
                End If
                nbre = nbre + 1
                xlist = "" : xlist = Str(nbre)
            Next k
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Vente")
        End If
        ' dtt2 still refers to the Nbre table loaded for Achat, since dts2 was not cleared in
        ' between, so nvente lands in the same row as nachat.
        dtt2.Rows(0).Item("nvente") = nbre - 1
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")
        MsgBox("C'est Vérifié !!")
    End Sub

    Private Function FileIO() As Object
    End Function

    ''' <summary>
    ''' Year reset. Every row of Achat, Vente, Banque and Ejournal is deleted, and Ejournal and
    ''' Emensuel are rebuilt for the current calendar year. Client totals are zeroed, Devise copies
    ''' Caisse into CaisseFin, only the last Caisse row is kept, and the Nbre counters are cleared.
    ''' Each table goes through the same sequence on the shared dts1: fill, edit, build the
    ''' commands, Update.
    ''' </summary>
    Sub supprimer()
        Dim N, x1 As Integer
        Dim i, a As Object
        N = 0

        connect17()
        sql = "select * from Achat"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count

        For x1 = 0 To dtt1.Rows.Count - 1
            ' Delete only marks a loaded row as deleted and leaves it in Rows until Update, so the
            ' indexes stay stable and a forward loop reaches every row.
            dtt1.Rows(x1).Delete()
        Next x1
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        ' Update sends one delete command per marked row and then removes those rows from the
        ' DataTable.
        dta1.Update(dts1, "Achat")
        '************************************Vente*****************
        connect17()
        sql = "select * from Vente"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count

        For x1 = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(x1).Delete()
        Next x1
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Vente")

        '************************************Banque*******************************************************
        sql = "select * from Banque"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count

        For i = 0 To nb - 1
            dts1.Tables("Banque").Rows(i).Delete()
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Banque")

        sql = "select * from Ejournal "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb = dtt1.Rows.Count
        For i = 0 To nb - 1
            dts1.Tables("Ejournal").Rows(i).Delete()
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Ejournal")

        'initialiser xdate
        xdate = CDate("01/01/" & Year(Today))
        xdat1 = CDate("01/01/" & Year(Today))
        N = 0
        nbnb = 0
        ' A year divisible by 4 gets 366, any other year 365.
        n1 = Year(Today) Mod 4
        If n1 = 0 Then
            n1 = 366
        Else
            n1 = 365
        End If
        ' n1 holds the number of days in the year, so the journal is rebuilt with one row per
        ' day.
        For a = 1 To n1
            ' After the delete Update, dts1 still holds the now empty Ejournal table, so the new
            ' rows go into it and the adapter built for Ejournal inserts them.
            dtr = dts1.Tables("Ejournal").NewRow
            dtr.Item("DateJ") = xdate
            dtr.Item("Valid") = "N"
            dts1.Tables("Ejournal").Rows.Add(dtr)
            N = N + 1
            ' xdate is always computed from the fixed xdat1, never by adding to itself. Row a is
            ' written with the first day plus a - 1 days, so the last row (a = n1) holds day n1
            ' before xdate moves past it.
            xdate = xdat1.AddDays(a)
        Next a
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Ejournal")

        sql = "select * from Emensuel "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Emensuel")
        dtt1 = dts1.Tables("Emensuel")
        nb = dtt1.Rows.Count
        For i = 0 To nb - 1
            dts1.Tables("Emensuel").Rows(i).Delete()
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Emensuel")

        ' Emensuel gets twelve rows, Mois 1 to 12, each marked Valid N and stamped with the
        ' current year.
        For N = 1 To 12
            dtr = dts1.Tables("Emensuel").NewRow
            dtr.Item("Mois") = N
            dtr.Item("Valid") = "N"
            dtr.Item("Annee") = Year(Today)
            dts1.Tables("Emensuel").Rows.Add(dtr)
        Next N
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Emensuel")

        sql = "select * from Client "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Client")
        dtt1 = dts1.Tables("Client")
        nb = dtt1.Rows.Count

        For i = 0 To nb - 1
            ' Client rows are kept; only their Montant and Mdot totals go back to 0.
            dtt1.Rows(i).Item("Montant") = 0
            dtt1.Rows(i).Item("Mdot") = 0

        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Client")

        sql = "select * from Devise "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb = dtt1.Rows.Count

        For i = 0 To nb - 1
            ' Each Devise row's CaisseFin takes that row's current Caisse value.
            dtt1.Rows(i).Item("CaisseFin") = dtt1.Rows(i).Item("Caisse")
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Devise")

        sql = "select * from Caisse Order By Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Caisse")
        dtt1 = dts1.Tables("Caisse")
        nb = dtt1.Rows.Count
        ' Stopping at nb - 2 keeps the last row in Num order, the one with the highest Num. With
        ' zero or one row nothing is deleted.
        For i = 0 To nb - 2
            dtt1.Rows(i).Delete()
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)        ' MAJ dans Bd 
        dta1.Update(dts1, "Caisse")
        dtt1.Clear()

        '******************************************************************************
        connect17()
        sql = "select * from Nbre "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)            ' adaption au serveur
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")

        ' Rows(0) requires Nbre to hold a row. The counters that OrdreJour fills go back to 0, and
        ' DateInit gets the text "01/01/" followed by the current year.
        dtt1.Rows(0).Item("nachat") = 0
        dtt1.Rows(0).Item("nvente") = 0
        dtt1.Rows(0).Item("NbreBnk") = 0
        dtt1.Rows(0).Item("DateInit") = "01/01/" & Year(Today)
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")  ' MAJ dans Bd
    End Sub

    Private Function UploadFileCompletedEventArgs() As Object
    End Function

    Private Function UploadStringCompletedEventArgs() As Object
    End Function

    Private Function FileStream() As Object
    End Function

    Private Function CP_UTF8() As Long
    End Function

    Private Function strPtr(strInput As String) As Long
    End Function

    Private Function ZipFile() As Object
    End Function

End Module
Namespace My.Resources
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources

    ''' <summary>
    ''' Created on the first read of ResourceManager and reused by every later read.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Stays Nothing until Culture is set, and GetObject with a Nothing culture uses the thread's
    ''' current UI culture.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo

    '<summary>
    '  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' Reads the resources named Lornefen.Resources embedded in the assembly that
                ' contains this module.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Lornefen.Resources", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '<summary>
    '  Remplace la propriété CurrentUICulture du thread actuel pour toutes
    '  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            ' The value set here affects every bitmap property below, since each one passes
            ' resourceCulture to GetObject.
            resourceCulture = value
        End Set
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property _1374380569_48086() As System.Drawing.Bitmap
        Get
            ' The resource name starts with a digit, so the property name carries a leading
            ' underscore. When GetObject returns Nothing, CType passes Nothing on to the caller.
            Dim obj As Object = ResourceManager.GetObject("1374380569_48086", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property _1374380578_48055() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1374380578_48055", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property _1374380631_48139() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1374380631_48139", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property EFTP() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("EFTP", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property EJ() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("EJ", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Fermer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Fermer", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property MENUG() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MENUG", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property MENUGF() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MENUGF", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property MENUGF1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MENUGF1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property ocean() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ocean", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property ocean1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ocean1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property patient() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("patient", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Patientez() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Patientez", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Patientez1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Patientez1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Print() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Print", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property QUIT() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("QUIT", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property RB1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("RB1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property RechercheB() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("RechercheB", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property [Save]() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Save", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property SaveFF() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("SaveFF", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Symbol_Refresh() As System.Drawing.Bitmap
        Get
            ' The resource name contains a hyphen, which an identifier cannot hold, so the
            ' property name uses an underscore instead.
            Dim obj As Object = ResourceManager.GetObject("Symbol-Refresh", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Recherche une ressource localisée de type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property W95MBX01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("W95MBX01", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
End Namespace
Namespace My
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the single instance, so settings access through Default goes through a
    ''' synchronized wrapper shared by all callers.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property
End Class
End Namespace

Namespace My
<Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module MySettingsProperty

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
    Friend ReadOnly Property Settings() As Global.Lornefen.My.MySettings
        Get
            ' My.Settings resolves to the same shared instance as MySettings.Default.
            Return Global.Lornefen.My.MySettings.Default
        End Get
    End Property
End Module
End Namespace
Namespace FileIO
''' <summary>
''' Keeps the object passed to New in _f1.
''' </summary>
Class ReadAllBytes
    Dim _f1 As Object

    Sub New(F1 As Object)
        _f1 = F1
    End Sub
End Class
End Namespace
