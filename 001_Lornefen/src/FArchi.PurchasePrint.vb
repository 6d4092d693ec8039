' Prints a purchase bordereau. ImpBrdA reads the bordereau's rows from the Achat table, empties
' the tmpachat table and refills it with those rows plus the establishment's details, then opens
' one of four print forms or calls FAchat.Impach. ImpA fills the Excel template Achatvente.xlsx
' from the rows held in dtt and prints its Achat sheet. Both methods rely on shared class fields
' such as dtt, dts, the x-prefixed establishment values and the print settings, which are set
' elsewhere in the class.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    Public Sub ImpA()
        Dim objxlapp As Microsoft.Office.Interop.Excel.Application
        objxlapp = New Microsoft.Office.Interop.Excel.Application
        Try
        objxlapp.Visible = False
        ' The template is loaded from the application's startup folder. It is closed without
        ' saving, so each call starts from the same file.
        objxlapp.Workbooks.Open(Application.StartupPath + "\Achatvente.xlsx")
        Dim StRAchat As Microsoft.Office.Interop.Excel.Worksheet
        StRAchat = objxlapp.ActiveWorkbook.Worksheets("Achat")
        Dim Y As Boolean
        Y = True
        Dim Section As Object
        Section = StRAchat.Range("A1").Value
        xnbre = dtt.Rows.Count
        StRAchat.Range("A5").Value = ""
        StRAchat.Range("A6").Value = ""

        StRAchat.Range("A5").Value = " Dénomination: " & xEtablis
        StRAchat.Range("A6").Value = " Identifiant: " & codEtablis
        StRAchat.Range("A7").Value = " Adresse: " & AdressEtab
        ' Mid takes the first 10 characters of DateO and characters 12 to 19 of Heure. For a value
        ' stored as date text, a space and hh:mm:ss, that yields the time part.
        StRAchat.Range("A9").Value = "Référence Bordereau  N° " & dtt.Rows(0)("NumBT") & "  Date: " & Mid(dtt.Rows(0)("DateO"), 1, 10) & "  Heure: " & Mid(dtt.Rows(0)("Heure"), 12, 8)
        StRAchat.Range("A10").Value = "INFORMATION CLIENT"
        StRAchat.Range("A11").Value = "Personne Physique:  X  Personne morale: "
        StRAchat.Range("A12").Value = "Qualité du cédant:  " & dtt.Rows(0)("Cédants")
        StRAchat.Range("A13").Value = "IDENTIFICATION CLIENT"
        StRAchat.Range("A14").Value = " Nom et Prénom ou Raison Sociale: " & dtt.Rows(0)("Client")
        StRAchat.Range("A15").Value = " Adresse: " & dtt.Rows(0)("Adresse")
        StRAchat.Range("A16").Value = " Numéro du passeport: "
        ' Pièce may be DBNull, so the label set just above stays without a number in that case.
        ' Otherwise only the first 12 characters are shown.
        If Not IsDBNull(dtt.Rows(0)("Pièce")) Then
            StRAchat.Range("A16").Value = " Numéro du passeport: " & Mid(dtt.Rows(0)("Pièce"), 1, 12)
        End If
        StRAchat.Range("A17").Value = " Identifiant : " & dtt.Rows(0)("NatureDotation") & " Numéro d'identification: " & dtt.Rows(0)("Autorite")
        StRAchat.Range("A18").Value = " INFORMATION OPERATION"
        StRAchat.Range("A19").Value = " Nature de l’Opération: " & dtt.Rows(0)("NatureMR")
        ' These cells are emptied before the loop below writes the amounts and the total.
        StRAchat.Range("A22").Value = ""
        StRAchat.Range("D22").Value = ""
        StRAchat.Range("E22").Value = ""
        StRAchat.Range("F22").Value = ""
        StRAchat.Range("F23").Value = ""
        If xnbre = 0 Then
            StRAchat.Range("A22").Value = dtt.Rows(0)("NatureDevise")
            StRAchat.Range("D22").Value = dtt.Rows(0)("MontantAcheté")
            StRAchat.Range("E22").Value = dtt.Rows(0)("CoursAppliqué")
            StRAchat.Range("F22").Value = dtt.Rows(0)("ContreValDH")
            StRAchat.Range("F23").Value = dtt.Rows(0)("ContreValDH")
            StRAchat.Range("C24").Value = "- N° de la déclaration douanière d’importation."
            StRAchat.Range("C25").Value = "Cachet et Signature de point de change"
            StRAchat.Range("A34").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
            StRAchat.Range("A35").Value = "Num d'autorisation de l'office des changes: " & codEtablis
            StRAchat.Range("A36").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
            StRAchat.Range("A37").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE
        End If
        Dim sum As Double
        sum = 0
        n3 = 0
        Dim i As Integer
        ' Every row is stacked into the same four cells, with each value after the first preceded
        ' by a line feed and a carriage return. With two rows, A22 ends up holding both currency
        ' names on separate lines, and D22, E22 and F22 do the same for their columns.
        For i = 0 To dtt.Rows.Count - 1
            If (i = 0) Then
                StRAchat.Range("A22").Value = dtt.Rows(i)("NatureDevise")
                StRAchat.Range("D22").Value = dtt.Rows(i)("MontantAcheté")
                StRAchat.Range("E22").Value = dtt.Rows(i)("CoursAppliqué")
                StRAchat.Range("F22").Value = dtt.Rows(i)("ContreValDH")
            Else
                StRAchat.Range("A22").Value = StRAchat.Range("A22").Value & vbLf & vbCr & dtt.Rows(i)("NatureDevise")
                StRAchat.Range("D22").Value = StRAchat.Range("D22").Value & vbLf & vbCr & dtt.Rows(i)("MontantAcheté")
                StRAchat.Range("E22").Value = StRAchat.Range("E22").Value & vbLf & vbCr & dtt.Rows(i)("CoursAppliqué")
                StRAchat.Range("F22").Value = StRAchat.Range("F22").Value & vbLf & vbCr & dtt.Rows(i)("ContreValDH")
            End If
            ' The running total adds ContreValDH from every row, so that column must hold numbers.
            sum = sum + dtt.Rows(i)("ContreValDH")
        Next

        ' F23 receives the grand total. For example, rows of 1000 and 250.5 give 1250.5.
        StRAchat.Range("F23").Value = sum
        StRAchat.Range("C24").Value = "- N° de la déclaration douanière d’importation."
        StRAchat.Range("C25").Value = "Cachet et Signature de point de change"
        StRAchat.Range("A34").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
        StRAchat.Range("A35").Value = "Num d'autorisation de l'office des changes: " & codEtablis
        StRAchat.Range("A36").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
        StRAchat.Range("A37").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE
        ' NbreB sets the number of copies. A value of 2 prints two, 1 prints one, and any other
        ' value prints nothing, although the workbook is still closed.
        If NbreB = 2 Then
            StRAchat.PrintOut(, , 2)
        End If
        If NbreB = 1 Then
            StRAchat.PrintOut(, , 1)
        End If
        objxlapp.DisplayAlerts = False
        ' Close(False) discards the values written above, so they never reach the template file.
        objxlapp.Workbooks("AchatVente.xlsx").Close(False)
        Finally
            ' The Finally block runs even when a step fails, so the hidden Excel instance is shut
            ' down either way.
            objxlapp.DisplayAlerts = False
            objxlapp.Workbooks.Close()
            objxlapp.Application.Quit()
            objxlapp.Quit()
            objxlapp = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' brd is the bordereau number used to filter the Achat table.
    ''' </summary>
    Public Sub ImpBrdA(ByVal brd)
        Dim Num1 As Object
        Dim Num As Object = brd
        sql = "select * from Achat where NumBorderau= ?  Order By Heure"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        cmd2.Parameters.AddWithValue("@NumBorderau", Num)
        dta2 = New OleDbDataAdapter(cmd2)
        ' When the year typed in Tan equals the current year, the query uses cnx, otherwise cnx1.
        ' tmpachat is always read and written through cnx.
        If Val(Tan.Text) = Year(Today) Then
            cmd2.Connection = cnx
        Else
            cmd2.Connection = cnx1
        End If

        dta2.Fill(dts2, "Achat")
        dtt2 = dts2.Tables("Achat")
        nb2 = dtt2.Rows.Count
        sql = "select * from tmpachat order by Heure"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        nb1 = dtt.Rows.Count

        ' Delete only marks rows that came from Fill as Deleted and keeps them in the collection,
        ' so the indices stay valid during the loop. The Update call then sends the deletions to
        ' the database.
        For Num1 = 0 To nb1 - 1
            dtt.Rows(Num1).Delete()
        Next

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpachat")
        Dim NLigne As Integer
        Dim Col As Integer

        For NLigne = 0 To nb2 - 1
            dtr = dts.Tables("tmpachat").NewRow()
            ' Columns are copied by ordinal position 2 to 39, so Achat and tmpachat must share
            ' their column order in that range.
            For Col = 2 To 39
                dtr(Col) = dtt2.Rows(NLigne)(Col)
            Next
            Ligne = dtt2.Rows(NLigne)("NumBorderau")
            ' The establishment fields are written after the positional copy and override whatever
            ' it put in those columns.
            dtr("NomEtab") = xEtablis
            dtr("AdressEtab") = AdressEtab
            dtr("NumAutorise") = codEtablis
            dtr("VilleEtab") = xvilleE
            dtr("Tél") = xTel
            dtr("Fax") = xFax
            dtr("RC") = xRC
            dtr("IF") = xIF
            dtr("ICE") = xICE
            dtr("CNSS") = xCNSS
            dtr("patente") = xPatente
            dtr("Compte") = xCompte
            dtr("Capital") = XCapital
            dts.Tables("tmpachat").Rows.Add(dtr)
        Next

        cmdb = New OleDbCommandBuilder(dta)
        ' This second Update inserts the newly added rows into tmpachat.
        dta.Update(dts, "tmpachat")
        ' When defImp is 0, ImpDrct is set and defNbre from 1 to 4 picks the print form. When
        ' defImp is 1, printing goes through FAchat.Impach instead.
        If defImp = 0 Then
            ImpDrct = True
            If defNbre = 1 Then FPA.ShowDialog()
            If defNbre = 2 Then FPAP.ShowDialog()
            If (defNbre = 3) Then
                FPA1B.ShowDialog()
            End If
            If (defNbre = 4) Then
                FPAP1B.ShowDialog()
            End If
        End If
        If defImp = 1 Then FAchat.Impach()
    End Sub
End Class
