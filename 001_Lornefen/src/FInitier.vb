' Builds a quarterly currency summary. For a month given as 1, 4, 7 or 10, commis22 picks the
' first and last day of the quarter before it. For each of the 16 ordre positions it then totals
' purchases (Achat), counter sales (Vente) and bank sales (Banque) in that range. The totals,
' average rates and a commission figure go into the loaded copy of tmpD, and the adapter that
' filled tmpD writes them back. Form-level state links the steps: cnx, dta/dts/dtt for tmpD,
' dta1/dts1/dtt1 reused for every lookup, and xdat1, xdat2 and trimestre; FCommisP is shown last.
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Sub commis22(ByVal Xm)
        Dim a1, id14p, j As Integer
        Dim m1, m2, xp1, xval As String
        Dim t0, t6 As Double
        Dim ylv, Lxjr, nbre, jti, dti, u1 As Object
        Dim vai(4, 16) As Object
        Dim cpv(2, 15), xcp(2, 15) As Double
        Dim ij As Object = 0

        For im = 0 To 2
            For ij = 0 To 15
                cpv(im, ij) = 0
            Next ij

        Next im
        EnvCompt = True
        ylv = 0
        Lxjr = 0
        nbre = 0
        jti = 0
        dti = 0
        u1 = 0
        ' a1 is the current year; xan1 is the year before, used when the quarter asked for lies in
        ' the previous year.
        a1 = Year(Today)

        xan1 = a1 - 1
        id14p = 0
        Dim tdat(8, 15)
        Dim xoss(15) As Double
        For ai = 0 To 15
            xoss(ai) = 0
        Next ai

        For ab = 0 To 15
            For ij = 0 To 8
                tdat(ij, ab) = 0
            Next ij
        Next ab
        For ij = 0 To 2
            For ab = 0 To 15
                xcp(ij, ab) = 0
            Next ab
        Next ij
        xp1 = ""
        xval = ""
        m1 = ""
        xmois = Xm


        ' Only months 1, 4, 7 and 10 proceed; any other month leaves the method before any table
        ' is read. Because & binds looser than -, Xm = 7 gives xp1 "04", xval "05" and m1 "06",
        ' the quarter just ended.
        Select Case xmois
            Case 4, 7, 10

                xp1 = "0" & xmois - 3
                xval = "0" & xmois - 2


                m1 = "0" & xmois - 1


            Case 1
                xp1 = "10"

                xval = "11"
                m1 = "12"
            Case Else
                Exit Sub
        End Select

        ' m2 is the last day of month m1 with its slash; every m1 that gets this far matches a
        ' case, so the "30" start value is always replaced.
        m2 = "30"
        Select Case m1
            Case "03"
                m2 = "31/"
            Case "06"
                m2 = "30/"
            Case "09"
                m2 = "30/"
            Case "12"
                m2 = "31/"

        End Select
        ' The dates are built day-first, for example Xm = 4 gives "01/01/<year>" to
        ' "31/03/<year>". DateValue reads them under the current culture's date order.
        If xmois = 1 Then

            xdat1 = DateValue("01/" + xp1 + "/" & xan1)
            xdat2 = DateValue(m2 & m1 + "/" & xan1)

        Else
            xdat1 = DateValue("01/" + xp1 + "/" & Year(Today))
            xdat2 = DateValue(m2 + m1 + "/" & Year(Today))

        End If

        ' xp1 is "10" only when Xm is 1, so this recomputes the same previous-year range as the
        ' first branch.
        If xp1 = "10" Then

            xdat1 = DateValue("01/" + xp1 + "/" & xan1)
            xdat2 = DateValue(m2 + m1 + "/" & xan1)
        End If

        ' Labels the quarter, for example Xm = 1 gives "Trimestre4-" with the previous year and Xm
        ' = 4 gives "Trimestre1-" with the current year.
        Select Case xp1
            Case "01"

                trimestre = "Trimestre1-" + Trim(Str(a1))

            Case "04"


                trimestre = "Trimestre2-" + Trim(Str(a1))

            Case "07"


                trimestre = "Trimestre3-" + Trim(Str(a1))


            Case "10"


                trimestre = "Trimestre4-" + Trim(Str(xan1))

            Case Else


                trimestre = "Trimestre"

        End Select
        xtotal = 0
        ' In tdeb, tauto and tcred, row 0 holds the foreign amount and row 1 the ContreValDH
        ' counter-value. Only column j is filled in pass j, and tm(j) holds t0 + t6.
        Dim tm(15), tdeb(1, 15) As Double
        For ij = 0 To 1
            For i2 = 0 To 15
                tdeb(ij, i2) = 0
            Next
        Next


        Dim tauto(1, 15) As Double

        For ij = 0 To 1
            For i3 = 0 To 15
                tauto(ij, i3) = 0
            Next
        Next

        Dim tcred(1, 15) As Double

        For ij = 0 To 1
            For i4 = 0 To 15
                tcred(ij, i4) = 0
            Next
        Next


        ' dtt is edited row by row in the loop and pushed back through dta at the end. Rows are
        ' addressed by position 0 to 15, so tmpD needs at least 16 rows.
        sql = "select * from tmpD  order by ordre "

        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")

        xdate = Today
        j = 0

        For p1 = 0 To 15

            tm(p1) = 0
        Next
        For j = 0 To 15
            xcommis = 0
            t0 = 0
            t6 = 0

            For ij = 0 To 1
                For j2 = 0 To 15
                    tdeb(ij, j2) = 0
                Next
            Next

            For ij = 0 To 1
                For j7 = 0 To 15
                    tauto(ij, j7) = 0
                Next
            Next
            For ij = 0 To 1
                For j5 = 0 To 15
                    tcred(ij, j5) = 0
                Next
            Next

            sql = ""

            ' Devise is reloaded on every pass, so xcp(2, j) starts from that currency's
            ' AchatClientèle value before the Vente and Banque rows adjust it. Devise needs at
            ' least 16 rows.
            sql = "select * from Devise order by  Ordre"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            For k0 = 0 To 15
                xcp(2, k0) = CDbl(dtt1.Rows(k0).Item("AchatClientèle"))
            Next

            'total dépenses  et recettes --------------------------------------
            sql = ""
            ' OleDb binds the ? placeholders by position, so the parameters must be added in the
            ' order dat1, dat2, ordre; their names are not used for matching.
            sql = "select * from Achat where CDate(DateO)>=?  and  CDate(DateO)<=?  and  Ordre = ?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.Add("@dat1", OleDb.OleDbType.Date).Value = xdat1
            cmd1.Parameters.Add("@dat2", OleDb.OleDbType.Date).Value = xdat2
            cmd1.Parameters.Add("@ordre", OleDb.OleDbType.Integer).Value = j
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            For k0 = 0 To nb - 1
                tdeb(0, j) = tdeb(0, j) + dtt1.Rows(k0).Item("MontantAcheté")
                tdeb(1, j) = tdeb(1, j) + dtt1.Rows(k0).Item("ContreValDH")
            Next
            sql = ""
            sql = "select * from Vente where CDate(DateO)>=?  and  CDate(DateO)<=?  and  Ordre = ?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.Add("@dat1", OleDb.OleDbType.Date).Value = xdat1
            cmd1.Parameters.Add("@dat2", OleDb.OleDbType.Date).Value = xdat2
            cmd1.Parameters.Add("@ordre", OleDb.OleDbType.Integer).Value = j
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")
            nb = dtt1.Rows.Count

            For k0 = 0 To nb - 1

                tauto(0, j) = tauto(0, j) + dtt1.Rows(k0).Item("Montantvendu")
                tauto(1, j) = tauto(1, j) + dtt1.Rows(k0).Item("ContreValDH")

                ' For ordre 6, 7 and 8 the rate difference is divided by 100 before it is
                ' multiplied by the amount sold. For example, 1000 sold at 1060 against 1050 adds
                ' 100 instead of 10000.
                If (j = 6 Or j = 7) Or j = 8 Then
                    xcommis = xcommis _
                       + dtt1.Rows(k0).Item("MontantVendu") _
                       * (dtt1.Rows(k0).Item("CoursAppliqué") - dtt1.Rows(k0).Item("CoursA")) / 100
                Else
                    xcommis = xcommis _
                        + dtt1.Rows(k0).Item("MontantVendu") _
                        * (dtt1.Rows(k0).Item("CoursAppliqué") - dtt1.Rows(k0).Item("CoursA"))

                End If


                ' After the loop this holds the CoursA of the last Vente row in fill order, which
                ' replaces the Devise value.
                xcp(2, j) = dtt1.Rows(k0).Item("CoursA")

            Next

            t0 = xcommis

            xcommis = 0
            sql = ""
            sql = "select * from Banque where CDate(DateO)>=?  and  CDate(DateO)<=?  and  Ordre = ?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.Add("@dat1", OleDb.OleDbType.Date).Value = xdat1
            cmd1.Parameters.Add("@dat2", OleDb.OleDbType.Date).Value = xdat2
            cmd1.Parameters.Add("@ordre", OleDb.OleDbType.Integer).Value = j
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Banque")
            dtt1 = dts1.Tables("Banque")
            nb = dtt1.Rows.Count

            For k0 = 0 To nb - 1

                tcred(0, j) = tcred(0, j) + dtt1.Rows(k0).Item("Montantvendu")
                tcred(1, j) = tcred(1, j) + dtt1.Rows(k0).Item("ContreValDH")

                If (j = 6 Or j = 7) Or j = 8 Then
                    xcommis = xcommis _
                       + dtt1.Rows(k0).Item("MontantVendu") _
                       * (dtt1.Rows(k0).Item("CoursAppliqué") - dtt1.Rows(k0).Item("CoursA")) / 100
                Else
                    xcommis = xcommis _
                        + dtt1.Rows(k0).Item("MontantVendu") _
                        * (dtt1.Rows(k0).Item("CoursAppliqué") - dtt1.Rows(k0).Item("CoursA"))

                End If
                ' Banque rows can only raise xcp(2, j), so it ends as the largest of the Vente
                ' result and every bank CoursA.
                If dtt1.Rows(k0).Item("CoursA") > xcp(2, j) Then
                    xcp(2, j) = dtt1.Rows(k0).Item("CoursA")
                End If
            Next
            t6 = xcommis

            tm(j) = 0
            tm(j) = t0 + t6

            'ecriture des recettes et depenses dans la table tmpD -------------------------
            dtt.Rows(j).Item("Dat1") = xdat1
            dtt.Rows(j).Item("Dat2") = xdat2
            dtt.Rows(j).Item("ordre") = j

            dtt.Rows(j).Item("Achat") = tdeb(0, j)
            dtt.Rows(j).Item("TotAch") = tdeb(1, j)
            dtt.Rows(j).Item("vente") = tauto(0, j)
            dtt.Rows(j).Item("totvent") = tauto(1, j)
            dtt.Rows(j).Item("ventBnk") = tcred(0, j)
            dtt.Rows(j).Item("TotBnk") = tcred(1, j)

            If tdeb(0, j) > 0 Then
                ' The average buying rate is the total counter-value divided by the amount bought,
                ' rounded to two decimals after scaling. For example, 10500 / 1000 gives 10.50,
                ' or 1050.00 for rows 6, 7, 8 and 14.
                dtt.Rows(j).Item("CoursA") = Format(tdeb(1, j) / tdeb(0, j), "00.00")
                xcoursA = tdeb(1, j) / tdeb(0, j)
                If (j = 6 Or j = 7 Or j = 8) Or j = 14 Then
                    xcoursA = xcoursA * 100
                End If
                dtt.Rows(j).Item("CoursA") = Format(xcoursA, "00.00")
            End If

            ' Without purchases, CoursA falls back to xcp(2, j), which comes from Devise, Vente or
            ' Banque.
            If tdeb(0, j) = 0 Then
                dtt.Rows(j).Item("CoursA") = Format(xcp(2, j), "00.00")
            End If

            ' CoursV and CoursBnk are set only when there were sales. Otherwise they keep the
            ' value read from tmpD, and the commission below uses that value.
            If tauto(0, j) > 0 Then

                xcoursV = tauto(1, j) / tauto(0, j)

                dtt.Rows(j).Item("CoursV") = Format(xcoursV, "00.00")

                If (j = 6 Or j = 7 Or j = 8) Or j = 14 Then
                    dtt.Rows(j).Item("CoursV") = Format(xcoursV * 100, "00.00")

                End If

            End If

            If tcred(0, j) > 0 Then
                xcours2 = tcred(1, j) / tcred(0, j)
                dtt.Rows(j).Item("CoursBnk") = Format(xcours2, "00.00")
                If (j = 6 Or j = 7 Or j = 8) Or j = 14 Then
                    dtt.Rows(j).Item("CoursBnk") = Format(xcours2 * 100, "00.00")

                End If

            End If
            If tdeb(0, j) = tauto(0, j) + tcred(0, j) Then
                dtt.Rows(j).Item("Commis") = tauto(1, j) + tcred(1, j) - tdeb(1, j)

            End If

            ' Commission is the sum of amount times margin for each sale channel. For example,
            ' vente 1000 at CoursV 10.60 against CoursA 10.50, with no bank sales, gives 1000 ×
            ' 0.10 = 100.
            dtt.Rows(j).Item("Commis") = (dtt.Rows(j).Item("vente") * (dtt.Rows(j).Item("CoursV") - dtt.Rows(j).Item("CoursA"))) +
                    (dtt.Rows(j).Item("ventBnk") * (dtt.Rows(j).Item("CoursBnk") - dtt.Rows(j).Item("CoursA")))
            ' For ordre 6, 7, 8 and 14 the rates were stored ×100, so dividing by 100 brings the
            ' commission back to the unscaled rates.
            If (j = 6 Or j = 7 Or j = 8) Or j = 14 Then
                dtt.Rows(j).Item("Commis") = dtt.Rows(j).Item("Commis") / 100

            End If
            dtt.Rows(j).Item("Commis") = Format(dtt.Rows(j).Item("Commis"), "00.00")
        Next
        ' dta must still be the tmpD adapter here, which is why every lookup above used dta1. The
        ' builder derives the update commands from its select, and those need a primary key on
        ' tmpD.
        cmdb = New OleDb.OleDbCommandBuilder(dta)

        dta.Update(dts, "tmpD")

        'relecture de tmpD
        sql = "select * from tmpD  order by ordre "

        ' tmpD is read back and the dataset is then cleared, so dts is left empty when FCommisP
        ' opens.
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")

        dts.Clear()
        EnvCompt = True

        FCommisP.Show()
    End Sub
End Class
