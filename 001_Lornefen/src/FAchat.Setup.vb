Imports System.Data.OleDb

Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It fills the bound devise table, then reuses the shared dts1,
    ''' cmd1, dta1 and cnx objects to load currency names into CDevise and country names into CPays,
    ''' each in the order given by its query. It finishes with CB2B unchecked and RCais1 checked.
    ''' </summary>
    Private Sub FAchat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This typed-dataset fill is separate from the dts1 queries below and does not feed the
        ' two combo boxes.
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        passG = True
        sql = "select * from devise order by ordre"
        ' dts1 is shared by every lookup on this form, so it is cleared before each fill.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            ' The currency with ordre 20 is left out of the list.
            If dtt1.Rows(i)("ordre") <> 20 Then
                CDevise.Items.Add(dtt1.Rows(i)("Devise"))
            End If
        Next
        sql = "select * from Pays order by pays"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Pays")
        dtt1 = dts1.Tables("Pays")
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            CPays.Items.Add(dtt1.Rows(i)("pays"))
        Next
        CB2B.Checked = False
        dts1.Clear()
        RCais1.Checked = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TDate holds Now as text in the current culture's format, and Impach later reads the date
        ' and time back out of that text.
        TDate.Text = Now
    End Sub

    ''' <summary>
    ''' Each change to the text, keystroke by keystroke, runs the full devise query again. While a
    ''' name is half typed, for example "EU" on the way to "EUR", no row usually matches, so the
    ''' displayed rate and order still show the last matched currency.
    ''' </summary>
    Private Sub NatureDeviseTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        Dim i

        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        ' xdevise takes the typed text even when no row matches it.
        xdevise = NatureDeviseTextBox.Text
        For i = 0 To nb1 - 1
            ' The first row whose name matches wins. If nothing matches, xcours, xcodeD and xordre
            ' keep the values from the previous currency.
            If dtt1.Rows(i)("Devise") = xdevise Then
                ' The rate shown is taken from the AchatClientèle column of the matching row.
                xcours = dtt1.Rows(i)("AchatClientèle")
                xcodeD = dtt1.Rows(i)("Code")
                xordre = dtt1.Rows(i)("Ordre")
                Exit For
            End If
        Next
        CoursAppliquéTextBox.Text = xcours
        TextBox2.Text = xordre
    End Sub

    ''' <summary>
    ''' Keys.Decimal is only the numeric-keypad decimal key, so a period or comma typed on the main
    ''' keyboard still reaches the box.
    ''' </summary>
    Private Sub MontantAchetéTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MontantAchetéTextBox.KeyDown
        ' si la touche saisie est la touche décimale
        If e.KeyCode = Keys.Decimal Then
            'suppression d'affichage du caractère tapé
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub MontantAchetéTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MontantAchetéTextBox.KeyPress

    End Sub

    ''' <summary>
    ''' Opens Achatvente.xlsx from the startup folder in a hidden Excel instance and writes text
    ''' into fixed cells of its Achat sheet. That text comes from module-level values and this
    ''' form's controls, so those values must already be set before the call. The sheet is then
    ''' printed and the workbook closed.
    ''' </summary>
    Public Sub Impach()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        xlApp = New Microsoft.Office.Interop.Excel.Application
        xlApp.Visible = False
        xlApp.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
        xlSheet = xlApp.ActiveWorkbook.Worksheets("Achat")
        Dim xlCell As Object = xlSheet.Range("A1").Value
        xlSheet.Range("A5").Value = " Dénomination: " & xEtablis
        xlSheet.Range("A6").Value = " Identifiant:" & codEtablis
        xlSheet.Range("A7").Value = " Adresse: " & AdressEtab
        ' The time is cut from characters 12 to 19 of the text written by Now, which assumes a
        ' "dd/MM/yyyy HH:mm:ss" layout.
        xlSheet.Range("A9").Value = "N°: " & TextBox1.Text & "  Date: " & Mid(DateValue(TDate.Text), 1, 10) & "  Heure: " & Mid(TDate.Text, 12, 8)
        xlSheet.Range("A10").Value = "INFORMATION CLIENT"
        ' If neither person-type option is checked, A11 keeps whatever the template already holds.
        If RPerson1.Checked = True Then
            xlSheet.Range("A11").Value = "Personne Physique:  X  Personne morale: "
        End If
        If RPerson2.Checked = True Then
            xlSheet.Range("A11").Value = "Personne Physique:    Personne morale:  X  "
        End If
        xlSheet.Range("A12").Value = "Qualité du cédant:" & xcode

        xlSheet.Range("A13").Value = "IDENTIFICATION CLIENT"
        xlSheet.Range("A14").Value = " Nom et Prénom ou Raison Sociale: " & ClientTextBox.Text

        xlSheet.Range("A15").Value = " Adresse: " & xadresse
        ' Only the first 12 characters of the identity paper number are printed.
        xlSheet.Range("A16").Value = " Numéro du passeport: " & Mid(PièceTextBox.Text, 1, 12)

        xlSheet.Range("A17").Value = " Identifiant : " & CIdentifiant.Text & " Numéro d'identification: " & TIdentifiant.Text


        xlSheet.Range("A18").Value = " INFORMATION OPERATION"
        xlSheet.Range("A19").Value = " Nature de l’Opération: " & xNatureMR


        xlSheet.Range("A22").Value = NatureDeviseTextBox.Text
        ' Val reads only a leading number with a period as its decimal separator. For example,
        ' "1,5" becomes 1 and "1.5" becomes 1.5.
        xlSheet.Range("D22").Value = Val(MontantAchetéTextBox.Text)
        ' The rate written here is xcours1, not the xcours value that the currency text-change
        ' handler sets.
        xlSheet.Range("E22").Value = xcours1
        xlSheet.Range("F22").Value = Val(ContreValDHTextBox.Text)
        ' The same contre-value is written to both F22 and F23.
        xlSheet.Range("F23").Value = Val(ContreValDHTextBox.Text)
        xlSheet.Range("C24").Value = "- N° de la déclaration douanière d’importation." & TNDDI.Text
        xlSheet.Range("C25").Value = "Cachet et Signature de point de change"
        xlSheet.Range("A34").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
        xlSheet.Range("A35").Value = "Num d'autorisation de l'office des changes: " & codEtablis
        xlSheet.Range("A36").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
        xlSheet.Range("A37").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE
        ' One copy of the sheet is printed.
        xlSheet.PrintOut(, , 1)
        ' Alerts are turned off before closing so Excel does not stop to ask about saving the
        ' template.
        xlApp.DisplayAlerts = False

        xlApp.Workbooks.Application.SaveWorkspace()
        xlApp.Workbooks.Close()
        xlApp.Application.Quit()
        Dim objExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        If objExcel IsNot Nothing Then objExcel.Quit()
    End Sub
End Class
