' Builds a day-by-day commission summary over the period from xdat1 to xdat2 and writes it into
' the tmpBanque table. com25 first empties tmpBanque. For each day it narrows the period to that
' single day and calls ComArchi. It then sums the first 16 rows of TmpD and saves one tmpBanque
' row for the day. Because xdat1 and xdat2 are overwritten inside the loop, the original bounds
' are kept in xdate and xdat4 for the row label.
Imports System.Data.OleDb

Partial Public Class FArchi
    Inherits Form
    ''' <summary>
    ''' The adapter and command builder below are created again each time tmpBanque is filled, so
    ''' each Update builds its commands from the current select.
    ''' </summary>
    Private dtsBnk As New DataSet
    Private dtaBnk As OleDbDataAdapter
    Private dttBnk As DataTable
    Private cmdBnk As OleDbCommand
    Private cmdbBnk As OleDbCommandBuilder

    Public Sub com25()
        Dim tabMul(4, 16) As Object
        Dim tabC(8, 15), xtotAch2, xtotVent2, xtotbnk2, xtotAch, xtotAch1, xtotVent1, xtotbnk1 As Double
        Dim xtotVent, xtotVent3, xtotbnk, xtotbnk3, totAch, totVent, totbnkAch, totbnkVent, totbnkbnkAch As Double
        Dim totAchbnk, totVentbnk As Double
        Dim k As Integer
        Dim res, xtot, devise As Object
        Dim compt As Integer
        Dim totAchD, totVentD, totBnkD, achD, ventD, bnkD, comD As Double
        Dim xdat, xcodetiers, i, cv, x, a, dimtab As Integer
        Dim ref As Object
        Dim resC, resV, resD As Object

        Dim xDebSolde As Double

        EnvCompt = False

        Dim xtotal1, xtotal2, xcommis1, xcommis2 As Double
        xtotal = 0
        xcommis = 0
        Dim resCom, resVen, resBnk, Cmpt As Integer
        resC = 0
        res = 0
        resV = 0
        resD = 0
        xtot = 0
        devise = 0
        a = Year(Today())

        Dim tt, utab(8, 15) As Object
        Dim cpt As Integer
        Dim uDebSolde(15) As Double
        Dim ucomdev, ucommis, ucontreval As Object
        Dim y As Integer
        Dim lig As Object
        Dim xutot, xutotpass, xutotbnk As Double
        Dim xucomdev, xudevise, xucommis, xucontreval As Double

        ' Starting the per-row accumulators at zero lets the additions in the daily loop start
        ' from a number rather than an empty Object.
        For y = 0 To 15
            uDebSolde(y) = 0
        Next

        For cpt = 0 To 15
            For lig = 0 To 8
                utab(lig, cpt) = 0
            Next
        Next

        ' The progress form FPtpt is shown and this form is hidden for the rest of the run.
        ref = 2
        FPtpt.Show()
        Me.Hide()

        ModCommis = 0
        EnvCompt = False
        ' Saves the original period bounds before the loop overwrites xdat1 and xdat2 with each
        ' single day.
        xdate = xdat1
        xdat4 = xdat2
        connect17()

        sql = "select * from tmpD  order by ordre " : cmd = New OleDbCommand(sql) : dta = New OleDbDataAdapter(cmd) : cmd.Connection = cnx : dts.Clear()
        dta.Fill(dts, "tmpD") : dtt = dts.Tables("tmpD") : nb2 = dtt.Rows.Count

        dtsBnk.Clear()
        sql = "select * from tmpBanque" : cmdBnk = New OleDbCommand(sql) : dtaBnk = New OleDbDataAdapter(cmdBnk) : cmdBnk.Connection = cnx
        dtaBnk.Fill(dtsBnk, "tmpBanque") : dttBnk = dtsBnk.Tables("tmpBanque")
        ' Each row is only marked as deleted, and the Update below sends the deletes, so tmpBanque
        ' is empty before any daily rows are written.
        For i = 0 To dttBnk.Rows.Count - 1
            dttBnk.Rows(i).Delete()
        Next
        cmdbBnk = New OleDbCommandBuilder(dtaBnk)
        dtaBnk.Update(dtsBnk, "tmpBanque")

        totAchD = 0
        totVentD = 0
        totBnkD = 0
        xucommis = 0
        xucomdev = 0
        xucontreval = 0
        xudevise = 0
        xutot = 0
        xutotpass = 0
        xutotbnk = 0

        ' The loop runs from 0 to nbre, so both end dates are included; for example, from the 1st
        ' to the 3rd gives nbre = 2 and three daily rows.
        nbre = DateDiff("d", xdat1, xdat2)
        NbreJ = 0

        xdat3 = xdat1
        For x = 0 To nbre

            achD = 0
            ventD = 0
            bnkD = 0
            comD = 0
            ' The daily totals are reset here, so each saved row holds one day's figures only.
            totAchD = 0
            totVentD = 0
            totBnkD = 0
            xtotal = 0
            cv = 0
            ' Setting both bounds to the current day makes ComArchi work on that one day.
            xdat1 = xdat3
            xdat2 = xdat3

            ComArchi()
            sql = "select * from TmpD Order by Ordre" : cmd = New OleDbCommand(sql) : dta = New OleDbDataAdapter(cmd) : cmd.Connection = cnx
            dts.Clear() : dta.Fill(dts, "TmpD") : dtt = dts.Tables("TmpD")

            ' Exactly the first 16 rows of TmpD (indexes 0 to 15) are read; any further rows are
            ' not added. utab keeps per-row sums across all days, and rows 4 and 8 both accumulate
            ' Commis.
            For i = 0 To 15
                achD = dtt.Rows(i).Item("Achat") + achD
                ventD = dtt.Rows(i).Item("Vente") + ventD
                bnkD = dtt.Rows(i).Item("VentBnk") + bnkD
                totAchD = dtt.Rows(i).Item("TotAch") + totAchD
                totVentD = dtt.Rows(i).Item("TotVent") + totVentD
                totBnkD = dtt.Rows(i).Item("TotBnk") + totBnkD
                comD = comD + dtt.Rows(i).Item("Commis")
                utab(1, i) = utab(1, i) + dtt.Rows(i).Item("Achat")
                utab(2, i) = utab(2, i) + dtt.Rows(i).Item("Vente")
                utab(3, i) = utab(3, i) + dtt.Rows(i).Item("VentBnk")
                utab(4, i) = utab(4, i) + dtt.Rows(i).Item("Commis")
                utab(5, i) = utab(5, i) + dtt.Rows(i).Item("TotAch")
                utab(6, i) = utab(6, i) + dtt.Rows(i).Item("TotVent")
                utab(7, i) = utab(7, i) + dtt.Rows(i).Item("TotBnk")
                utab(8, i) = utab(8, i) + dtt.Rows(i).Item("Commis")

            Next

            ' tmpBanque is reloaded after the previous day's Update, so the new row is added to a
            ' dataset that matches the saved table.
            dtsBnk.Clear()
            sql = "select * from tmpBanque" : cmdBnk = New OleDbCommand(sql) : dtaBnk = New OleDbDataAdapter(cmdBnk) : cmdBnk.Connection = cnx
            dtaBnk.Fill(dtsBnk, "tmpBanque") : dttBnk = dtsBnk.Tables("tmpBanque")

            dtr = dtsBnk.Tables("tmpBanque").NewRow()
            dtr("DateO") = xdat3
            ' The label shows the whole requested period from the saved bounds, not the single day
            ' in DateO.
            dtr("Utilisateur") = "Du: " + CStr(xdate) + " Au : " + CStr(xdat4)
            dtr("MontantAcheté") = achD
            dtr("MontantVendu") = ventD
            dtr("MontantDevise") = bnkD
            ' tabCAN is indexed by the day offset x, so it needs at least nbre + 1 entries.
            dtr("ContreValDH") = tabCAN(x)
            dtr("Client") = xEtablis
            dtr("Pièce") = AdressEtab
            dtr("Cédants") = codEtablis
            dtr("Caisse") = CommisGM
            ' These running totals add up the daily figures over the whole period.
            xucommis = xucommis + achD
            xucomdev = xucomdev + ventD
            xucontreval = xucontreval + bnkD
            xudevise = xudevise + comD
            xutot = xutot + totAchD
            xutotpass = xutotpass + totVentD
            xutotbnk = xutotbnk + totBnkD

            dtsBnk.Tables("tmpBanque").Rows.Add(dtr)
            cmdbBnk = New OleDbCommandBuilder(dtaBnk)
            dtaBnk.Update(dtsBnk, "tmpBanque")

            xdat3 = DateAdd("d", 1, xdat3)

        Next

        ' One row with no fields set is saved after all the daily rows.
        dtr = dtsBnk.Tables("tmpBanque").NewRow()
        dtsBnk.Tables("tmpBanque").Rows.Add(dtr)
        cmdbBnk = New OleDbCommandBuilder(dtaBnk)
        dtaBnk.Update(dtsBnk, "tmpBanque")

        dtsBnk.Clear()

        FCommisDet.Show()
    End Sub
End Class
