' Menu and button handlers for the main form: most either open another form with Show or call a
' routine such as envoiGRT18, verifD, OrdreJour or VerifCaisse. The client handler does real work:
' it loads the Vente and Client tables through the shared connection cnx and shared fields (sql,
' dts, cmd, dta and their "1" twins). For each sale with no matching client it adds a Client row
' and saves it at once.
Imports System.Data.OleDb

Partial Public Class FMenu
    Inherits Form

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        ' envoiGRT18 runs before Quitter, so the send finishes before the exit routine starts.
        envoiGRT18()
        Quitter()
    End Sub
    Private Sub GrtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrtToolStripMenuItem.Click
    End Sub
    Private Sub ConsultationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsultationToolStripMenuItem.Click
        FConsErrA.Show()
    End Sub

    Private Sub ConsultationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ConsultationToolStripMenuItem1.Click
        FCErrV.Show()

    End Sub

    Private Sub DéfaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DéfaultToolStripMenuItem.Click
        FDefaut.Show()
    End Sub

    Private Sub VerifToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerifToolStripMenuItem.Click
        verifD()

    End Sub

    Private Sub OrdreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrdreToolStripMenuItem.Click
        OrdreJour()
    End Sub

    Private Sub VerifCaisseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerifCaisseToolStripMenuItem.Click
    End Sub

    Private Sub ArchivesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivesToolStripMenuItem.Click
        FArchi.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        envoiGRT18()
        MsgBox("ok")
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        fermexcel()
    End Sub

    Private Sub GroupBox5_Enter(sender As Object, e As EventArgs) Handles GroupBox5.Enter
    End Sub

    Private Sub Button3_Click_2(sender As Object, e As EventArgs)

    End Sub

    Private Sub GRTToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles GRTToolStripMenuItem1.Click
        FGRT.Show()
    End Sub

    Private Sub OrdBJToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrdBJToolStripMenuItem.Click
        ' The purchase check runs first and the sales check second. The confirmation message
        ' appears only after both calls return.
        FAchat.verifO()
        FVente.verifVO()
        MsgBox("C bon!")
    End Sub

    Private Sub ConsulterArchiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsulterArchiveToolStripMenuItem.Click

    End Sub

    Private Sub ArchiverSiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchiverSiteToolStripMenuItem.Click
        ' The wait screen FPtpt stays visible only while envoiGRT18 runs and is hidden as soon as
        ' the send returns.
        FPtpt.Show()
        envoiGRT18()
        FPtpt.Hide()
    End Sub

    Private Sub CaisseduJourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaisseduJourToolStripMenuItem.Click
        VerifCaisse()
    End Sub

    Private Sub CaisseAnnuelleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaisseAnnuelleToolStripMenuItem.Click
        verifCaisseAnuelle()
    End Sub


    ''' <summary>
    ''' Builds the Client table from sales. A sale counts as a known client when its name, CNI and
    ''' piece number all equal an existing Client row's Nom, CNI and Passport.
    ''' </summary>
    Private Sub ClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientToolStripMenuItem.Click

        Dim i, x As Object
        Dim test As Boolean
        sql = "select * from Vente "
        ' Clearing first keeps Fill from combining these rows with rows from an earlier load of
        ' the same shared DataSet.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Vente")
        dtt = dts.Tables("Vente")
        nb = dtt.Rows.Count


        sql = "select * from Client "
        ' The Client set is cleared for the same reason, so the duplicate search only sees rows
        ' loaded now or added in this pass.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Client")
        dtt1 = dts1.Tables("Client")
        nb1 = dtt1.Rows.Count

        For i = 0 To nb - 1
            ' The fields are reset on every sale, so a DBNull CNI leaves xCIN as "" instead of the
            ' previous sale's value.
            xnom = ""
            xpiece = ""
            xCIN = ""
            xnom = dtt.Rows(i).Item("Client")
            xpiece = dtt.Rows(i).Item("Pièce")
            test = Not IsDBNull(dtt.Rows(i).Item("CNI"))
            If test Then
                xCIN = dtt.Rows(i).Item("CNI")
            End If
            xadresse = dtt.Rows(i).Item("Adresse")
            xmontant = dtt.Rows(i).Item("ContreValDH")
            trouve = False
            ' The bound reads Rows.Count on each pass, so clients added earlier in this loop are
            ' searched too. Two sales for the same person in one run therefore add only one row.
            For x = 0 To dtt1.Rows.Count - 1
                ' Appending "" turns DBNull into "", so null and empty compare equal. For example,
                ' a sale ("A", null, "P1") matches a client Nom "A", CNI null, Passport "P1".
                test = ((dtt1.Rows(x).Item("Nom") & "") = (xnom & "") And (dtt1.Rows(x).Item("CNI") & "") = (xCIN & "") And (dtt1.Rows(x).Item("Passport") & "") = (xpiece & ""))
                If test Then
                    trouve = True
                    Exit For
                End If
            Next
            If trouve = False Then

                ' The sale's Pièce goes into Passport and ContreValDH goes into MDot.
                dtr = dts1.Tables("Client").NewRow
                dtr.Item("Nom") = xnom
                dtr.Item("CNI") = xCIN
                dtr.Item("Passport") = xpiece
                dtr.Item("Adresse") = xadresse
                dtr.Item("MDot") = xmontant
                dts1.Tables("Client").Rows.Add(dtr)
                ' The command builder derives the INSERT from dta1's select. Update then writes
                ' each new row right away instead of in one batch at the end.
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "Client")
            End If
        Next
        MsgBox("Clients Enregistrés !")
    End Sub

    Private Sub Button3_Click_3(sender As Object, e As EventArgs)
        ' Fetches one fixed CSV through DownloadFileFTP, passing the full local path first and the
        ' bare file name second.
        fich1 = "01-03-2022-11-00120-0000-0500-08-v02.csv"
        fich2 = "d:\2022\01-03-2022-11-00120-0000-0500-08-v02.csv"
        DownloadFileFTP(fich2, fich1, "ftp://203.0.113.10/", "ftpuser", "FTP_PASSWORD_PLACEHOLDER")

    End Sub

    Private Sub RécupererToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RécupererToolStripMenuItem.Click
        recuperer()
    End Sub
End Class
