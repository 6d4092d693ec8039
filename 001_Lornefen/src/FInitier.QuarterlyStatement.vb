' Runs commis22 once per quarter, tracked by four rows of the ECommis table whose valid flags mark
' which quarters are done. Each quarter still flagged N whose start date has passed gets the
' shared output path fich1 and flags set, then commis22 with its starting month, then the row is
' flipped to O and saved.
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Sub Ecomm()
        sql = "select * from ECommis order by Num"
        dtsE.Clear()
        cmdE = New OleDb.OleDbCommand(sql)
        dtaE = New OleDb.OleDbDataAdapter(cmdE)
        cmdE.Connection = cnx
        dtaE.Fill(dtsE, "ECommis")
        dttE = dtsE.Tables("ECommis")
        nb = dttE.Rows.Count
        xdat2 = Today()
        xan = Year(Today)
        Dim v1, v2, v3, v4 As Object
        ' Ordered by Num, rows 0 to 3 stand for quarters 1 to 4; fewer than four rows makes
        ' Rows(n) throw.
        v1 = dttE.Rows(0).Item("valid")
        v2 = dttE.Rows(1).Item("valid")
        v3 = dttE.Rows(2).Item("valid")
        v4 = dttE.Rows(3).Item("valid")
        If v1 = "N" And xdat2 >= DateValue("01/04/" & Year(Today)) Then
            EnvCompt = True
            fich1 = Nothing
            EnvoiDork = False
            fich1 = Application.StartupPath & "\Trimestre 1-" & xan & ".pdf"
            Call commis22(4)
            dttE.Rows(0).Item("valid") = "O"
            ' The command builder derives the update command from the select, and saving right
            ' after each quarter keeps its O flag even if a later quarter fails.
            cmdbE = New OleDb.OleDbCommandBuilder(dtaE)
            dtaE.Update(dtsE, "ECommis")
        End If
        If v2 = "N" And xdat2 >= DateValue("01/7/" & Year(Today)) Then
            EnvCompt = True
            fich1 = Nothing
            EnvoiDork = False
            fich1 = Application.StartupPath & "\Trimestre 2-" & xan & ".pdf"
            Call commis22(7)
            dttE.Rows(1).Item("valid") = "O"
            cmdbE = New OleDb.OleDbCommandBuilder(dtaE)
            dtaE.Update(dtsE, "ECommis")
        End If
        If v3 = "N" And xdat2 >= DateValue("01/10/" & Year(Today)) Then
            EnvCompt = True
            fich1 = Nothing
            EnvoiDork = False
            fich1 = Application.StartupPath & "\Trimestre 3-" & xan & ".pdf"
            Call commis22(10)
            dttE.Rows(2).Item("valid") = "O"
            cmdbE = New OleDb.OleDbCommandBuilder(dtaE)
            dtaE.Update(dtsE, "ECommis")
        End If
        ' Quarter 4 belongs to the previous year, so its date test holds on any day and only the
        ' flag decides.
        If v4 = "N" And xdat2 >= DateValue("01/01/" & xan) Then
            EnvCompt = True
            fich1 = Nothing
            EnvoiDork = False
            fich1 = Application.StartupPath & "\Trimestre 4-" & (xan - 1) & ".pdf"
            Call commis22(1)
            dttE.Rows(3).Item("valid") = "O"
            cmdbE = New OleDb.OleDbCommandBuilder(dtaE)
            dtaE.Update(dtsE, "ECommis")
        End If
        dtsE.Clear()
        Return

    End Sub

End Class
