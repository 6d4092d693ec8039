' Fills the "Vente" sheet of an Excel template with data from the tmpvente table, prints it as a
' sale slip, and keeps the form's client-category and country state in step with the user's
' choices. ImpVente reads tmpvente through the shared connection cnx and the shared sql, cmd, dta,
' dts and dtt objects. It writes establishment, client and operation text into fixed cells, stacks
' the currency lines into one cell, totals them, prints, and closes Excel without saving. The
' radio handlers set the shared xdotation, xcedant and xcodDot. Choosing a country in CPays fills
' TPays, whose handler looks up xcodpays. Aprc opens a PDF from the startup folder.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Partial Public Class FVente
    Inherits System.Windows.Forms.Form

    Public NumBT As String

    Public Sub VentB22()

    End Sub

    Sub Aprc()

        On Error Resume Next
        Dim myProcessInfo As New ProcessStartInfo

        Dim myProcess As New Process
        Dim FileName As String
        FileName = myProcess.StartInfo.FileName

        With myProcessInfo
            .UseShellExecute = True
            .FileName = Application.StartupPath + "\BPVE.pdf"
            .Arguments = Application.StartupPath + "\BPVE.pdf"
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With

        ' Process.Start receives only the path string, so the PDF opens in whatever program the
        ' shell associates with .pdf, and the settings in myProcessInfo are not passed to it.
        myProcess = Process.Start(myProcessInfo.FileName)
        FileName = myProcess.StandardOutput.ReadToEnd()
        myProcess.WaitForExit()

    End Sub

    Sub ImpVente()
        ' Any failing statement is skipped and the next one runs. A missing column or sheet
        ' therefore leaves its cell with the template's value and raises no error.
        On Error Resume Next
        Dim i As Integer


        Dim appXL As Excel.Application
        Dim wbXL As Excel.Workbook
        Dim shXL As Excel.Worksheet
        appXL = New Excel.Application

        appXL.Visible = False
        appXL.Workbooks.Open(Application.StartupPath + "\Achatvente.xlsx")
        shXL = appXL.ActiveWorkbook.Worksheets("Vente")

        sql = "select * from tmpvente order by ordre"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Rows come in "ordre" order, which is the order the currency lines appear in the stacked
        ' cells below.
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")

        appXL.Visible = False
        appXL.Workbooks.Open(Application.StartupPath + "\Achatvente.xlsx")
        shXL = appXL.ActiveWorkbook.Worksheets("Vente")
        Dim Mnt As Double
        Mnt = 0
        Dim bo As Boolean
        bo = True
        ' Every row rewrites the same header and client cells, so these cells end up holding the
        ' values from the last row. Only the currency columns and the total collect data from
        ' every row.
        For i = 0 To dtt.Rows.Count - 1
            If bo = True Then
                shXL.Range("A5").Value = " Dénomination: " & xEtablis
                shXL.Range("A6").Value = " Identifiant: " & codEtablis
            Else
                shXL.Range("A5").Value = " Dénomination: " & xEtablis & " Identifiant: " & codEtablis
            End If
            shXL.Range("A7").Value = " Adresse: " & AdressEtab

            ' Mid keeps the 8 characters from position 12 of Heure. For a value laid out as a
            ' ten-character date, a space, then hh:mm:ss, that is just the time.
            shXL.Range("A9").Value = "Référence Bordereau N°: " & _
                                      dtt.Rows(i).Item("NumBT") & "  Date: " & _
                                      dtt.Rows(i).Item("DateO") & "  Heure: " & _
                                      Mid(dtt.Rows(i).Item("Heure"), 12, 8)

            shXL.Range("A10").Value = "INFORMATION CLIENT"

            ' If neither person-type button is checked, A11 keeps whatever the template holds.
            If RPerson1.Checked = True Then _
                 shXL.Range("A11").Value = "Personne Physique:  X  Personne morale: "
            If RPerson2.Checked = True Then _
                 shXL.Range("A11").Value = "Personne Physique:    Personne morale:  X  "

            shXL.Range("A12").Value = "Qualité du bénéficiaire:  " & dtt.Rows(i).Item("Cédants")

            shXL.Range("A13").Value = "IDENTIFICATION CLIENT"

            shXL.Range("A14").Value = "  Nom et Prénom ou Raison Sociale: " & dtt.Rows(i).Item("Client")
            shXL.Range("A15").Value = " Adresse: " & dtt.Rows(i).Item("Adresse")
            shXL.Range("A16").Value = " Passeport: " & dtt.Rows(i).Item("Pièce") & _
                                      "  CIN: " & dtt.Rows(i).Item("CNI")


            shXL.Range("A17").Value = " INFORMATION OPERATION"

            shXL.Range("A18").Value = " Nature de l’Opération: " & dtt.Rows(i).Item("NatDotation")

            shXL.Range("A19").Value = " Justificatif du Rachat: "
            shXL.Range("A20").Value = " Numéro du justificatif: "
            n3 = 0
            ' The first row replaces the cells' template contents. Each later row appends a line
            ' feed (Chr(10)) and its value, so each cell ends up as one multi-line column. For
            ' example, currencies A and B end up as "A", a line break, then "B" in A23.
            If i = 0 Then
                shXL.Range("A23").Value = dtt.Rows(0).Item("NatureDevise")
                shXL.Range("D23").Value = dtt.Rows(0).Item("MontantVendu")
                shXL.Range("E23").Value = dtt.Rows(0).Item("CoursAppliqué")
                shXL.Range("F23").Value = dtt.Rows(0).Item("ContreValDH")


            Else
                If i >= 1 Then
                    shXL.Range("A23").Value = shXL.Range("A23").Value & Chr(10) & dtt.Rows(i).Item("NatureDevise")
                    shXL.Range("D23").Value = shXL.Range("D23").Value & Chr(10) & dtt.Rows(i).Item("MontantVendu")
                    shXL.Range("E23").Value = shXL.Range("E23").Value & Chr(10) & dtt.Rows(i).Item("CoursAppliqué")
                    shXL.Range("F23").Value = shXL.Range("F23").Value & Chr(10) & dtt.Rows(i).Item("ContreValDH")


                End If
            End If
            ' Item returns Object, so this sum depends on late conversion to Double. For example,
            ' rows with 1000 and 500.5 give 1500.5 in F24.
            Mnt += dtt.Rows(i).Item("ContreValDH")
        Next
        shXL.Range("F24").Value = Mnt

        shXL.Range("C25").Value = "Cachet et Signature de point de change"

        shXL.Range("A32").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
        shXL.Range("A33").Value = "Num d'autorisation de l'office des changes: " & codEtablis
        shXL.Range("A34").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
        shXL.Range("A35").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE & "    " & xutilis
        ' Nothing is printed when NbreB is anything other than 1 or 2.
        If NbreB = 2 Then shXL.PrintOut(Copies:=2)
        If NbreB = 1 Then shXL.PrintOut(Copies:=1)
        ' With alerts off, closing without saving leaves the template file unchanged for the next
        ' slip.
        appXL.DisplayAlerts = False 'éviter popup d'enregistrement
        appXL.Workbooks("Achatvente.xlsx").Close(SaveChanges:=False)
        appXL.Workbooks.Close()
        appXL.Application.Quit()
        appXL.Quit()
        appXL = Nothing

        Exit Sub

    End Sub


    Public Sub CPays_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CPays.SelectedIndexChanged
        ' Copying the selection into TPays fires TPays_TextChanged_1, which looks up the country
        ' code.
        Me.TPays.Text = Me.CPays.Text

    End Sub

    Private Sub TPays_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPays.TextChanged
        If Me.TPays.Text <> "" Then
            ' The lookup only changes xcodpays when a name matches exactly. If nothing matches,
            ' xcodpays keeps its previous value. An empty box changes neither xpays nor xcodpays.
            xpays = Me.TPays.Text

            ' The Pays table is reloaded on every keystroke or selection and then searched line by
            ' line. The first matching row wins.
            sql = "select * from Pays order by pays"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Pays")
            dtt1 = dts1.Tables("Pays")
            nb1 = dtt1.Rows.Count

            For i As Object = 0 To nb1 - 1
                If dtt1.Rows(i).Item("pays") = xpays Then
                    xcodpays = dtt1.Rows(i).Item("code")
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub RMRE_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMRE.CheckedChanged
        ' CheckedChanged fires both on the button being cleared and on the one being set. Acting
        ' only when Checked is True means only the new choice writes the shared variables.
        If RMRE.Checked = True Then

            xdotation = "Dotation touristique"
            xcedant = "MRE"
            Me.Gpays.Visible = True
            xcodDot = 302
            Me.RDotT.Enabled = True
            Me.RMission.Enabled = False
            Me.RDepartS.Enabled = False
            ' A resident abroad can only take the tourist allowance, so the mission, departure and
            ' emigrant options are disabled.
            Me.REmigre.Enabled = False
        End If
    End Sub

    Private Sub RER_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RER.CheckedChanged
        If RER.Checked = True Then
            xdotation = "Dotation touristique"
            Me.Gpays.Visible = True
            xcedant = "ER"
            xcodDot = 303
            Me.RDotT.Enabled = True
            ' This category also enables the mission option, unlike MRE.
            Me.RMission.Enabled = True
            Me.RDepartS.Enabled = False
            Me.REmigre.Enabled = False
        End If
    End Sub

    Private Sub RENR_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RENR.CheckedChanged
        If RENR.Checked = True Then
            xdotation = "Rachat"
            Me.Gpays.Visible = True
            xcedant = "ENR"
            xcodDot = 405
            ' The "Rachat" category disables all four sub-options.
            Me.RDotT.Enabled = False
            Me.RMission.Enabled = False
            Me.RDepartS.Enabled = False
            Me.REmigre.Enabled = False
        End If
    End Sub

    Private Sub RMR_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMR.CheckedChanged
        If RMR.Checked = True Then
            xdotation = "Dotation touristique"
            ' This category is the only one that hides the country group. It is also the only one
            ' that sets xCND to 1, and the other categories never reset it.
            Me.Gpays.Visible = False
            xcedant = "MR"
            xcodDot = 301
            xCND = 1
            Me.RDotT.Enabled = True
            Me.RMission.Enabled = True
            Me.RDepartS.Enabled = True
            Me.REmigre.Enabled = True
        End If
    End Sub
End Class
