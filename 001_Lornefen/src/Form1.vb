Imports System.Data.OleDb


Public Class Form1

    ''' <summary>
    ''' cnx is the one connection every method shares. connect replaces it and deconnect closes it
    ''' and sets it to Nothing. Code that uses it must call connect first.
    ''' </summary>
    Public cnx, cnx1 As OleDbConnection
    Public cmd, cmd1, cmd2 As OleDbCommand
    ''' <summary>
    ''' Two adapter/dataset pairs are in use: dta with dts for the TmpAchat table, and dta1 with
    ''' dts1 for the Nbre table. Each query rebuilds its command and adapter before filling its
    ''' dataset.
    ''' </summary>
    Public dta, dta1, dta2 As OleDbDataAdapter
    Public cmdb, cmdb1, cmdb2 As OleDbCommandBuilder
    Public dts As New DataSet
    Public dts1 As New DataSet
    Public dts2 As New DataSet
    ''' <summary>
    ''' dtt and dtt1 hold references to the tables inside dts and dts1. They are reassigned after
    ''' each Fill.
    ''' </summary>
    Public dtt, dtt1, dtt2 As DataTable
    Public dtc, dtc1, dtc2 As DataColumn
    Public dtr, dtr1, dtr2 As DataRow

    Public conn, conn1 As String
    Public path As String
    Public L1, L2, L3, L4, L5, L6 As Object
    ''' <summary>
    ''' Button1_Click sets Mt1, Mt2 and Mt3 from the digits of TextBox1. vv tests the values already
    ''' stored here before it re-parses the text into Mt1 to Mt4.
    ''' </summary>
    Public Mt1, Mt2, Mt3, Mt4, Mt5 As Integer

    Public sql = ""

    ''' <summary>
    ''' Closes any connection still open before it builds a new one, so calling connect again does
    ''' not leave the earlier connection open. The database file is ChangeG.mdb in the application's
    ''' startup folder. The Jet 4.0 OLE DB provider is available only to 32-bit processes, so the
    ''' program has to run as x86.
    ''' </summary>
    Public Sub connect()
        If cnx IsNot Nothing Then cnx.Close()
        conn = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
        cnx = New OleDb.OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub


    ''' <summary>
    ''' Activated fires each time the form gains focus, not only the first time. Each activation
    ''' disables Button1 and deletes every row of TmpAchat, including after returning from FJournal.
    ''' The TextChanged handlers enable Button1 again once both text boxes contain text.
    ''' </summary>
    Private Sub Form1_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Button1.Enabled = False
        connect()

        Dim i As Integer


        sql = "select * from TmpAchat"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Clearing dts first stops rows left from an earlier activation from being added a second
        ' time by Fill.
        dts.Clear()
        dta.Fill(dts, "TmpAchat")
        dtt = dts.Tables("TmpAchat")


        If dtt.Rows.Count > 0 Then
            ' The forward loop by index is valid because Delete on an unchanged row only marks it
            ' as Deleted. The row stays in Rows until the changes are accepted, so the indexes do
            ' not shift during the loop.
            For i = 0 To dtt.Rows.Count - 1
                dtt.Rows(i).Delete()
            Next

            ' The command builder generates the DELETE command from the SELECT. It needs a primary
            ' key or unique column in TmpAchat to do so. Update then sends one DELETE for each
            ' marked row and accepts the changes, which removes those rows from dtt.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "TmpAchat")
        End If


    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Reads an amount code from TextBox1 and a rate from TextBox2, and fills the Achat array with
    ''' amounts chosen by the code's digits. It takes the next number from Nbre and adds one
    ''' TmpAchat row for each positive amount, with consecutive numbers and times spaced 11 minutes
    ''' apart. It then saves, appends a blank row, shows FJournal and disconnects.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim Mt As Double
        Dim i As Integer
        Dim W As Integer
        Dim H1 As Integer
        Dim H2 As Integer
        Dim Sav, NACH As Integer
        Dim cd1 As Integer
        Dim CH As Date
        Dim ch1 As Date
        Dim NumBT As Object
        Dim Nachat As Object


        Dim DH_PH As DateTime
        Dim Op As Integer
        Dim minn3 As Integer
        Dim minute1, second1, minute2, second2 As Integer
        Dim H4 As Date
        Dim compt1, X1 As Integer


        Dim Ecart As Integer
        Dim now0 As Int64
        Dim Sw As Stopwatch
        Dim Ch2 As Date
        Dim v As Integer
        Dim Num1 As String
        Dim Rn As System.Random


        ' Achat(30) declares 31 slots, indexed 0 to 30. Slot 0 takes the numeric part of the
        ' input. Slots 1 to 20 take fixed amounts picked by the digits. This method never sets
        ' slots 21 to 30, so they stay 0 and add no rows.
        Dim Achat(30) As Integer

        Mt = Val(TextBox1.Text)
        Sav = 0
        W = 0
        ' DateTimePicker1 gives the base time for the Heure column. ch1 moves forward by 11
        ' minutes for each row written.
        ch1 = DateTimePicker1.Value
        CH = DateTimePicker2.Value
        ' L1 is the number of characters typed, not the numeric value, and it selects the Case
        ' below. For example, "2345" gives 4. A length of 0 or more than 5 matches no Case, so
        ' every slot stays 0. In that case no purchase rows are written, only the trailing blank
        ' row.
        L1 = Len(TextBox1.Text)

        For i = 0 To 30
            Achat(i) = 0
        Next

        Sw = New Stopwatch()
        Sw.Start()
        H1 = Hour(ch1)
        H2 = Hour(CH)

        minute1 = Minute(ch1)
        minute2 = Minute(CH)
        minn3 = Minute(ch1)

        second1 = Second(ch1)
        second2 = Second(CH)

        Ecart = (H2 - H1) * 60 - (minute2 - minute1)
        NACH = Fix(Ecart)
        NACH = NACH / 30

        H4 = DateAdd("n", NACH, ch1)

        DH_PH = TimeSerial(H1, minute1, second1)
        ' For 1 to 3 characters, the whole value goes into Achat(0), which produces a single row.
        ' Val reads only the leading number, so "12a" gives 12.
        Select Case L1
            Case 1
                Mt1 = Val(TextBox1.Text)
                Achat(0) = Mt1


            Case 2
                Mt1 = Val(TextBox1.Text)
                Achat(0) = Mt1


            Case 3
                Mt1 = Val(TextBox1.Text)
                Achat(0) = Mt1


            Case 4


                ' Mid counts from 1. With four characters, the first digit selects a fixed set for
                ' slots 1 to 3, plus slot 4 for digits 7 to 9, and the last three digits go to
                ' slot 0. For example, "2345" gives Mt1 = 345 and Mt2 = 2, so Achat(0..3) = 345,
                ' 1000, 550, 450, which makes four rows. A leading 0 sets only slot 0.
                Mt1 = Val(Mid(TextBox1.Text, 2, 3))
                Mt2 = Val(Mid(TextBox1.Text, 1, 1))
                Achat(0) = Mt1

                If Mt2 = 1 Then
                    Achat(1) = 300
                    Achat(2) = 550
                    Achat(3) = 150
                End If

                If Mt2 = 2 Then
                    Achat(1) = 1000
                    Achat(2) = 550
                    Achat(3) = 450
                End If

                If Mt2 = 3 Then
                    Achat(1) = 1000
                    Achat(2) = 1650
                    Achat(3) = 350
                End If

                If Mt2 = 4 Then
                    Achat(1) = 1000
                    Achat(2) = 1650
                    Achat(3) = 1350
                End If

                If Mt2 = 5 Then
                    Achat(1) = 2500
                    Achat(2) = 1400
                    Achat(3) = 1100
                End If

                If Mt2 = 6 Then
                    Achat(1) = 2500
                    Achat(2) = 2400
                    Achat(3) = 1100
                End If

                If Mt2 = 7 Then
                    Achat(1) = 2500
                    Achat(2) = 1400
                    Achat(3) = 2100
                    Achat(4) = 1000
                End If

                If Mt2 = 8 Then
                    Achat(1) = 2500
                    Achat(2) = 1400
                    Achat(3) = 2100
                    Achat(4) = 2000
                End If

                If Mt2 = 9 Then
                    Achat(1) = 3500
                    Achat(2) = 1400
                    Achat(3) = 2100
                    Achat(4) = 2000
                End If
            ' With five characters, the first digit (Mt3) selects slots 5 to 20, the second digit
            ' (Mt2) selects slots 1 to 4, and the last three digits give slot 0. For example,
            ' "93125" gives Mt3 = 9, Mt2 = 3 and Mt1 = 125. That produces Achat(0) = 125, slots 1
            ' to 4 = 1500, 1000, 100, 400, and the sixteen amounts from the Mt3 = 9 block, which
            ' is 21 rows in all.
            Case 5


                Mt1 = Val(Mid(TextBox1.Text, 3, 3))
                Mt2 = Val(Mid(TextBox1.Text, 2, 1))
                Mt3 = Val(Mid(TextBox1.Text, 1, 1))
                Achat(0) = Mt1


                If Mt2 = 1 Then
                    Achat(1) = 500
                    Achat(2) = 100
                    Achat(3) = 150
                    Achat(4) = 250
                End If
                If Mt2 = 2 Then
                    Achat(1) = 200
                    Achat(2) = 450
                    Achat(3) = 550
                    Achat(4) = 800
                End If

                If Mt2 = 3 Then
                    Achat(1) = 1500
                    Achat(2) = 1000
                    Achat(3) = 100
                    Achat(4) = 400
                End If

                If Mt2 = 4 Then
                    Achat(1) = 1000
                    Achat(2) = 1600
                    Achat(3) = 900
                    Achat(4) = 500
                End If

                If Mt2 = 5 Then
                    Achat(1) = 2500
                    Achat(2) = 1500
                    Achat(3) = 400
                    Achat(4) = 600
                End If
                If Mt2 = 6 Then
                    Achat(1) = 2000
                    Achat(2) = 2800
                    Achat(3) = 700
                    Achat(4) = 500
                End If
                If Mt2 = 7 Then
                    Achat(1) = 2800
                    Achat(2) = 1200
                    Achat(3) = 2000
                    Achat(4) = 1000
                End If

                If Mt2 = 8 Then
                    Achat(1) = 2800
                    Achat(2) = 2200
                    Achat(3) = 2000
                    Achat(4) = 1000
                End If

                If Mt2 = 9 Then
                    Achat(1) = 2800
                    Achat(2) = 2200
                    Achat(3) = 2500
                    Achat(4) = 1500
                End If

                If Mt3 = 9 Then
                    Achat(5) = 8000
                    Achat(6) = 4850
                    Achat(7) = 7500
                    Achat(8) = 8100
                    Achat(9) = 7700
                    Achat(10) = 6500
                    Achat(11) = 5500
                    Achat(12) = 6500
                    Achat(13) = 7400
                    Achat(14) = 4800
                    Achat(15) = 2400
                    Achat(16) = 500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 6400
                End If
                If Mt3 = 8 Then
                    Achat(5) = 8000
                    Achat(6) = 850
                    Achat(7) = 7500
                    Achat(8) = 8100
                    Achat(9) = 7700
                    Achat(10) = 6500
                    Achat(11) = 5500
                    Achat(12) = 6500
                    Achat(13) = 7400
                    Achat(14) = 800
                    Achat(15) = 400
                    Achat(16) = 500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 6400
                End If

                If Mt3 = 7 Then
                    Achat(5) = 7000
                    Achat(6) = 850
                    Achat(7) = 7500
                    Achat(8) = 6100
                    Achat(9) = 700
                    Achat(10) = 6500
                    Achat(11) = 5500
                    Achat(12) = 6500
                    Achat(13) = 7400
                    Achat(14) = 800
                    Achat(15) = 400
                    Achat(16) = 500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 6400
                End If
                If Mt3 = 6 Then
                    Achat(5) = 5000
                    Achat(6) = 850
                    Achat(7) = 7500
                    Achat(8) = 8100
                    Achat(9) = 7700
                    Achat(10) = 500
                    Achat(11) = 5500
                    Achat(12) = 600
                    Achat(13) = 2400
                    Achat(14) = 800
                    Achat(15) = 1400
                    Achat(16) = 500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 5300
                End If
                If Mt3 = 5 Then
                    Achat(5) = 5000
                    Achat(6) = 850
                    Achat(7) = 4500
                    Achat(8) = 3100
                    Achat(9) = 700
                    Achat(10) = 3500
                    Achat(11) = 5500
                    Achat(12) = 600
                    Achat(13) = 2400
                    Achat(14) = 800
                    Achat(15) = 1400
                    Achat(16) = 2500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 5300
                End If

                If Mt3 = 4 Then
                    Achat(5) = 2000
                    Achat(6) = 850
                    Achat(7) = 3500
                    Achat(8) = 2100
                    Achat(9) = 700
                    Achat(10) = 3500
                    Achat(11) = 500
                    Achat(12) = 600
                    Achat(13) = 2400
                    Achat(14) = 800
                    Achat(15) = 1400
                    Achat(16) = 2500
                    Achat(17) = 5000
                    Achat(18) = 5800
                    Achat(19) = 3050
                    Achat(20) = 5300
                End If

                If Mt3 = 3 Then
                    Achat(5) = 2000
                    Achat(6) = 850
                    Achat(7) = 500
                    Achat(8) = 2100
                    Achat(9) = 700
                    Achat(10) = 500
                    Achat(11) = 500
                    Achat(12) = 600
                    Achat(13) = 2400
                    Achat(14) = 800
                    Achat(15) = 1400
                    Achat(16) = 500
                    Achat(17) = 5000
                    Achat(18) = 3800
                    Achat(19) = 3050
                    Achat(20) = 5300
                End If
                If Mt3 = 2 Then
                    Achat(5) = 2000
                    Achat(6) = 850
                    Achat(7) = 500
                    Achat(8) = 100
                    Achat(9) = 700
                    Achat(10) = 500
                    Achat(11) = 500
                    Achat(12) = 600
                    Achat(13) = 2400
                    Achat(14) = 800
                    Achat(15) = 400
                    Achat(16) = 500
                    Achat(17) = 3000
                    Achat(18) = 3800
                    Achat(19) = 3050
                    Achat(20) = 300
                End If

                ' When the first digit is 1, only slots 5 to 7 are filled. Slots 8 to 20 stay 0
                ' and are skipped by the write loop.
                If Mt3 = 1 Then
                    Achat(5) = 1000
                    Achat(6) = 4500
                    Achat(7) = 4500
                End If
        End Select
        Mt = 0
        ' The connection opened in Activated is still open at this point. connect closes it and
        ' opens a new one, which the Nbre and TmpAchat commands below then use.
        connect()
        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")


        ' The first row of Nbre supplies the stored Nachat value, and the new numbering starts one
        ' above it. An empty Nbre table makes Rows(0) throw IndexOutOfRangeException before
        ' anything is written. NumBT is an Object, so the + 1 is resolved at run time.
        NumBT = dtt1.Rows(0).Item("Nachat")
        NumBT = NumBT + 1

        sql = "select * from TmpAchat"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' dts is not cleared here. The rows loaded in Activated were removed when that Update
        ' accepted the deletions, so after this Fill the table mirrors what TmpAchat currently
        ' holds.
        dta.Fill(dts, "TmpAchat")
        dtt = dts.Tables("TmpAchat")

        Num1 = ""


        ' Nachat starts equal to NumBT. Both increase by one for every row written, so each row's
        ' integer Opération and Numborderau stay in step with its formatted NumBT text.
        Nachat = NumBT

        Op = 0

        compt1 = 1
        X1 = 1


        Rn = New System.Random()

        now0 = Sw.ElapsedMilliseconds



        ' Goes through all 31 slots in index order, so rows are written in slot order. Slots
        ' holding 0 are skipped, and they advance neither the numbering nor the time.
        For i = 0 To 30
            If Achat(i) > 0 Then

                ' Pads NumBT to five digits after "A" and appends "/" plus the last two digits of
                ' the current year, taken from characters 3 and 4 of Year(Today). For example,
                ' NumBT = 42 gives "A00042/" followed by the year digits. A NumBT of 100000 or
                ' more matches none of the branches, so Num1 keeps its previous value, or "" for
                ' the first row.
                If NumBT < 10 Then

                    Num1 = "A0000" & NumBT & "/" & Mid(Year(Today), 3, 2)
                End If
                If NumBT >= 10 And NumBT < 100 Then

                    Num1 = "A000" & NumBT & "/" & Mid(Year(Today), 3, 2)
                End If
                If NumBT >= 100 And NumBT < 1000 Then

                    Num1 = "A00" & NumBT & "/" & Mid(Year(Today), 3, 2)
                End If
                If NumBT >= 1000 And NumBT < 10000 Then

                    Num1 = "A0" & NumBT & "/" & Mid(Year(Today), 3, 2)
                End If

                If NumBT >= 10000 And NumBT < 100000 Then

                    Num1 = "A" & NumBT & "/" & Mid(Year(Today), 3, 2)
                End If


                ' Advancing only inside the positive-amount branch keeps the numbers contiguous.
                ' If Achat holds amounts in slots 0, 1 and 2 and NumBT starts at 42, the rows get
                ' A00042, A00043 and A00044.
                NumBT = NumBT + 1


                dtr = dts.Tables("TmpAchat").NewRow


                dtr.Item("Numborderau") = Nachat
                dtr.Item("NumBT") = Num1

                dtr.Item("Opération") = Nachat
                dtr.Item("Ordre") = 0
                ' CodeD, Cédants, Err, DateO and NatureDevise are fixed for every generated row.
                ' Ordre is always 0, and the remaining text columns are set to "".
                dtr.Item("CodeD") = "EUR"
                dtr.Item("NatDotation") = ""
                dtr.Item("Cédants") = "MR"
                dtr.Item("Codecedant") = ""
                dtr.Item("NatureMR") = ""
                dtr.Item("Err") = False
                dtr.Item("DateO") = Today
                dtr.Item("NatureDevise") = "1 Euro"

                H4 = TimeSerial(H1, minute1, (second1 + (2 * now0 / 50)))
                If minute1 + 5 * now0 + 13 = 60 Then
                    now0 = 0
                End If
                now0 = Sw.ElapsedMilliseconds
                cd1 = 13
                H4 = TimeSerial(H1, minute1 + cd1 + i, (second1 + (2 * now0 / 100)))
                ' Heure is stepped forward by 11 minutes for each row written. Because ch1 is
                ' overwritten, the offsets accumulate: a DateTimePicker1 value of 09:00 gives
                ' 09:11, 09:22 and 09:33 for the first three rows.
                Ch2 = DateAdd("n", 11, ch1)
                ch1 = Ch2
                dtr.Item("Heure") = Ch2

                dtr.Item("MontantAcheté") = Achat(i)
                ' Val reads only a period as the decimal separator. "10.5" gives 10.5, but "10,5"
                ' stops at the comma and gives 10. ContreValDH is the amount times the rate, so
                ' 1000 at 10.5 is stored as 10500.
                dtr.Item("CoursAppliqué") = Val(TextBox2.Text)
                dtr.Item("ContreValDH") = Achat(i) * Val(TextBox2.Text)
                Nachat = Nachat + 1
                dts.Tables("TmpAchat").Rows.Add(dtr)
            End If
            ' This runs on every pass, including passes over zero slots. Each Update inserts only
            ' the rows added since the previous call, because accepted rows are no longer Added.
            ' As a result, rows already sent are not inserted again if a later insert fails.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "TmpAchat")

        Next

        ' An empty row is always appended after the generated rows. All its columns hold their
        ' defaults or DBNull, so this insert succeeds only if TmpAchat allows nulls in every
        ' column without a default.
        dtr = dts.Tables("TmpAchat").NewRow
        dts.Tables("TmpAchat").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "TmpAchat")

        dts1.Clear()
        connect()
        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")

        dts1.Clear()


        For v = 0 To 30
            Mt = Mt + Achat(v)
        Next

        Sw.Stop()
        ' Clearing the text boxes raises their TextChanged handlers with empty text. Those
        ' handlers never disable Button1, so it stays enabled until the next Activated event.
        TextBox1.Text = ""
        TextBox2.Text = ""

        ' Show does not wait for FJournal to close, so deconnect runs straight away and closes cnx
        ' while FJournal is open. When Form1 is activated again, its Activated handler deletes the
        ' rows of TmpAchat.
        FJournal.Show()
        deconnect()
    End Sub
    ''' <summary>
    ''' Clears dts and dts1, closes cnx and sets it to Nothing. Because of that, the next connect
    ''' skips its Close call and only opens a new connection. Calling deconnect a second time
    ''' without a connect in between throws, because cnx.Close is then called on Nothing.
    ''' </summary>
    Public Sub deconnect()

        dts.Clear()
        dts1.Clear()
        cnx.Close()
        cnx = Nothing
    End Sub

    ''' <summary>
    ''' Achat here is a local array of Object with slots 0 to 30. It is discarded on return, so the
    ''' only state vv leaves behind is Mt1 to Mt4. The first block of tests uses the Mt2 and Mt3
    ''' values already stored in the fields. The field values are replaced only at the re-parse
    ''' further down.
    ''' </summary>
    Public Sub vv()

        Dim Achat(0 To 30)

        ' Each block needs Mt2 > 0 and fills slots 5 to 20 by the stored Mt3 digit, using the same
        ' amounts as Case 5 in Button1_Click.
        If Mt3 = 9 And Mt2 > 0 Then

            Achat(5) = 8000
            Achat(6) = 4850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 4800
            Achat(15) = 2400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If
        If Mt3 = 8 And Mt2 > 0 Then

            Achat(5) = 8000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If

        If Mt3 = 7 And Mt2 > 0 Then

            Achat(5) = 7000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 6100
            Achat(9) = 700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If
        If Mt3 = 6 And Mt2 > 0 Then
            Achat(5) = 5000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 500
            Achat(11) = 5500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300

        End If
        If Mt3 = 5 And Mt2 > 0 Then
            Achat(5) = 5000
            Achat(6) = 850
            Achat(7) = 4500
            Achat(8) = 3100
            Achat(9) = 700
            Achat(10) = 3500
            Achat(11) = 5500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 2500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300

        End If

        If Mt3 = 4 And Mt2 > 0 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 3500
            Achat(8) = 2100
            Achat(9) = 700
            Achat(10) = 3500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 2500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300
        End If

        If Mt3 = 3 And Mt2 > 0 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 500
            Achat(8) = 2100
            Achat(9) = 700
            Achat(10) = 500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 3800
            Achat(19) = 3050
            Achat(20) = 5300
        End If
        If Mt3 = 2 And Mt2 > 0 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 500
            Achat(8) = 100
            Achat(9) = 700
            Achat(10) = 500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 3000
            Achat(18) = 3800
            Achat(19) = 3050
            Achat(20) = 300
        End If

        ' This branch is reached only when Mt2 is 0. Mt3 is matched against multiples of ten from
        ' 10 to 90, and slots 1 to 4 are filled, with slots 5 to 8 also filled for 40 and 50. Any
        ' other value of Mt3 leaves these slots unchanged.
        If (Mt3 > 0 And Mt2 = 0) Then
            If Mt3 = 10 Then
                Achat(1) = 5000
                Achat(2) = 1000
                Achat(3) = 1500
                Achat(4) = 2500
            End If
            If Mt3 = 20 Then
                Achat(1) = 2000
                Achat(2) = 4500
                Achat(3) = 5500
                Achat(4) = 8000
            End If
            If Mt3 = 30 Then
                Achat(1) = 8500
                Achat(2) = 6000
                Achat(3) = 7500
                Achat(4) = 8000
            End If
            If Mt3 = 40 Then
                Achat(1) = 8500
                Achat(2) = 6000
                Achat(3) = 7500
                Achat(4) = 8000
                Achat(5) = 1000
                Achat(6) = 6000
                Achat(7) = 2000
                Achat(8) = 1000
            End If
            If Mt3 = 50 Then
                Achat(1) = 8500
                Achat(2) = 6000
                Achat(3) = 7500
                Achat(4) = 8000
                Achat(5) = 7000
                Achat(6) = 6000
                Achat(7) = 5000
                Achat(8) = 1000
            End If
            If Mt3 = 60 Then
                Achat(1) = 2000
                Achat(2) = 2800
                Achat(3) = 700
                Achat(4) = 500
            End If

            If Mt3 = 70 Then
                Achat(1) = 2800
                Achat(2) = 1200
                Achat(3) = 2000
                Achat(4) = 1000
            End If
            If Mt3 = 80 Then
                Achat(1) = 2800
                Achat(2) = 2200
                Achat(3) = 2000
                Achat(4) = 1000
            End If

            If Mt3 = 90 Then
                Achat(1) = 2800
                Achat(2) = 2200
                Achat(3) = 2500
                Achat(4) = 1500
            End If
        End If

        ' Re-parses TextBox1 as a six-character code: Mt4 = character 1, Mt3 = characters 2 and 3,
        ' Mt2 = character 3, and Mt1 = characters 4 to 6. For example, "123456" gives Mt4 = 1, Mt3
        ' = 23, Mt2 = 3 and Mt1 = 456. Character 3 therefore counts in both Mt3 and Mt2.
        Mt1 = Val(Mid(TextBox1.Text, 4, 3))
        Mt2 = Val(Mid(TextBox1.Text, 3, 1))
        Mt3 = Val(Mid(TextBox1.Text, 2, 2))
        Mt4 = Val(Mid(TextBox1.Text, 1, 1))
        Achat(0) = Mt1

        ' These amounts for slots 1 to 4 differ from the Mt2 sets in Button1_Click. Blocks that
        ' run later overwrite slots set by earlier ones.
        If Mt2 = 1 Then
            Achat(1) = 750
            Achat(2) = 100
            Achat(3) = 150
        End If
        If Mt2 = 2 Then
            Achat(1) = 1000
            Achat(2) = 1450
            Achat(3) = 550
        End If

        If Mt2 = 3 Then
            Achat(1) = 1500
            Achat(2) = 1400
            Achat(3) = 100
        End If

        If Mt2 = 4 Then
            Achat(1) = 1500
            Achat(2) = 1600
            Achat(3) = 900
        End If
        If Mt2 = 5 Then
            Achat(1) = 2500
            Achat(2) = 1500
            Achat(3) = 400
            Achat(4) = 600
        End If
        If Mt2 = 6 Then
            Achat(1) = 2500
            Achat(2) = 2800
            Achat(3) = 700
            Achat(4) = 1000
        End If
        If Mt2 = 7 Then
            Achat(1) = 2800
            Achat(2) = 1200
            Achat(3) = 2000
            Achat(4) = 1000
        End If
        If Mt2 = 8 Then
            Achat(1) = 2800
            Achat(2) = 2200
            Achat(3) = 2000
            Achat(4) = 1000
        End If

        If Mt2 = 9 Then
            Achat(1) = 2800
            Achat(2) = 2200
            Achat(3) = 2500
            Achat(4) = 1500
        End If

        ' When Mt3 is 1, slots 5 to 7 are set here, then overwritten by the later Mt3 = 1 block,
        ' which fills slots 5 to 20. The later block is the one that remains.
        If Mt3 = 1 Then
            Achat(5) = 2000
            Achat(6) = 3500
            Achat(7) = 4500
        End If
        If Mt3 = 9 Then

            Achat(5) = 8000
            Achat(6) = 4850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 4800
            Achat(15) = 2400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If
        If Mt3 = 8 Then

            Achat(5) = 8000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If

        If Mt3 = 7 Then

            Achat(5) = 7000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If
        If Mt3 = 6 Then
            Achat(5) = 5000
            Achat(6) = 850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 500
            Achat(11) = 5500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300

        End If
        If Mt3 = 5 Then
            Achat(5) = 5000
            Achat(6) = 850
            Achat(7) = 4500
            Achat(8) = 3100
            Achat(9) = 700
            Achat(10) = 3500
            Achat(11) = 5500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 2500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300

        End If

        If Mt3 = 4 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 3500
            Achat(8) = 2100
            Achat(9) = 700
            Achat(10) = 3500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 2500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 5300

        End If

        If Mt3 = 3 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 500
            Achat(8) = 2100
            Achat(9) = 700
            Achat(10) = 500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 1400
            Achat(16) = 500
            Achat(17) = 5000
            Achat(18) = 3800
            Achat(19) = 3050
            Achat(20) = 5300
        End If
        If Mt3 = 2 Then
            Achat(5) = 2000
            Achat(6) = 850
            Achat(7) = 500
            Achat(8) = 100
            Achat(9) = 700
            Achat(10) = 500
            Achat(11) = 500
            Achat(12) = 600
            Achat(13) = 2400
            Achat(14) = 800
            Achat(15) = 400
            Achat(16) = 500
            Achat(17) = 3000
            Achat(18) = 3800
            Achat(19) = 3050
            Achat(20) = 300
        End If

        If Mt3 = 1 Then
            Achat(5) = 8000
            Achat(6) = 4850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 5500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 4800
            Achat(15) = 5400
            Achat(16) = 7500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3050
            Achat(20) = 6400

        End If

        ' When Mt4 is 2, every slot from 5 to 30 is filled, replacing whatever the Mt3 blocks
        ' wrote to slots 5 to 20. This is the only code that sets slots 21 to 30.
        If Mt4 = 2 Then
            Achat(5) = 8000
            Achat(6) = 7850
            Achat(7) = 7500
            Achat(8) = 8100
            Achat(9) = 7700
            Achat(10) = 6500
            Achat(11) = 8500
            Achat(12) = 6500
            Achat(13) = 7400
            Achat(14) = 8800
            Achat(15) = 8400
            Achat(16) = 7500
            Achat(17) = 5000
            Achat(18) = 5800
            Achat(19) = 3450
            Achat(20) = 6400
            Achat(21) = 8000
            Achat(22) = 4850
            Achat(23) = 7500
            Achat(24) = 8100
            Achat(25) = 7700
            Achat(26) = 6500
            Achat(27) = 5500
            Achat(28) = 6500
            Achat(29) = 7400
            Achat(30) = 4800

        End If


    End Sub


    ''' <summary>
    ''' A value above 100000 clears the box and shows a message. Clearing raises this handler once
    ''' more with empty text, where Val gives 0, so the handler does not loop. The cap allows any
    ''' code of five or fewer digits, and "100000" itself is accepted.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If Val(TextBox1.Text) > 100000 Then
            TextBox1.Text = ""
            MsgBox("Nombre plus grand !!")
        End If

        ' Button1 is enabled only when both boxes contain text. Neither handler ever disables it.
        If TextBox1.Text <> "" And TextBox2.Text <> "" Then
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the enabling rule in TextBox1_TextChanged, so the order in which the two boxes are
    ''' filled does not matter.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If TextBox1.Text <> "" And TextBox2.Text <> "" Then
            Button1.Enabled = True
        End If
    End Sub


End Class
