' Builds yearly archive databases and month-by-month totals for purchases, sales and bank
' movements. Button1_Click makes a folder for each year from 2012 to 2018 that is missing, copies
' BDA.mdb into it as ChangeG.mdb, then calls copyA, copyB and copyV with that year. crb and crb1
' open a year's ChangeG.mdb through the shared connection cnx1 and load the Achat, Vente and
' Banque tables into dts1 one at a time. They sum ContreValDH per month into the rows of dtt2 and
' save them to Courbes through dta2, and they keep the yearly totals and the difference in tabMt.
' Both routines need dtt2, dts2 and dta2 to be prepared elsewhere, with at least twelve rows in
' dtt2.
Imports System.Data.OleDb
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim repert, nn As Object
        trouve = False

        '-----------------Archive 2012 -
        On Error GoTo ErrArchive
        ' A failed MkDir, FileCopy or copy step stops the archiving, and the later years do not run.
        repert = Application.StartupPath & "\2012"
        nn = Dir(CStr(repert), vbDirectory)
        ' A year is archived only when its folder is absent. A folder left by a failed copy is
        ' removed, so a later click archives that year again.
        If nn = "" Then
            MkDir(repert)
            ' The archive starts as a copy of BDA.mdb named ChangeG.mdb, the name crb and crb1
            ' look for, and it exists before the copy routines run for the same year.
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2012\ChangeG.mdb")

            copyA(2012)
            copyB(2012)
            copyV(2012)
        End If


        '-----------------Archive 2013 -
        On Error GoTo ErrArchive
        ' Each year block repeats the same check and steps and overwrites repert and nn, so the
        ' error handler only sees the year that was in progress when the error happened.
        repert = Application.StartupPath & "\2013"
        nn = Dir(CStr(repert), vbDirectory)
        If nn = "" Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2013\ChangeG.mdb")

            copyA(2013)
            copyB(2013)
            copyV(2013)
        End If


        '-----------------Archive 2014 -
        On Error GoTo ErrArchive
        repert = Application.StartupPath & "\2014"
        nn = Dir(CStr(repert), vbDirectory)
        If nn = "" Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2014\ChangeG.mdb")

            copyA(2014)
            copyB(2014)
            copyV(2014)
        End If


        '-----------------Archive 2015 -
        On Error GoTo ErrArchive
        repert = Application.StartupPath & "\2015"
        nn = Dir(CStr(repert), vbDirectory)
        If nn = "" Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2015\ChangeG.mdb")

            copyA(2015)
            copyB(2015)
            copyV(2015)
        End If


        '-----------------Archive 2016 -
        On Error GoTo ErrArchive
        repert = Application.StartupPath & "\2016"
        nn = Dir(CStr(repert), vbDirectory)
        If nn = "" Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2016\ChangeG.mdb")

            copyA(2016)
            copyB(2016)
            copyV(2016)
        End If


        '-----------------Archive 2017 -
        On Error GoTo ErrArchive
        repert = Application.StartupPath & "\2017"
        nn = Dir(CStr(repert), vbDirectory)
        If nn = "" Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2017\ChangeG.mdb")

            copyA(2017)
            copyB(2017)
            copyV(2017)
        End If


        '-----------------Archive 2018 -
        On Error GoTo ErrArchive
        repert = Application.StartupPath & "\2018"
        nn = Dir(CStr(repert), vbDirectory)
        ' 2018 is archived only once the current year is 2019 or later; a click during 2018 skips
        ' it, and the missing folder lets a later click in 2019 archive it.
        If nn = "" And Year(Today) >= 2019 Then
            MkDir(repert)
            FileCopy(Application.StartupPath & "\BDA.mdb", Application.StartupPath & "\2018\ChangeG.mdb")

            copyA(2018)
            copyB(2018)
            copyV(2018)
        End If

        ' Reached only when no year failed: the shared connection cnx is closed and connect17 is
        ' called before the success message, and the error path does neither.
        cnx.Close() : connect17()
        MsgBox("Archives récupérés !")
        Exit Sub
ErrArchive:
        ' The folder created for the year that failed is removed, so a later click archives it again.
        If nn = "" Then deconAncien() : SupprimerDossier(CStr(repert))
        MsgBox("Archivage interrompu : " & Err.Description)
    End Sub

    ''' <summary>
    ''' Deletes the folder and everything in it; a missing folder is a no-op, and any delete error
    ''' is swallowed so the caller's message still appears.
    ''' </summary>
    Private Sub SupprimerDossier(dossier As String)
        Try
            If System.IO.Directory.Exists(dossier) Then System.IO.Directory.Delete(dossier, True)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BBanque_ClientSizeChanged(sender As System.Object, e As System.EventArgs) Handles BBanque.ClientSizeChanged

    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBonV1.TextChanged

    End Sub

    Private Sub TBonA_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBonA.TextChanged

    End Sub
    ''' <summary>
    ''' Totals Achat into Mois1, Vente into Mois2 and Banque into Mois3 of the Courbes rows, and
    ''' leaves cnx1 open at the end.
    ''' </summary>
    Public Sub crb(cc)
        '------------ CREATION DE LA TABLE BILAN  ------
        Dim es, nn0 As Object
        Dim aa1, nn1, nn2, a3, a2 As Object
        Dim aa0 As Decimal
        Dim nbval As String
        Dim tab(4, 16) As Object

        a2 = cc 'ANNEE
        ' Any year other than the current one must have its archive folder; without it the routine
        ' stops before touching dtt2 or tabMt.
        If a2 <> Year(Today) Then
            nbval = Dir(Application.StartupPath & "\" & a2 & "\ChangeG.mdb")

            trouve = False
            If nbval <> "" Then
                conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\" & a2 & "\ChangeG.mdb;"
                cnx1 = New OleDbConnection
                cnx1.ConnectionString = conn1
                cnx1.Open()
                trouve = True
            Else
                MsgBox("Archive non Trouvé !!")
                Exit Sub
            End If

        Else
            ' The current year reads ChangeG.mdb at the application root instead of an archive
            ' folder.
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
            cnx1 = New OleDbConnection
            cnx1.ConnectionString = conn1
            cnx1.Open()


        End If

        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        ' Fill appends rows to a table that already exists, so dts1 is cleared first; otherwise a
        ' second call would count the same rows twice.
        dts1.Clear()
        dta1.Fill(dts1, "Achat")  'On remplit la tab "Achat"
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        aa0 = 0
        tabMt(6) = 0
        For i2 As Integer = 1 To 12

            aa0 = 0
            ' Only the month of DateO is compared, so rows from different years in the same file
            ' add into the same month, and every month scans all rows again.
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    ' aa0 is a Decimal, so each sum keeps the decimal part of the amounts.
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            ' Row i2 - 1 holds month i2. For example, March purchases of 100.50 and 20 put 120.50
            ' into row 2.
            dtt2.Rows(i2 - 1)("Mois1") = aa0

            ' Courbes is written back after each month, so months already saved stay saved if a
            ' later month fails.
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            ' tabMt(6) ends as the year's purchase total.
            tabMt(6) = tabMt(6) + aa0

        Next i2

        '-------------------------


        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        nn0 = nb
        aa = 1
        tabMt(7) = 0
        For i2 As Integer = 1 To 12

            aa0 = 0
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            dtt2.Rows(i2 - 1)("Mois2") = aa0

            cmdb2 = New OleDbCommandBuilder(dta2)
            ' Sales go to Mois2, and their total starts tabMt(7).
            dta2.Update(dts2, "Courbes")
            tabMt(7) = tabMt(7) + aa0

        Next i2

        '-------------------------


        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        nn0 = nb
        aa = 1

        For i2 As Integer = 1 To 12

            aa0 = 0
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            dtt2.Rows(i2 - 1)("Mois3") = aa0

            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            ' Bank amounts are added to the same tabMt(7) as sales, without resetting it.
            tabMt(7) = tabMt(7) + aa0

        Next i2
        ' Sales plus bank minus purchases. For example, purchases of 1000, sales of 700 and bank
        ' of 500 give tabMt(7) = 1200 and tabMt(8) = 200.
        tabMt(8) = tabMt(7) - tabMt(6)


    End Sub


    ''' <summary>
    ''' Same computation as crb, but it writes Mois5, Mois6 and Mois7 and tabMt slots 0 to 2, so
    ''' running both keeps both sets of results.
    ''' </summary>
    Public Sub crb1(cc)
        '------------ CREATION DE LA TABLE BILANannee  Achat, Ventes, Caissertt, Clients et Fournisseurs  ------
        Dim es, nn0 As Object
        Dim aa1 As Object
        Dim nn1, nn2, a3, a2 As Object
        Dim aa0 As Decimal
        Dim nbval As String
        Dim tab(4, 16) As Object

        a2 = cc 'ANNEE

        ' This routine always reads an archive folder, even for the current year.
        nbval = Dir(Application.StartupPath & "\" & a2 & "\ChangeG.mdb")

        trouve = False
        If nbval <> "" Then
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\" & a2 & "\ChangeG.mdb;"
            cnx1 = New OleDbConnection
            cnx1.ConnectionString = conn1
            cnx1.Open()
            trouve = True

        Else

            MsgBox("Archive non Trouvé !!")
            ' An exit here leaves tabMt(0) to tabMt(2) and the Courbes columns as they were.
            Exit Sub

        End If

        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Achat")  'On remplit la tab "Achat"
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count

        aa0 = 0
        tabMt(0) = 0
        For i2 As Integer = 1 To 12

            aa0 = 0
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            dtt2.Rows(i2 - 1)("Mois5") = aa0

            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            tabMt(0) = tabMt(0) + aa0

        Next i2

        '-------------------------


        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count

        tabMt(1) = 0
        For i2 As Integer = 1 To 12

            aa0 = 0
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            ' Sales total starts tabMt(1), and bank amounts are added to it below.
            dtt2.Rows(i2 - 1)("Mois6") = aa0

            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            tabMt(1) = tabMt(1) + aa0

        Next i2

        '-------------------------


        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count

        For i2 As Integer = 1 To 12

            aa0 = 0
            For i3 As Object = 0 To nb - 1

                If Month(dtt1.Rows(i3)("DateO")) = i2 Then
                    aa0 = aa0 + dtt1.Rows(i3)("ContreValDH")
                End If

            Next i3
            dtt2.Rows(i2 - 1)("Mois7") = aa0

            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            tabMt(1) = tabMt(1) + aa0

        Next i2
        ' tabMt(2) = (sales + bank) − purchases, using the same figures as the tabMt(8) example.
        tabMt(2) = tabMt(1) - tabMt(0)
        ' Unlike crb, this routine closes cnx1 once the three tables are done.
        cnx1.Close()


    End Sub

End Class
