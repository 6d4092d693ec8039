' Numbers purchase slips for the FAchat form. The next number comes from the nachat counter in the
' Nbre table and is formatted into a label starting with A and ending with a two-digit year
' suffix. verifO renumbers today's Achat rows one after another and writes the last number back to
' Nbre, which keeps the counter that initAch reads in step with the stored slips. Both methods
' share the form's connection and its adapter, dataset and counter fields. pdfI prints a PDF kept
' beside the executable.
Imports System.Data.OleDb
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Sub pdfI()

        Dim processStartInfo1 As New System.Diagnostics.ProcessStartInfo()
        processStartInfo1.UseShellExecute = True
        processStartInfo1.Verb = "print"
        processStartInfo1.WindowStyle = ProcessWindowStyle.Hidden

        ' The printer chosen in PrintDialog1 is passed as the argument to the shell print verb,
        ' and the hidden window style keeps a viewer from showing.
        processStartInfo1.Arguments = PrintDialog1.PrinterSettings.PrinterName.ToString()

        ' BPA.pdf is looked up in the application's startup folder.
        processStartInfo1.FileName = Application.StartupPath + "\BPA.pdf"
        System.Diagnostics.Process.Start(processStartInfo1)
        processStartInfo1.UseShellExecute = False
        processStartInfo1 = Nothing
    End Sub
    ''' <summary>
    ''' Renumbers today's purchase slips in the order they were made, writes them back, then records
    ''' the last number used in Nbre. With no purchase today, nothing is renumbered and the stored
    ''' counter is left as is.
    ''' </summary>
    Sub verifO()

        On Error GoTo ErrVerif

        xdat1 = Today

        ' Rows match when the date part of DateO equals today. They are ordered by heure so the
        ' numbers follow the time each purchase was made. The date goes into the SQL text in the
        ' current culture's format.
        sql = "select * from Achat where datevalue(DateO)= '" & CDate(Format(xdat1, "dd/MM/yyyy")) & "' order by heure"

        ' Clearing dts first keeps rows from earlier fills out of today's Achat table.
        dts.Clear()

        cmd = New OleDbCommand(sql)
        'Declaration de l'adapteur

        dta = New OleDbDataAdapter(cmd)


        cmd.Connection = cnx

        dta.Fill(dts, "Achat")

        dtt = dts.Tables("Achat")

        Dim nb1 As Object = dtt.Rows.Count
        ' With no purchase today, the method stops before it touches Achat or Nbre.
        If nb1 = 0 Then Exit Sub

        ' Numbering starts from the first slip's stored number, so that slip keeps its number and
        ' each later slip follows it. For example, a first row of 42 with three rows gives 42, 43
        ' and 44.
        numbon = dtt.Rows(0).Item("NumBorderau")

        For n As Integer = 0 To dtt.Rows.Count - 1

            dtt.Rows(n)("NumBorderau") = numbon

            ' The slip label is "A", the number padded to five digits, "/" and the last two digits
            ' of the current year. For example, 42 gives A00042 followed by the year suffix. From
            ' 10000 up, the number is written without padding.
            If numbon < 10 Then
                NumBT = "A0000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 10 And numbon < 100 Then
                NumBT = "A000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 100 And numbon < 1000 Then
                NumBT = "A00" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 1000 And numbon < 10000 Then
                NumBT = "A0" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 10000 Then
                NumBT = "A" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If


            dtt.Rows(n)("NumBT") = NumBT
            numbon = numbon + 1
        Next


        cmdb1 = New OleDbCommandBuilder(dta1)

        ' The command builder creates dta's update commands from its select, and dta.Update needs
        ' them to write the changed rows back.
        cmdb = New OleDbCommandBuilder(dta)


        ' Achat is saved before Nbre. If a later step fails, the renumbered slips stay saved and
        ' the counter keeps its old value, and the error is only shown in a message box.
        dta.Update(dts, "Achat")

        dts1.Clear()
        sql = "select * from Nbre"


        cmd1 = New OleDbCommand(sql)
        'Declaration de l'adapteur

        dta1 = New OleDbDataAdapter(cmd1)


        cmd1.Connection = cnx

        dta1.Fill(dts1, "Nbre")


        dtt1 = dts1.Tables("Nbre")
        ' After the loop, numbon is one past the last slip, so numbon - 1 is the last number used.
        ' In the example above, 44 is stored. Only the first Nbre row is written.
        dtt1.Rows(0)("nachat") = numbon - 1
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")

        dts1.Clear()
        Exit Sub
ErrVerif:
        MsgBox(Err.Description)
    End Sub
    Sub initAch()


        connect17()

        ' The setup below runs only when passG is True.
        If passG = True Then


            My.Forms.FMenu.tmpA()
            sql = "select * from tmpachat order by ordre"


            cmd = New OleDbCommand(sql)
            'Declaration de l'adapteur

            dta = New OleDbDataAdapter(cmd)


            cmd.Connection = cnx

            dta.Fill(dts, "tmpachat")

            dtt = dts.Tables("tmpachat")

            nb1 = dtt.Rows.Count

            sql = "select * from Nbre"


            cmd1 = New OleDbCommand(sql)
            'Declaration de l'adapteur

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")


            dtt1 = dts1.Tables("Nbre")
            numbon = dtt1.Rows(0)("nachat")

            ' The next slip takes the counter plus one. With nachat at 44, the new slip is 45,
            ' labelled A00045 followed by the year suffix.
            numbon = numbon + 1


            If numbon < 10 Then
                NumBT = "A0000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 10 And numbon < 100 Then
                NumBT = "A000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 100 And numbon < 1000 Then
                NumBT = "A00" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 1000 And numbon < 10000 Then
                NumBT = "A0" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If
            If numbon >= 10000 Then
                NumBT = "A" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
            End If

            NumBorderauTextBox.Text = NumBT


            Button1.Enabled = False
            TextBox1.Text = NumBT


            Timer1.Enabled = True
            TDate.Text = Now

            RB1.Checked = True

            DeviseBindingSource.Sort = "Ordre"

            AchatDataGridView.Refresh()

            Button1.Enabled = False
            Button2.Enabled = False
            NatureDeviseTextBox.Text = ""
            NatureDeviseTextBox.Text = "1 Euro"
            ' The slip number box ends up with the plain number, while TextBox1 keeps the
            ' formatted label.
            NumBorderauTextBox.Text = numbon
            MontantAchetéTextBox.Text = ""
            GroupBox3.Visible = True

            TPays.Text = ""


            If defClient = "MR" Then
                RMR.Checked = True
            End If
            If defClient = "MRE" Then
                RMRE.Checked = True
                CPays.Text = defpays
                TPays.Text = defpays

            End If
            ' RAutre is checked after the defClient choices, whatever they set.
            RAutre.Checked = True
            Button2.Visible = False

            DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)

            ' Per-slip counters, totals and identifiers are reset so the new slip starts empty.
            xnbre = 0
            totD = 0
            xnbre = 0
            nb3 = 0
            Me.xident = ""
            TIdentifiant.Text = ""
            CIdentifiant.Text = ""
            xordre = 0
            xadresse = ""
            PièceTextBox.Text = ""
            ClientTextBox.Text = ""
            TAdresseC.Text = ""
            CDevise.Text = ""
            TIdentifiant.Text = ""
            CIdentifiant.Text = ""
            RCais1.Checked = True

        End If

        ' RCais1 is selected on both paths, including when passG is False.
        RCais1.Checked = True

    End Sub

    Sub importer()
    End Sub

End Class
