' Empties the tmpachat table, then refills it from the Recuperer sheet of Recuperer.xlsx in the
' startup folder, one database row per sheet row. The module-level connection, adapter, dataset
' and command builder are shared by both phases, and the deletions are saved before any new row is
' added. After the final save it disconnects, closes Excel and ends the program.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.Reflection
Imports System.Windows.Forms
Partial Module Module1
    Public dtr1 As DataRow
#Region "recuperer"
    Public Sub recuperer()
        sql = "select * from tmpachat"
        cmd1 = New OleDbCommand(sql)
        Dim idx As Integer
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb = dtt1.Rows.Count

        ' Rows are only marked Deleted, so indexes stay stable in the loop and Update sends one
        ' DELETE for each of them.
        If nb > 0 Then
            For idx = 0 To nb - 1
                dtt1.Rows(idx).Delete()
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")

        End If
        Dim Journal As New Microsoft.Office.Interop.Excel.Application
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim ligne, j, nblign0 As Integer
        Dim T As String
        Dim LastRow As Integer
        Journal.Visible = False
        Journal.Workbooks.Open(Application.StartupPath & "\Recuperer.xlsx")
        xlSheet = Journal.ActiveWorkbook.Worksheets("Recuperer")
        Journal.DisplayAlerts = False
        Dim nblignt As Short
        nblign0 = 0
        j = 0
        nblignt = xlSheet.Range("A1").End(Excel.XlDirection.xlDown).Rows.Count()
        ' End(xlDown) stops before the first blank cell in column A, so rows after a gap are never
        ' read: with A1:A10 filled and A11 empty, LastRow is 10.
        LastRow = xlSheet.Range("A1").End(Excel.XlDirection.xlDown).Row
        T = LastRow.ToString()
        Dim s As String = ""
        ' The cell row is ligne + 1, so sheet row 1 is imported as data, not skipped as a header.
        For ligne = 0 To CDbl(T) - 1
            dtr1 = dts1.Tables("tmpachat").NewRow
            dtr1("DateO") = xlSheet.Range("A" & (ligne + 1)).Value
            dtr1("Heure") = xlSheet.Range("B" & (ligne + 1)).Value
            dtr1("NatureDevise") = xlSheet.Range("E" & (ligne + 1)).Value
            ' Zero or negative amounts leave the column DBNull instead of storing the value.
            If xlSheet.Range("F" & (ligne + 1)).Value > 0 Then dtr1("MontantAcheté") = xlSheet.Range("F" & (ligne + 1)).Value
            If xlSheet.Range("G" & (ligne + 1)).Value > 0 Then dtr1("MontantVendu") = xlSheet.Range("G" & (ligne + 1)).Value
            dtr1("CoursAppliqué") = xlSheet.Range("H" & (ligne + 1)).Value
            dtr1("ContreValDH") = xlSheet.Range("I" & (ligne + 1)).Value
            dtr1("Numborderau") = xlSheet.Range("C" & (ligne + 1)).Value
            dtr1("NumBT") = xlSheet.Range("D" & (ligne + 1)).Value
            dtr1("Ordre") = xlSheet.Range("J" & (ligne + 1)).Value
            dtr1("CodeD") = xlSheet.Range("N" & (ligne + 1)).Value
            ' Empty text cells leave these columns null.
            If xlSheet.Range("K" & (ligne + 1)).Value <> "" Then dtr1("Client") = xlSheet.Range("K" & (ligne + 1)).Value
            If xlSheet.Range("M" & (ligne + 1)).Value <> "" Then dtr1("NatDotation") = xlSheet.Range("M" & (ligne + 1)).Value
            If xlSheet.Range("L" & (ligne + 1)).Value <> "" Then dtr1("Pièce") = xlSheet.Range("L" & (ligne + 1)).Value
            dts1.Tables("tmpachat").Rows.Add(dtr1)

        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")
        dts1.Clear()

        deconnect()
        Journal.Workbooks.Close()
        Journal.Application.Quit()

        ' End right after the message terminates the whole application.
        MsgBox("C Bon !!")
        End

    End Sub
#End Region

    Public Client As Net.WebClient
    Public K As Integer
    Public l As Integer
    Public N As Integer
    Public fich1 As Object

End Module
