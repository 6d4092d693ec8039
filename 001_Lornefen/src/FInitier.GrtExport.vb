' Exports purchase records to a semicolon-separated CSV file and sends the journal days that have
' not yet been sent. envoiGRTA empties the tmpachat table and refills it from Achat, stamping each
' row with today's date. It then appends those rows to A-<code>.csv in the application folder and
' keeps that path in fich10. direct collects Ejournal dates flagged "N" that are older than today
' and deletes the old CSV files. For each collected date it calls JourCSV and then EnvoiFGrt with
' fich10, reports the outcome and returns to FMenu. The methods share state such as cnx, dts1,
' fich10 and ValEnvoi.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ldate As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer

    Public NumBT As String
    Private xdt1, xdjr As Object
    Private LaDate As Date
    Private xvalid As Object
    Private tab1() As Object
    Private Client As System.Net.WebClient
    Private xURLOC As String
    Private xcours2, InitPrg, EtatCI As Object
    Private tabsrf(1, 34) As Object
    Private dtsE As New DataSet
    Private dtaE As OleDbDataAdapter
    Private dttE As DataTable
    Private cmdE As OleDbCommand
    Private cmdbE As OleDbCommandBuilder

    ''' <summary>
    ''' Builds the dash-separated date and code strings first, then rebuilds tmpachat, then writes
    ''' the CSV, so the file always reflects the refreshed table.
    ''' </summary>
    Sub envoiGRTA()
        xdate = Today
        rep = xdate
        var1 = codEtablis
        vdat = rep
        yy = ""
        ' The loop runs two characters past the end, but Mid returns "" there, so the extra passes
        ' add nothing; dd/mm/yyyy becomes dd-mm-yyyy.
        For I = 1 To Len(rep) + 2
            xx = Mid(rep, I, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next I
        vdat = yy
        xx = "" : yy = ""
        For Z = 1 To Len(var1)
            xx = Mid(var1, Z, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next Z
        var111 = yy

        Etab()
        codEtablisse()

        sql = "select * from tmpachat order by Heure"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        'nrjma li lqina rahi myada hiden
        For a As Integer = 0 To nb1 - 1
            ' Rows are only marked deleted here; the Update below sends the DELETEs through the
            ' command builder created just before it.
            dtt1.Rows(a).Delete()
        Next a
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")

        'jibat ljdid ll tmpachat
        sql = "select * from Achat "
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count
        ' Each copied row is saved right away; MontantDevise repeats MontantAcheté and NatDotation
        ' takes Achat's codecedant.
        For n = 0 To nb - 1
            dtr1 = dts1.Tables("tmpachat").NewRow
            dtr1("DateO") = xdate
            dtr1("Heure") = dtt.Rows(n).Item("Heure")
            dtr1("NatureDevise") = dtt.Rows(n).Item("NatureDevise")
            dtr1("MontantAcheté") = dtt.Rows(n).Item("MontantAcheté")
            dtr1("MontantDevise") = dtt.Rows(n).Item("MontantAcheté")
            dtr1("CoursAppliqué") = dtt.Rows(n).Item("CoursAppliqué")
            dtr1("ContreValDH") = dtt.Rows(n).Item("ContreValDH")
            dtr1("Numborderau") = dtt.Rows(n).Item("Numborderau")
            dtr1("NumBT") = dtt.Rows(n).Item("NumBT")
            dtr1("Codepays") = dtt.Rows(n).Item("Codepays")
            dtr1("Ordre") = dtt.Rows(n).Item("Ordre")
            dtr1("CodeD") = dtt.Rows(n).Item("CodeD")
            dtr1("Client") = dtt.Rows(n).Item("Client")
            dtr1("NatDotation") = dtt.Rows(n).Item("codecedant")
            dtr1("Pièce") = dtt.Rows(n).Item("Pièce")
            dtr1("NID") = dtt.Rows(n).Item("NID")
            dtr1("DimpN") = dtt.Rows(n).Item("DimpN")
            dtr1("DimpD") = dtt.Rows(n).Item("DimpD")
            dtr1("Cédants") = dtt.Rows(n).Item("Cédants")
            dts1.Tables("tmpachat").Rows.Add(dtr1)
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
        Next
        Dim fichier As String = Application.StartupPath & "\A-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = fichier
        Dim w As StreamWriter
        ' The writer is opened in append mode, so an existing file keeps growing; direct deletes
        ' every CSV in the folder before sending.
        w = My.Computer.FileSystem.OpenTextFileWriter(fichier, True)
        Try
        xx = ""
        ' dtt1 still points at tmpachat, which after the updates holds only the copied rows;
        ' columns 1 to 40 are joined with ";", so column 0 is never written and the table needs at
        ' least 41 columns.
        For ii = 0 To dtt1.Rows.Count - 1
            For I As Integer = 1 To 40
                If xx = "" Then xx = xx & dtt1.Rows(ii).Item(I) Else xx = xx & ";" & dtt1.Rows(ii).Item(I)
            Next I
            w.WriteLine(xx) : xx = ""
        Next ii

        Finally
        w.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the form, sends each pending journal day, then hands control back to FMenu and stops
    ''' Timer1.
    ''' </summary>
    Sub direct()
        Me.Show()
        Dim i As Integer = 0
        LaDate = Now.Date
        Ldate.Text = CStr(Today)
        xdjr = CStr(Val(Ldate.Text) - 1) + Mid(CStr(Today), 3, 8)
        sql = "select * from Ejournal order by Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb = dtt1.Rows.Count
        xdjr = Today
        i = 0
        For a As Integer = 0 To nb - 1
            xvalid = "O"
            ' Column 4 is the sent flag and column 2 the journal date; only "N" rows dated before
            ' today are stored, from tab1(1) upward in Num order.
            xvalid = dtt1.Rows(a)(4)
            xdt1 = Today
            xdt1 = dtt1.Rows(a)(2)
            If xvalid = "N" And xdt1 < xdjr Then
                i = i + 1
                tab1(i) = xdt1
            End If
        Next a
        Dim xx As String
        xx = Dir(Application.StartupPath & "\*.csv")
        If xx <> "" Then Kill(Application.StartupPath & "\*.csv")
        If i > 0 Then
            ValEnvoi = True
            ' xdat1 always holds the first pending date and xdat2 ends on the last one, giving the
            ' range shown in the messages.
            For j As Integer = 1 To i
                xdat1 = tab1(1) : xdat2 = tab1(j)
                JourCSV(xdat2) : EnvoiFGrt(fich10)
            Next j
        End If
        If i = 1 And ValEnvoi Then MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
        If i > 1 And ValEnvoi Then MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
        ' The error message appears only if ValEnvoi no longer holds the True set above once the
        ' loop has finished.
        If i > 0 And Not ValEnvoi Then MsgBox("Erreur d'envoi!")
        finEv()
        FMenu.Show() : Me.Hide() : Timer1.Stop()
        FMenu.Activate()
    End Sub

    Private Sub pb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reads a fixed file and prints it to the console; File.ReadAllText throws if the file
        ' does not exist.
        Dim fichier As String = "c:\" & "ABC" & ".csv"
        fich2 = CStr(file.ReadAllText(fichier))
        Console.WriteLine(fich2)

    End Sub

    Private Sub FInitier_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
End Class
