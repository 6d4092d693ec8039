' Rebuilds the monthly sales statement table RelMensuelVent for one month of the current calendar
' year. relevV reads that month's Vente rows whose Err flag is false into dtt1 once, then empties
' RelMensuelVent in the database through the shared adapter dta. For each CodeDot it reports, it
' sums MontantVendu into a per-ordre cell and ContreValDH into a single total, all within one row
' of the local grid TT. Each finished grid row is copied by column position into a new
' RelMensuelVent row, stamped with establishment details read from shared fields, and saved at
' once. The rows written carry codes 301, 302, 303, 305, 310, 380, 320 and 450, in that order, and
' replace whatever the table held before the call.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class FRelevM
    Inherits Form

#Region "Relevé Mensuel Vente"
    ''' <summary>
    ''' mm is untyped and is passed through CInt for the query, so it must convert to a whole
    ''' number; 3 selects March of the year given by Year(Today). The routine returns nothing: its
    ''' result is the rewritten RelMensuelVent table. Every data object it touches (sql, dts, dts1,
    ''' dta, dta1, cmd, cmd1, cmdb, dtr and the counters) is a shared field, so each call resets and
    ''' reuses them rather than owning its own, and cnx must already refer to a usable connection.
    ''' </summary>
    Sub relevV(ByVal mm)
        ' TT has bounds 0 to 7 and 0 to 40, so it holds eight grid rows of 41 cells, each cell
        ' typed Object and starting as Nothing. A grid row mirrors RelMensuelVent columns 1 to 40
        ' by position and its column 0 is never filled. Columns 4, 5, 6 and 20 to 33 take
        ' MontantVendu per ordre, 7 takes the ContreValDH total, 14 the code, 19 the label, and 1
        ' to 3 the date, month and xcédant.
        Dim TT(7, 40)
        ' xmois1 keeps the month so it can also be written into column 2 of every output row.
        xmois1 = mm
        FMenu.tmpA()
        ' Err=false keeps sales flagged as erroneous out of every total below. The two ? are the
        ' month and the current year.
        sql = "select * from Vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' Fill on a table that already holds rows adds to it, so clearing dts1 first keeps sales
        ' loaded by an earlier call from being summed again.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        ' OleDb binds parameters by position, not by name, so @mois must be added before @an to
        ' match the first and second ? in the query; the names are only labels.
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        ' The year is always today's year, so passing 12 while today is in January reads December
        ' of the year that has just begun, not the December just ended.
        cmd1.Parameters.AddWithValue("@an", Year(Today))
        dta1 = New OleDbDataAdapter(cmd1)
        ' Assigning the connection after the adapter is built still works because the adapter
        ' holds this same command object; Fill opens cnx itself if it is closed and closes it
        ' again afterwards.
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        ' nb1 bounds every summing loop below; with no matching sales each loop is skipped and
        ' every written row carries zeros in its amount columns.
        nb1 = dtt1.Rows.Count

        ' The whole statement table is loaded only so that every existing row can be marked for
        ' deletion and the table emptied in the database before new rows go in.
        sql = "select * from RelMensuelVent"
        ' Clearing dts makes the load reflect the database as it is now, so rows added by an
        ' earlier call are neither deleted twice nor sent again.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "RelMensuelVent")
        dtt = dts.Tables("RelMensuelVent")
        ' nb is taken before any deletion and serves only the delete loop.
        nb = dtt.Rows.Count
        ' Deleting forward by index holds up because Delete on a freshly loaded, unchanged row
        ' only marks it as Deleted; the row stays in the collection until Update accepts the
        ' change, so positions do not shift during the loop.
        For i = 0 To nb - 1
            dtt.Rows(i).Delete()
        Next i

        ' The command builder derives the DELETE and, later, the INSERT commands from dta's
        ' select. Generating DELETE needs RelMensuelVent to have a primary key or unique column,
        ' otherwise Update raises an error here, before On Error Resume Next is in force, and the
        ' caller receives it.
        cmdb = New OleDbCommandBuilder(dta)
        ' This Update sends the deletions and accepts them, which removes the rows from dtt, so
        ' the rows added below become the table's only content.
        dta.Update(dts, "RelMensuelVent")
        xan = Year(Today)
        ' From here to the end, a run-time error skips only the statement that raised it and
        ' execution goes on with the next one, so a bad value in one sale or a failed save does
        ' not stop the remaining codes. Errors raised earlier, in the two loads or the deletion,
        ' still reach the caller.
        On Error Resume Next
        For i = 4 To 40
            TT(0, i) = 0
        Next i
        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            If dtt1.Rows(i).Item("CodeDot") = "300" Then
                Select Case xordre
                    Case 0
                        TT(0, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(0, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(0, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(0, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(0, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(0, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(0, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")

                    Case 7
                        TT(0, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(0, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(0, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(0, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(0, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(0, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(0, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(0, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(0, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(0, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(0, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        ' Grid row 1 gathers code 301. Cells 4 to 40 are reset to 0 so the Object cells can be
        ' added to, and so that columns no sale reaches are written as 0.
        For i = 4 To 40 : TT(1, i) = 0 : Next i
        ' The month's sales are scanned again for every code, so the work grows with the number of
        ' sales times the number of codes.
        For i = 0 To nb1 - 1
            ' ordre picks the column for MontantVendu: 0, 1 and 2 go to columns 4, 5 and 6, and an
            ' ordre n from 3 to 16 goes to column n + 17, so 3 lands in 20 and 16 in 33. Any other
            ' ordre matches no Case, and that sale adds nothing, not even to the total in column
            ' 7.
            xordre = dtt1.Rows(i).Item("ordre")
            ' CodeDot is compared with the text 301; the comparison is late-bound because the cell
            ' is read as an Object.
            If dtt1.Rows(i).Item("CodeDot") = "301" Then
                Select Case xordre
                    Case 0
                        TT(1, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        ' For example, two 301 sales with ordre 1, amounts 200 and 100, and
                        ' contre-values 2150 and 1075 give TT(1,5) = 300 and TT(1,7) = 3225.
                        ' Column 7 sums ContreValDH across every handled ordre, while the
                        ' per-ordre columns hold MontantVendu only.
                        TT(1, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(1, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        ' From ordre 3 on, the target column jumps to 20. That leaves columns 8 to
                        ' 19 to zeros and to the code and label set after the loop.
                        TT(1, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(1, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(1, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(1, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")

                    Case 7
                        TT(1, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(1, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(1, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(1, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(1, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(1, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(1, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(1, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(1, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        ' ordre 16 is the last handled slot, landing in column 33, so columns 34
                        ' to 40 stay at 0 in every written row.
                        TT(1, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(1, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        ' Columns 1 to 3 are outside the zeroed range and are set here for each row: the run date,
        ' the requested month, and xcédant as it stands at call time.
        TT(1, 1) = Today
        TT(1, 2) = xmois1
        TT(1, 3) = xcédant
        ' Column 14 carries the code as a number, while the filter above compared CodeDot as text.
        TT(1, 14) = 301
        ' Column 19 holds the label written for this code. It lies inside the zeroed range 4 to
        ' 40, so it must be assigned after the zeroing and before the copy.
        TT(1, 19) = " >  Marocains résidents"
        ' The grid row is copied by ordinal position, so RelMensuelVent's columns 1 to 40 must
        ' stay in this order; adding or moving a column in the table shifts every value into the
        ' wrong field. Column 0 of the new row keeps whatever default the DataTable gives it.
        For i = 1 To 40
            dtr.Item(i) = TT(1, i)
        Next i
        ' The establishment fields are set by column name after the positional copy, so if any of
        ' these names also falls within positions 1 to 40, the value written here is the one
        ' saved.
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
        ' Rows.Add marks the row as Added, and the Update that follows inserts it at once.
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        ' A new command builder is attached before each save. dta is the same adapter that ran the
        ' deletion, so its select still defines which columns the INSERT covers.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "RelMensuelVent")
        '=============================================================================================
        For i = 4 To 40
            ' Grid row 2 repeats the same summing for code 302; only the grid row, the code and
            ' the label differ from the 301 block.
            TT(2, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            If dtt1.Rows(i).Item("CodeDot") = "302" Then
                Select Case xordre
                    Case 0
                        ' For instance, a 302 sale with ordre 0, amount 500 and contre-value 5400,
                        ' plus one with ordre 5, amount 40 and contre-value 430, leaves TT(2,4) =
                        ' 500, TT(2,22) = 40 and TT(2,7) = 5830.
                        TT(2, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(2, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(2, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(2, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(2, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(2, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(2, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")

                    Case 7
                        TT(2, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(2, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(2, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(2, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(2, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(2, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(2, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(2, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(2, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(2, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(2, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(2, 1) = Today
        TT(2, 2) = xmois1
        TT(2, 3) = xcédant
        ' The code and label are assigned after the summing loop, so no sale can change them.
        TT(2, 14) = 302
        TT(2, 19) = " > Marocains résidents à l'étranger"
        For i = 1 To 40
            dtr.Item(i) = TT(2, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' Each code's row is saved before the next code is summed. If a save raises an error it is
        ' skipped, but the row stays Added in dts, so the next Update tries to insert it again
        ' along with the new row.
        dta.Update(dts, "RelMensuelVent")
        '===============================================================================================
        For i = 4 To 40
            ' Grid row 3 gathers code 303 in the same layout, starting again from zero in columns
            ' 4 to 40.
            TT(3, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            If dtt1.Rows(i).Item("CodeDot") = "303" Then
                Select Case xordre
                    Case 0
                        TT(3, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(3, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(3, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(3, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(3, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(3, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(3, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(3, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(3, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        ' An ordre of 9 lands in column 26, that is 9 + 17, as for every ordre
                        ' from 3 up.
                        TT(3, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(3, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(3, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(3, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(3, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(3, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(3, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(3, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(3, 7) += dtt1.Rows(i).Item("ContreValDH")


                End Select
            End If
        Next
        '-----------------------------------------------------------------

        dtr = dts.Tables("RelMensuelVent").NewRow
        ' Every row of one run carries the same date and month, so once the deletion has succeeded
        ' the table holds only the month of the latest call.
        TT(3, 1) = Today
        TT(3, 2) = xmois1
        TT(3, 3) = xcédant
        TT(3, 14) = 303
        TT(3, 19) = " > Etrangers résidents"
        For i = 1 To 40
            dtr.Item(i) = TT(3, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' The 303 row is saved before code 305 is summed, in the same way as the rows before it.
        dta.Update(dts, "RelMensuelVent")
        '---------------------------------------------------------------
        '======================================================================================
        For i = 4 To 40
            ' Grid row 4 gathers code 305 in the same layout.
            TT(4, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            ' Only sales whose CodeDot reads 305 pass; a sale whose code matches none of the
            ' listed codes appears in no row.
            If dtt1.Rows(i).Item("CodeDot") = "305" Then
                Select Case xordre
                    Case 0
                        TT(4, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(4, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(4, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(4, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(4, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(4, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(4, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(4, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(4, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(4, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(4, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(4, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(4, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(4, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(4, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(4, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(4, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(4, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '-----------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(4, 1) = Today
        TT(4, 2) = xmois1
        TT(4, 3) = xcédant
        ' The code stored in column 14 is the same one the filter above tested, which ties each
        ' saved row to the sales summed into it.
        TT(4, 14) = 305
        TT(4, 19) = " > Dotation pour émigration à l'étranger"
        For i = 1 To 40
            dtr.Item(i) = TT(4, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' The 305 row is inserted on its own before code 310 is processed.
        dta.Update(dts, "RelMensuelVent")
        '-----------------------------------------------------------------
        'Dotation pour départ scolarité
        '---------------------------------------------------------------------------------------------
        For i = 4 To 40
            ' Grid row 5 gathers code 310 and is reset to 0 from column 4 up, like the others.
            TT(5, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            If dtt1.Rows(i).Item("CodeDot") = "310" Then
                Select Case xordre
                    Case 0
                        TT(5, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(5, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(5, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(5, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(5, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(5, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(5, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(5, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(5, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(5, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(5, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(5, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(5, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(5, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(5, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(5, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(5, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(5, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '-----------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(5, 1) = Today
        TT(5, 2) = xmois1
        ' xcédant is copied unchanged into every row, so its value at call time applies to the
        ' whole statement.
        TT(5, 3) = xcédant
        TT(5, 14) = 310
        TT(5, 19) = " > Dotation départ scolarité"
        For i = 1 To 40
            dtr.Item(i) = TT(5, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' The 310 row is inserted before code 380 is summed.
        dta.Update(dts, "RelMensuelVent")
        '=======================================================================================
        For i = 4 To 40
            ' Grid row 6 first gathers code 380 and is reused below for code 320.
            TT(6, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            ' The 380 sales are summed into grid row 6 with the same mapping from ordre to column
            ' as every other code.
            If dtt1.Rows(i).Item("CodeDot") = "380" Then
                Select Case xordre
                    Case 0
                        TT(6, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(6, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(6, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(6, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(6, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(6, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(6, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(6, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(6, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(6, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(6, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(6, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(6, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(6, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(6, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(6, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(6, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '-----------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(6, 1) = Today
        TT(6, 2) = xmois1
        TT(6, 3) = xcédant
        TT(6, 14) = 380
        TT(6, 19) = " > Dotation Pèrelinage "
        For i = 1 To 40
            dtr.Item(i) = TT(6, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' The 380 row has been copied into dtr and saved at this point, which frees grid row 6 for
        ' the next code.
        dta.Update(dts, "RelMensuelVent")
        '========================================================================
        For i = 4 To 40
            ' Re-zeroing columns 4 to 40 of grid row 6 is what keeps the 380 amounts out of the
            ' 320 totals; without it, every 320 sum would start from the 380 figures. Columns 1 to
            ' 3 are overwritten further down, as in every block.
            TT(6, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            ' Code 320 is written after 380, so the saved rows are not in ascending code order.
            If dtt1.Rows(i).Item("CodeDot") = "320" Then
                Select Case xordre
                    Case 0
                        TT(6, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(6, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(6, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(6, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(6, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(6, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(6, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(6, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(6, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(6, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(6, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(6, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(6, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(6, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(6, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(6, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(6, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(6, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '-----------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(6, 1) = Today
        TT(6, 2) = xmois1
        TT(6, 3) = xcédant
        ' The code 320 overwrites the 380 left in column 14 of the reused grid row, and the label
        ' below replaces the 380 label.
        TT(6, 14) = 320
        TT(6, 19) = " > Allocations pour missions et stages à l'étranger "
        For i = 1 To 40
            dtr.Item(i) = TT(6, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' The 320 row is inserted before the last code, 450, is summed.
        dta.Update(dts, "RelMensuelVent")
        '========================================================================
        For i = 4 To 40
            ' Grid row 7, the last one TT has, gathers code 450.
            TT(7, i) = 0
        Next i

        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            ' Code 450 sales are filtered and summed exactly like the other codes, with
            ' ContreValDH again totalled in column 7.
            If dtt1.Rows(i).Item("CodeDot") = "450" Then
                Select Case xordre
                    Case 0
                        TT(7, 4) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 1
                        TT(7, 5) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 2
                        TT(7, 6) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 3
                        TT(7, 20) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 4
                        TT(7, 21) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 5
                        TT(7, 22) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 6
                        TT(7, 23) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 7
                        TT(7, 24) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 8
                        TT(7, 25) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 9
                        TT(7, 26) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 10
                        TT(7, 27) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 11
                        TT(7, 28) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 12
                        TT(7, 29) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 13
                        TT(7, 30) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 14
                        TT(7, 31) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 15
                        TT(7, 32) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                    Case 16
                        TT(7, 33) += dtt1.Rows(i).Item("MontantVendu")
                        TT(7, 7) += dtt1.Rows(i).Item("ContreValDH")
                End Select
            End If
        Next
        '-----------------------------------------------------------------
        dtr = dts.Tables("RelMensuelVent").NewRow
        TT(7, 1) = Today
        TT(7, 2) = xmois1
        TT(7, 3) = xcédant
        ' Column 14 receives 450, the last code written in a run.
        TT(7, 14) = 450
        TT(7, 19) = " > Rachat "
        For i = 1 To 40
            dtr.Item(i) = TT(7, i)
        Next i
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
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        ' After this last save, RelMensuelVent holds the eight rows written by this call, one per
        ' code, as long as the deletion and every save succeeded.
        dta.Update(dts, "RelMensuelVent")
        '======================================================================================

    End Sub

#End Region

End Class
