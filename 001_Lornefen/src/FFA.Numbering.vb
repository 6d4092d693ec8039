' Prints a PDF to the printer chosen in PrintDialog1, and renumbers today's purchase rows. verifO
' loads today's Achat rows and gives them consecutive numbers, starting from the first row's
' NumBorderau. It saves each number and its formatted code, then stores the last number used in
' Nbre. Both steps share the class's connection cnx and its dataset and adapter fields.
Imports System.Data.OleDb
Partial Public Class FFA
    Inherits System.Windows.Forms.Form

    Protected WithEvents TDate As System.Windows.Forms.TextBox
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox

    Sub pdfI()
        Dim prt As New System.Diagnostics.ProcessStartInfo
        prt.UseShellExecute = True
        prt.Verb = "printto"
        prt.WindowStyle = ProcessWindowStyle.Hidden
        ' The quotes keep a printer name with spaces as one argument to the shell "printto" verb.
        prt.Arguments = Chr(34) & PrintDialog1.PrinterSettings.PrinterName.ToString & Chr(34)
        prt.FileName = Application.StartupPath & "\" & "BPA.pdf"
        System.Diagnostics.Process.Start(prt)
        prt.UseShellExecute = False
        prt = Nothing

    End Sub

    Sub verifO()
        ' Any failure from here on is skipped, and the next statement runs.
        On Error Resume Next
        xdat1 = Today()

        sql = "select * from Achat where datevalue(DateO)= '" & CDate(Format(xdat1, "dd/MM/yyyy")) & "'"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        Dim dttr As Object = dtt.Rows.Count
        If dtt Is Nothing OrElse dtt.Rows.Count = 0 Then Exit Sub
        numbon = dtt.Rows(0).Item("NumBorderau")
        For k = 0 To dtt.Rows.Count - 1
            dtt.Rows(k).Item("NumBorderau") = numbon

            ' Zero-padding keeps five digits, and Mid takes the year's last two digits; for
            ' example, 42 becomes "A00042/24".
            If numbon < 10 Then NumBT = "A0000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10 And numbon < 100 Then NumBT = "A000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 100 And numbon < 1000 Then NumBT = "A00" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 1000 And numbon < 10000 Then NumBT = "A0" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10000 And numbon < 100000 Then NumBT = "A" & numbon & "/" & Mid(Year(Today), 3, 2)


            dtt.Rows(k).Item("NumBT") = NumBT
            numbon = numbon + 1


        Next k
        ' The builder creates the update command from the select, so Update can write the changed
        ' rows back.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Achat")
        dts1.Clear()

        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")


        ' numbon has already moved one past the last row, so subtracting one stores the last
        ' number assigned.
        dtt1.Rows(0).Item("nachat") = numbon - 1

        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")
        dts1.Clear()

    End Sub


End Class
