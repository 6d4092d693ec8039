' Rebuilds three monthly report tables (EtatDotation1, 2 and 3) from the current year's "vente"
' rows, one method per table. Each method runs the same steps in order: it loads that month's
' non-erroneous sales into dts1/dtt1, loads the target table into dts/dtt and deletes all its
' rows, then copies each matching sale in along with the establishment details held in shared
' fields. The three methods differ only in which sales they pick and in how often they save. They
' share the class-level fields cnx, dts, dta, cmdb, dtr, nb and nb1, so each call overwrites the
' state left by the previous one.
Imports System.Data.OleDb
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills EtatDotation1 with the tourist-allowance sales of month mm, identified by CodeDot 301,
    ''' 302 or 303 or by the NatDotation text; the year always comes from today's date, not from a
    ''' parameter.
    ''' </summary>
    Sub Dot1(ByVal mm)
        Dim tmp(6, 40)

        xmois1 = mm
        AnFin = Year(Today)

        FMenu.tmpA()

        ' OleDb binds "?" placeholders by position, not by name, so the month parameter must be
        ' added before the year parameter.
        sql = "select * from vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' dts1 is a shared field, so it is cleared first; otherwise Fill would append these rows
        ' to rows left by an earlier call.
        dts1.Clear()

        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", CInt(AnFin))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count

        sql = "select * from EtatDotation1 order by Num"
        dts.Clear()

        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation1")
        dtt = dts.Tables("EtatDotation1")
        nb = dtt.Rows.Count
        Dim s
        ' Each row is only marked deleted here; the DELETE statements reach the database when
        ' Update runs, using commands that OleDbCommandBuilder derives from the select, which
        ' needs a key column on the table.
        For s = 0 To nb - 1
            dtt.Rows(s).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation1")

        xan = Year(Today)

        Dim i
        ' From here on, a statement that raises an error, such as one reading a missing column, is
        ' skipped and the loop goes on with the next statement.
        On Error Resume Next
        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i)("ordre")

            '--------DT1----Dotation Touristique
            If (dtt1.Rows(i)("CodeDot").ToString() = "301" Or dtt1.Rows(i)("CodeDot").ToString() = "302" Or dtt1.Rows(i)("CodeDot").ToString() = "303" _
            Or dtt1.Rows(i)("NatDotation").ToString() = "Dotation Touristique") Then
                dtr = dts.Tables("EtatDotation1").NewRow
                dtr("Nom") = dtt1.Rows(i)("Client")
                dtr("NumCNI") = dtt1.Rows(i)("CNI")
                dtr("NumPasseport") = dtt1.Rows(i)("Pièce")

                dtr("DateOctroi") = dtt1.Rows(i)("DateO")
                dtr("CodeNatDot") = dtt1.Rows(i)("CND")

                ' Any Mineur value other than "O", including "N", an empty string or DBNull,
                ' counts as an adult, so ContreValDH goes to MontantAdulte and MontantEnfant
                ' becomes 0.
                If (dtt1.Rows(i)("Mineur").ToString() = "N" Or dtt1.Rows(i)("Mineur").ToString() <> "O") Then
                    dtr("MontantAdulte") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantEnfant") = 0
                End If
                ' Only "O" takes the child branch, which swaps the two amounts, so each inserted
                ' row has exactly one non-zero amount column.
                If dtt1.Rows(i)("Mineur").ToString() = "O" Then
                    dtr("MontantEnfant") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantAdulte") = 0
                End If

                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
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

                dts.Tables("EtatDotation1").Rows.Add(dtr)
            End If
            ' Unlike Dot2 and Dot3, this method saves after every sale row, so rows inserted
            ' before a later failure are already written.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "EtatDotation1")
        Next
        ' Error trapping is turned back on for the final save, so a database failure at this point
        ' raises an error to the caller.
        On Error GoTo 0
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation1")
        On Error Resume Next

        ' After Update, the deleted rows are gone from dtt, so this count covers only the rows
        ' inserted for this month.
        nb = dtt.Rows.Count
        ' When no sale matched, a single row is still written with the month, the year and the
        ' establishment fields but no client data, so the table is never left empty.
        If nb = 0 Then
            dtr = dts.Tables("EtatDotation1").NewRow
            dtr("Mois") = xmois1
            dtr("Annee") = AnFin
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
            dts.Tables("EtatDotation1").Rows.Add(dtr)
            On Error GoTo 0
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "EtatDotation1")
        End If
    End Sub
    ''' <summary>
    ''' Fills EtatDotation2 with sales of month mm that are emigration allowances; unlike Dot1, it
    ''' inserts all matching rows and saves them with one Update after the loop.
    ''' </summary>
    Sub Dot2(ByVal mm)
        Dim tmp(6, 40)

        xmois1 = mm
        AnFin = Year(Today)

        FMenu.tmpA()
        sql = "select * from vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "

        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", CInt(AnFin))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count

        ' Unlike EtatDotation1, this table is read without ORDER BY, because only its rows'
        ' deletion matters here.
        sql = "select * from EtatDotation2"
        dts.Clear()

        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation2")
        dtt = dts.Tables("EtatDotation2")
        nb = dtt.Rows.Count

        Dim s
        For s = 0 To nb - 1
            dtt.Rows(s).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation2")

        xan = Year(Today)
        Dim i
        On Error Resume Next
        ' With error trapping off, a sale row that raises an error while it is being copied is not
        ' stopped; its statements are skipped one by one and the loop continues.
        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i)("ordre")
            '--------DT2---Emigration à l'étranger
            If (dtt1.Rows(i)("CodeDot").ToString() = "305" Or (Not IsDBNull(dtt1.Rows(i)("CND")) AndAlso dtt1.Rows(i)("CND") = 2) Or dtt1.Rows(i)("NatDotation").ToString() = "Emigration à l'étranger") Then

                ' Matching uses CodeDot "305", CND equal to 2 or the NatDotation text; AndAlso
                ' makes sure CND is compared with 2 only when it is not DBNull, so a null CND just
                ' fails that test.
                dtr = dts.Tables("EtatDotation2").NewRow
                dtr("Nom") = dtt1.Rows(i)("Client")

                dtr("NumCNI") = dtt1.Rows(i)("CNI")
                dtr("NumPasseport") = dtt1.Rows(i)("Pièce")

                dtr("DateOctroi") = dtt1.Rows(i)("DateO")
                dtr("CodeNatDot") = dtt1.Rows(i)("CND")

                If (dtt1.Rows(i)("Mineur").ToString() = "N" Or dtt1.Rows(i)("Mineur").ToString() <> "O") Then
                    dtr("MontantAdulte") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantEnfant") = 0
                End If
                If dtt1.Rows(i)("Mineur").ToString() = "O" Then
                    dtr("MontantEnfant") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantAdulte") = 0
                End If

                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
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

                dts.Tables("EtatDotation2").Rows.Add(dtr)
            End If

        Next
        ' Only this single Update saves the new rows; if it fails, error trapping is back on and
        ' the error goes to the caller.
        On Error GoTo 0
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation2")

        ' Leaves the number of inserted rows in the shared field nb.
        nb = dtt.Rows.Count
    End Sub
    ''' <summary>
    ''' Fills EtatDotation3 with sales of month mm whose CodeDot is exactly "320"; it has no
    ''' NatDotation or CND fallback, and when nothing matches it writes no placeholder row.
    ''' </summary>
    Sub Dot3(ByVal mm)
        Dim tmp(6, 40)

        xmois1 = mm
        AnFin = Year(Today)

        FMenu.tmpA()
        sql = "select * from vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "

        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", CInt(AnFin))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count

        sql = "select * from EtatDotation3"
        dts.Clear()

        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation3")
        dtt = dts.Tables("EtatDotation3")
        nb = dtt.Rows.Count

        Dim s
        ' Every existing row is cleared first, whatever its month, so the table holds only the
        ' month most recently processed.
        For s = 0 To nb - 1
            dtt.Rows(s).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation3")

        xan = Year(Today)


        Dim i
        On Error Resume Next
        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i)("ordre")

            '--------DT3
            If dtt1.Rows(i)("CodeDot").ToString() = "320" Then
                dtr = dts.Tables("EtatDotation3").NewRow
                dtr("Nom") = dtt1.Rows(i)("Client")
                dtr("NumCNI") = dtt1.Rows(i)("CNI")
                dtr("NumPasseport") = dtt1.Rows(i)("Pièce")

                dtr("DateOctroi") = dtt1.Rows(i)("DateO")
                dtr("CodeNatDot") = dtt1.Rows(i)("CND")

                ' The amount rule matches Dot1 and Dot2: for example, Mineur "O" with ContreValDH
                ' 500 gives MontantEnfant 500 and MontantAdulte 0.
                If (dtt1.Rows(i)("Mineur").ToString() = "N" Or dtt1.Rows(i)("Mineur").ToString() <> "O") Then
                    dtr("MontantAdulte") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantEnfant") = 0
                End If
                If dtt1.Rows(i)("Mineur").ToString() = "O" Then
                    dtr("MontantEnfant") = dtt1.Rows(i)("ContreValDH")
                    dtr("MontantAdulte") = 0
                End If

                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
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


                dts.Tables("EtatDotation3").Rows.Add(dtr)
            End If

        Next
        ' All rows inserted by the loop are written together here, with errors once again raised
        ' to the caller.
        On Error GoTo 0
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "EtatDotation3")

    End Sub

End Class
