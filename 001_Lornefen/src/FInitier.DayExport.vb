' Builds a one-day transaction export. envoiJ reads every purchase and sale row from the shared
' connection cnx and keeps those whose DateO equals the given day. It copies them, together with
' the form-level establishment fields, into the scratch table tmpachat, which it first empties. It
' then reloads tmpachat sorted by Heure, so purchases and sales interleave by time. Each row
' becomes one semicolon-separated line appended to Jour.csv. The method relies on form-level
' variables and datasets (dts, dts1, dta, dta1, dtt, dtt1) that it reuses in turn.
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DT is untyped and goes through DateValue, so any value VB can read as a date works; anything
    ''' else throws before any table is touched.
    ''' </summary>
    Public Sub envoiJ(ByVal DT)
        Enregistrement = ""
        ' DateValue drops the time part. Later equality tests therefore match only rows whose
        ' DateO is stored at midnight of that day.
        xdate = DateValue(DT)
        rep = xdate
        var1 = codEtablis
        vdat = rep
        yy = ""
        ' Builds a dashed copy of the date text by swapping each "/" for "-". The bound overshoots
        ' by two, but Mid past the end returns an empty string, so nothing is added.
        For I = 1 To Len(rep) + 2
            xx = Mid(rep, I, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next
        vdat = yy
        xx = ""
        yy = ""
        ' Same slash-to-dash swap, applied to the establishment code.
        For k As Integer = 1 To Len(var1)
            xx = Mid(var1, k, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next
        var111 = yy

        Etab()
        codEtablisse()

        '*****************
        '**************saisie du jour 

        sql = "select * from tmpachat order by Heure"
        ' Empties tmpachat: every loaded row is marked deleted, and the command builder then
        ' generates the DELETE statements that Update sends.
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        For iTmp As Object = 0 To nb1 - 1
            dtt1.Rows(iTmp).Delete()
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")

        sql = "select * from Achat "
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        For iAchat As Object = 0 To nb - 1

            ' A late-bound comparison of the stored DateO with xdate. Rows with a null or non-date
            ' DateO make this comparison fail or throw.
            If dtt.Rows(iAchat).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("tmpachat").NewRow
                dtr1("DateO") = xdate
                dtr1("Heure") = dtt.Rows(iAchat).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows(iAchat).Item("NatureDevise")
                dtr1("MontantAcheté") = dtt.Rows(iAchat).Item("MontantAcheté")
                ' MontantDevise gets the purchased amount, so purchases and sales share one amount
                ' column in the export.
                dtr1("MontantDevise") = dtt.Rows(iAchat).Item("MontantAcheté")
                dtr1("CoursAppliqué") = dtt.Rows(iAchat).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows(iAchat).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows(iAchat).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows(iAchat).Item("NumBT")
                dtr1("Codepays") = dtt.Rows(iAchat).Item("Codepays")
                dtr1("Ordre") = dtt.Rows(iAchat).Item("Ordre")
                dtr1("CodeD") = dtt.Rows(iAchat).Item("CodeD")
                dtr1("Client") = dtt.Rows(iAchat).Item("Client")
                ' For purchases, the dotation nature comes from codecedant. For sales, it comes
                ' from codeDot.
                dtr1("NatDotation") = dtt.Rows(iAchat).Item("codecedant")
                dtr1("Pièce") = dtt.Rows(iAchat).Item("Pièce")
                dtr1("NID") = dtt.Rows(iAchat).Item("NID")

                dtr1("DimpN") = dtt.Rows(iAchat).Item("DimpN")
                dtr1("DimpD") = dtt.Rows(iAchat).Item("DimpD")
                dtr1("Cédants") = dtt.Rows(iAchat).Item("Cédants")

                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)
                ' Update runs after every added row, so each matching row is inserted at once,
                ' before the next one is read.
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpachat")
            End If
        Next
        ''''''''''''' VENTES '''''''''''''''''''''''''''''''''

        sql = "select * from vente "
        ' Clearing dts drops the Achat table before vente is loaded into the same dataset and dtt
        ' is pointed at it.
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count
        For iVente As Object = 0 To nb - 1

            If dtt.Rows(iVente).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("tmpachat").NewRow
                dtr1("DateO") = xdate
                dtr1("Heure") = dtt.Rows(iVente).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows(iVente).Item("NatureDevise")
                dtr1("MontantVendu") = dtt.Rows(iVente).Item("MontantVendu")
                dtr1("MontantDevise") = dtt.Rows(iVente).Item("MontantVendu")
                dtr1("CoursAppliqué") = dtt.Rows(iVente).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows(iVente).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows(iVente).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows(iVente).Item("NumBT")
                dtr1("NatDotation") = dtt.Rows(iVente).Item("codeDot")
                dtr1("Codepays") = dtt.Rows(iVente).Item("Codepays")
                dtr1("Ordre") = dtt.Rows(iVente).Item("Ordre")
                dtr1("CodeD") = dtt.Rows(iVente).Item("CodeD")
                dtr1("Client") = dtt.Rows(iVente).Item("Client")
                dtr1("Cédants") = dtt.Rows(iVente).Item("Cédants")

                dtr1("Pièce") = dtt.Rows(iVente).Item("Pièce")
                dtr1("NID") = dtt.Rows(iVente).Item("NID")

                ' Sales store their DimpN/DimpD values under RAN and RAD, so these are mapped onto
                ' the shared columns.
                dtr1("DimpN") = dtt.Rows(iVente).Item("RAN")
                dtr1("DimpD") = dtt.Rows(iVente).Item("RAD")

                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital

                dts1.Tables("tmpachat").Rows.Add(dtr1)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpachat")
            End If
        Next

        ' Throws away the in-memory rows so the refill below reads back only what the database
        ' holds, ordered by Heure.
        dts1.Clear()
        '*******************************

        sql = "select * from tmpachat order by Heure"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count


        '*********exporter vers excel*****************
        Dim objSW As System.IO.StreamWriter
        Dim strPath As String = "c:\Lornefen\Jour.csv"
        Dim xx1 As String

        ' The True flag opens Jour.csv in append mode. Each call adds lines after any earlier
        ' export and never rewrites the file.
        objSW = My.Computer.FileSystem.OpenTextFileWriter("c:\Lornefen\Jour.csv", True)
        Try

        xx = ""
        For iLigne As Object = 0 To nb1 - 1
            ' Takes characters 12 to 19 of Heure as text. If Heure converts as a ten-character
            ' date, a space and "hh:mm:ss", this yields the eight-character time alone.
            xx1 = Mid(dtt1.Rows(iLigne).Item("Heure"), 12, 8)
            ' Seventeen fields joined with ";" and no quoting, so a value that contains ";" shifts
            ' the columns that follow.
            xx = xx & dtt1.Rows(iLigne).Item("Numautorise") & ";" & dtt1.Rows(iLigne).Item("DateO") & ";" & dtt1.Rows(iLigne).Item("NumBT") & ";" & dtt1.Rows(iLigne).Item("CodeD") & ";" & xx1 & ";" & dtt1.Rows(iLigne).Item("Cédants") & ";" & dtt1.Rows(iLigne).Item("CodePays") & ";" & dtt1.Rows(iLigne).Item("Client") & ";" & dtt1.Rows(iLigne).Item("NID") & ";" & dtt1.Rows(iLigne).Item("Pièce") & ";" & dtt1.Rows(iLigne).Item("Adresse") & ";" & dtt1.Rows(iLigne).Item("DimpN") & ";" & dtt1.Rows(iLigne).Item("DimpD") & ";" & dtt1.Rows(iLigne).Item("NatDotation") & ";" & dtt1.Rows(iLigne).Item("MontantDevise") & ";" & dtt1.Rows(iLigne).Item("CoursAppliqué") & ";" & dtt1.Rows(iLigne).Item("ContreValDH")
            objSW.WriteLine(xx)
            xx = ""

        Next
        Finally
            ' The Finally block closes the writer even when a row throws mid-loop, so lines
            ' already written are flushed.
            objSW.Close()
        End Try

    End Sub

End Class
