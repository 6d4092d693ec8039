' Recalculates the purchase rate (CoursA) and margin (Total) on sale (Vente) and bank (Banque)
' rows from purchase (Achat) rates, copies purchase rates onto matching rows, and fills currency
' details on bank rows from the Devise table. All handlers share the class-level query objects
' (sql, cmd/dta/dts/dtt and their "1" counterparts), scratch fields such as xcoursA, xordre and
' xdat1, and the connection cnx. Each pass follows the same cycle: load a table into a DataSet,
' edit its rows in memory, then write the changes back with an OleDbCommandBuilder-generated
' update.
Imports System.Data.OleDb
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Zip


Partial Public Class FMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each sale row, averages CoursAppliqué over at most ten Achat rows with the same Ordre
    ''' and a DateO on or before the sale's date, taking the highest Num first. It then stores Total
    ''' = MontantVendu * (CoursAppliqué - average). Example: rates 10 and 12 give 11, and a sale of
    ''' 100 at 11.5 gives a Total of 50. Banque rows get the same treatment, and both Total columns
    ''' are then summed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        sql = "select * from Vente Order By Num"
        ' Clearing the DataSet keeps Fill from appending these rows to rows left by an earlier
        ' query.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")

        Dim xnb As Object = dtt1.Rows.Count

        xdat1 = DateValue("01/01/2023")
        Dim xi1 As Object = 0
        For i = 0 To xnb - 1


            xdat2 = dtt1.Rows(i).Item("DateO")
            xordre = dtt1.Rows(i).Item("Ordre")
            ' OleDb parameters are matched by position, not by name, so the AddWithValue calls
            ' must stay in the same order as the ? marks.
            sql = "select * from Achat where  CDate(DateO)<=?  and Ordre=?   Order by Num DESC"
            dts.Clear()
            cmd = New OleDbCommand(sql)
            cmd.Parameters.AddWithValue("@DateO", xdat2)
            cmd.Parameters.AddWithValue("@Ordre", xordre)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")


            nb = dtt.Rows.Count()

            xi1 = 0
            xcoursA = 0
            ' Because the rows are sorted by Num DESC, the ten-row cap keeps the most recent
            ' purchases.
            For j = 0 To nb - 1
                xcoursA = xcoursA + dtt.Rows(j).Item("CoursAppliqué")
                xi1 = xi1 + 1
                If xi1 >= 10 Then Exit For
            Next

            ' If the sum is zero, the row's stored CoursA is used instead. With no purchases, xi1
            ' stays 0 and that value is kept as is. If purchases exist but their rates sum to
            ' zero, it is still divided by xi1, so a stored rate of 9 with three purchases becomes
            ' 3.
            If xcoursA = 0.0 Then xcoursA = dtt1.Rows(i).Item("CoursA")

            If xi1 > 0 Then xcoursA = xcoursA / xi1

            xdat1 = xdat2
            dtt1.Rows(i).Item("CoursA") = xcoursA
            dtt1.Rows(i).Item("Total") = 0
            dtt1.Rows(i).Item("Total") = dtt1.Rows(i).Item("MontantVendu") * (dtt1.Rows(i).Item("CoursAppliqué") - xcoursA)

            ' Format with "00.00" produces text with two decimals and at least two integer digits
            ' (5.678 becomes "05.68"), using the current culture's decimal separator. The column
            ' converts it back when it is stored.
            dtt1.Rows(i).Item("Total") = Format(dtt1.Rows(i).Item("Total"), "00.00")


            ' The command builder derives UPDATE statements from "select *", which needs a primary
            ' key on the table. Each Update call writes every row changed so far.
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Vente")
        Next

        sql = "select * from Banque Order By Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")

        xnb = dtt1.Rows.Count

        xdat1 = DateValue("01/01/2023")
        xi1 = 0
        For i = 0 To xnb - 1


            xdat2 = dtt1.Rows(i).Item("DateO")
            xordre = dtt1.Rows(i).Item("Ordre")
            sql = "select * from Achat where  CDate(DateO)<=? and Ordre=?   Order by Num DESC"

            dts.Clear()
            cmd = New OleDbCommand(sql)
            cmd.Parameters.AddWithValue("@DateO", xdat2)
            cmd.Parameters.AddWithValue("@Ordre", xordre)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")


            nb = dtt.Rows.Count()

            xi1 = 0
            xcoursA = 0
            For j = 0 To nb - 1
                xcoursA = xcoursA + dtt.Rows(j).Item("CoursAppliqué")
                xi1 = xi1 + 1
                If xi1 >= 10 Then Exit For
            Next

            If xcoursA = 0.0 Then xcoursA = dtt1.Rows(i).Item("CoursA")

            If xi1 > 0 Then xcoursA = xcoursA / xi1

            dtt1.Rows(i).Item("CoursA") = xcoursA
            dtt1.Rows(i).Item("Total") = dtt1.Rows(i).Item("MontantVendu") * (dtt1.Rows(i).Item("CoursAppliqué") - xcoursA)


            dtt1.Rows(i).Item("Total") = Format(dtt1.Rows(i).Item("Total"), "00.00")


            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Banque")


        Next


        ' Vente is reloaded after the updates so that the sum uses the Totals as they were written
        ' back.
        sql = "select * from Vente Order By Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")

        xnb = dtt1.Rows.Count
        xmontant = 0
        For i = 0 To xnb - 1
            xmontant = xmontant + dtt1.Rows(i).Item("Total")

        Next

        sql = "select * from Banque Order By Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")

        xnb = dtt1.Rows.Count
        xtotal = 0

        For i = 0 To xnb - 1
            xtotal = xtotal + dtt1.Rows(i).Item("Total")

        Next

        ' The message shows the sales total, the bank total and their sum.
        MsgBox(" cours entregistré c bon   " & xmontant & "  " & xtotal & "  " & xmontant + xtotal)
    End Sub


    ''' <summary>
    ''' For every Achat row in table order, writes its CoursAppliqué into CoursA on each Vente and
    ''' Banque row with the same Ordre and exactly the same date. When several purchases share an
    ''' Ordre and date, the last one read wins.
    ''' </summary>
    Private Sub CoursAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAToolStripMenuItem.Click

        sql = "select * from Achat "
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count()


        Dim xnb1 = 0
        For i = 0 To nb - 1
            xcoursA = dtt.Rows(i).Item("CoursAppliqué")
            xdat1 = dtt.Rows(i).Item("DateO")
            xordre = dtt.Rows(i).Item("Ordre")
            ' Here the date test is equality, whereas Button5_Click uses on-or-before.
            sql = "select * from Vente where Ordre=? and CDate(DateO)=?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@Ordre", xordre)
            cmd1.Parameters.AddWithValue("@DateO", xdat1)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")

            xnb1 = dtt1.Rows.Count()
            For j As Integer = 0 To xnb1 - 1

                dtt1.Rows(j).Item("CoursA") = xcoursA

            Next
            ' The changes are saved after each purchase row, so rows already processed stay
            ' written if a later iteration throws.
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Vente")

            sql = "select * from Banque where Ordre=? and CDate(DateO)=?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@Ordre", xordre)
            cmd1.Parameters.AddWithValue("@DateO", xdat1)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Banque")
            dtt1 = dts1.Tables("Banque")

            xnb1 = dtt1.Rows.Count()

            For j As Integer = 0 To xnb1 - 1

                dtt1.Rows(j).Item("CoursA") = xcoursA

            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Banque")

        Next
        MsgBox("ok")

    End Sub

    ''' <summary>
    ''' Scans every Banque row for each Devise row and copies Devise and Ordre into NatureDevise and
    ''' Ordre wherever CodeD equals Code. A later Devise row with the same Code overwrites an
    ''' earlier one. All edits are written in a single Update at the end.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        sql = "select * from Banque "
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Banque")
        dtt = dts.Tables("Banque")
        nb = dtt.Rows.Count()


        sql = "select * from Devise "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count()

        For i = 0 To nb1 - 1
            xcode = dtt1.Rows(i).Item("Code")
            xdevise = dtt1.Rows(i).Item("Devise")
            xordre = dtt1.Rows(i).Item("Ordre")
            For j = 0 To nb - 1
                If dtt.Rows(j).Item("CodeD") = xcode Then
                    dtt.Rows(j).Item("NatureDevise") = xdevise
                    dtt.Rows(j).Item("Ordre") = xordre
                End If

            Next

        Next

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Banque")

        MsgBox("devise")

    End Sub

    Private Sub Button6_ContextMenuChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the FCommisP form.
        FCommisP.Show()
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The values are distinct powers of two, so they can be combined and tested as bit flags.
    ''' </summary>
    Private Enum Flags
        INTERNET_CONNECTION_LAN = &H2
        INTERNET_CONNECTION_MODEM = 1
        INTERNET_CONNECTION_PROXY = 4
        INTERNET_RAS_INSTALLED = 16
    End Enum

    ''' <summary>
    ''' Each value is a single bit, so these options can also be combined with Or.
    ''' </summary>
    Private Enum DialUpOptions
        INTERNET_DIAL_UNATTENDED = 32768
        INTERNET_DIAL_SHOW_OFFLINE = 16384
        INTERNET_DIAL_FORCE_PROMPT = 8192
    End Enum

End Class
