' Builds the monthly allowance statement for a given month. Dot4 reads that month's valid sales
' from vente and empties the EtatDotation4 table. It then adds one row for each sale with code
' 310, filling in the client's identity, the amount and the establishment's details, and saves the
' rows. The datasets, adapters and connection it uses are shared fields.
Imports System.Data.OleDb
Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    Public Sub Dot4(ByVal mm)
        Dim t(6, 40)
        xmois1 = mm
        AnFin = Year(Today())
        FMenu.tmpA()
        ' Matches the month in the current year only. Only
        ' rows with Err false are read.
        sql = "select * from vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' Clearing first stops Fill from appending this run's rows to rows left over from an
        ' earlier call.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        ' OleDb binds parameters by position, so these two must stay in the same order as the ?
        ' placeholders.
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@annee", CInt(AnFin))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count
        sql = "select * from EtatDotation4"
        ' Clearing the dataset keeps stale rows out, so the delete loop below covers only what is
        ' stored now.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation4")
        dtt = dts.Tables("EtatDotation4")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            dtt.Rows(i).Delete()
        Next
        ' The builder writes the DELETE command from the adapter's select; the table needs a
        ' primary key for this to work.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation4")
        xan = Year(Today)
        ' From here a failing statement raises the error to the caller instead of being skipped,
        ' so no row is added with some fields unset. An empty CodeDot or Mineur reads as "".
        On Error GoTo 0
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            ' Sales with any other code are read but skipped.
            If dtt1.Rows(j).Item("CodeDot").ToString() = "310" Then
                dtr = dts.Tables("EtatDotation4").NewRow
                dtr.Item("Nom") = dtt1.Rows(j).Item("Client")
                dtr.Item("NumCNI") = dtt1.Rows(j).Item("CNI")
                dtr.Item("NumPasseport") = dtt1.Rows(j).Item("Pièce")
                dtr.Item("DateOctroi") = dtt1.Rows(j).Item("DateO")
                dtr.Item("CodeNatDot") = dtt1.Rows(j).Item("CND")
                ' Any Mineur value other than "O", including an empty one, counts as adult. For
                ' example, "N" puts ContreValDH in MontantAdulte and 0 in MontantEnfant, and "O"
                ' does the reverse.
                If dtt1.Rows(j).Item("Mineur").ToString() = "N" Or dtt1.Rows(j).Item("Mineur").ToString() <> "O" Then
                    dtr.Item("MontantAdulte") = dtt1.Rows(j).Item("ContreValDH")
                    dtr.Item("MontantEnfant") = 0
                End If
                If dtt1.Rows(j).Item("Mineur").ToString() = "O" Then
                    dtr.Item("MontantEnfant") = dtt1.Rows(j).Item("ContreValDH")
                    dtr.Item("MontantAdulte") = 0
                End If
                dtr.Item("Mois") = xmois1
                dtr.Item("Annee") = AnFin
                ' The same establishment details are copied into every row.
                dtr.Item("NomEtab") = xEtablis
                dtr.Item("AdressEtab") = AdressEtab
                dtr.Item("NumAutorise") = codEtablis
                dtr.Item("VilleEtab") = xvilleE
                dtr.Item("Tél") = xTel
                dtr.Item("Fax") = xFax
                dtr.Item("RC") = xRC
                dtr.Item("IF") = xIF
                dtr.Item("ICE") = xICE
                dtr.Item("CNSS") = xCNSS
                dtr.Item("patente") = xPatente
                dtr.Item("Compte") = xCompte
                dtr.Item("Capital") = XCapital
                dts.Tables("EtatDotation4").Rows.Add(dtr)
            End If
        Next
        cmdb = New OleDbCommandBuilder(dta)
        ' Sends the added rows to the database as inserts.
        dta.Update(dts, "EtatDotation4")
        Exit Sub

    End Sub

End Class
