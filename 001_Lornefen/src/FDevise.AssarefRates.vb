' Downloads a rate table from the page at My.Settings.UrlAssaref through an Excel web query,
' copies an 8-column by 16-row block of its cells into memory, and writes it, with a ratio of two
' cells and today's date, over the rows of table CoursJ18 in CoursJ.mdb beside the executable.
' Button5_Click and assr run the same steps: the click handler reports errors in a message box,
' while assr cleans up and lets them reach its caller. Both work through form-level fields (the
' connection, adapter, command builder, dts1 and dtt1). Excel is shut down before the database is
' opened, so only the coue array carries data between the two halves.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports System
Imports System.Windows.Forms
Imports System.Security.AccessControl
Imports Microsoft.Office.Interop

Partial Public Class FDevise
    Inherits System.Windows.Forms.Form

#Region "Telecharger L`assaref "


    ''' <summary>
    ''' Overwrites C1 to C8, EurUsd and DateC of each existing row of CoursJ18 in place; no rows are
    ''' added or deleted, so the table must already hold the rows to update.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Any error jumps to the handler at the end, which quits Excel, closes the database and
        ' shows the message, so no empty or partial rate data is written.
        On Error GoTo Erreur
        Dim valeur As String
        Dim dij As String
        Dim j, n, m As Integer
        Dim ticket As Object
        Dim xls As Excel.Application
        Dim cel As String

        Dim coue(,) As Object
        Dim sh As Object
        Dim ouvert As Boolean
        ' CreateObject starts a new, invisible Excel process that stays running until Quit is
        ' called, which is why both the normal path and the handler quit it.
        xls = CreateObject("Excel.Application")

        xls.Caption = "Mon fichier Excel"

        xls.Workbooks.Add()

        xls.Worksheets(1).Name = "Feuil1"

        xls.Worksheets(2).Name = "Feuil2"
        ' The web page's content is imported into Feuil1 from A1 onward; the fixed cell range read
        ' below depends on where the page's table lands there.
        With xls.Worksheets(1).QueryTables.Add("URL;" & My.Settings.UrlAssaref, xls.Worksheets(1).range("$A$1"))
            .Name = "www.assaref.ma"
            .FieldNames = True
            .RowNumbers = False
            .FillAdjacentFormulas = False
            .PreserveFormatting = True
            .RefreshOnFileOpen = False
            .BackgroundQuery = True
            .SavePassword = False
            .SaveData = True
            .AdjustColumnWidth = True
            .RefreshPeriod = 0
            .WebPreFormattedTextToColumns = True
            .WebConsecutiveDelimitersAsOne = True
            .WebSingleBlockTextImport = False
            .WebDisableDateRecognition = False
            .WebDisableRedirections = False

            ' Passing BackgroundQuery:=False blocks until the import finishes, despite the
            ' property set above, so the cells are filled before the loop reads them.
            .Refresh(BackgroundQuery:=False)
        End With

        dij = ""
        ' Bounds are 0..8 and 0..16; the loop fills first index 0..7 and second index 1..16, so
        ' index 8 and index 0 stay empty.
        ReDim coue(8, 16)
        n = 1
        m = 1

        ' n picks the column (1 gives B, 8 gives I) and m walks sheet rows 3 to 18; cell I5, for
        ' example, lands in coue(7, 3). Text returns the cell's displayed text, so values are
        ' stored as strings.
        For n = 1 To 8
            If n = 1 Then dij = "B"
            If n = 2 Then dij = "C"
            If n = 3 Then dij = "D"
            If n = 4 Then dij = "E"
            If n = 5 Then dij = "F"
            If n = 6 Then dij = "G"
            If n = 7 Then dij = "H"
            If n = 8 Then dij = "I"

            For m = 3 To 18
                coue(n - 1, m - 2) = xls.Worksheets(1).Range(dij & m).text
            Next

        Next

        xls.DisplayAlerts = False

        CType(xls.ActiveWorkbook, Excel._Workbook).Close()
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing

        Dim sa As String
        Dim i As Integer
        ' Today has no time part; the Date is converted to text in the current culture and Mid
        ' keeps at most its first 10 characters for DateC.
        sa = Mid(DateAndTime.Today, 1, 10)
        chemin = Application.StartupPath & "\CoursJ.mdb"
        conn1 = ("provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\Coursj.mdb;")
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1

        cnx1.Open()
        ouvert = True
        sql = "select * from CoursJ18"

        dts1.Clear()

        '-- remplissage du DataSet par les éléments de la table CoursJ
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ18")
        dtt1 = dts1.Tables("CoursJ18")
        nb1 = dtt1.Rows.Count
        n = 8
        m = 1
        i = 1
        ' Both cells hold text, so VB converts them to Double before dividing: if B3 shows 11 and
        ' B4 shows 10, every row gets EurUsd 1.1. Text that is not numeric raises an error and
        ' jumps to Erreur before any row is written.
        ticket = coue(0, 1) / coue(0, 2)

        ' Table row j - 1 receives sheet row j + 2, e.g. j = 1 gets B3 to I3 in C1 to C8. coue's
        ' second index stops at 16, so the table must hold at most 16 rows.
        For j = 1 To nb1
            dtt1.Rows((j - 1))("C1") = coue(0, j)
            dtt1.Rows((j - 1))("C2") = coue(1, j)
            dtt1.Rows((j - 1))("C3") = coue(2, j)
            dtt1.Rows((j - 1))("C4") = coue(3, j)
            dtt1.Rows((j - 1))("C5") = coue(4, j)
            dtt1.Rows((j - 1))("C6") = coue(5, j)
            dtt1.Rows((j - 1))("C7") = coue(6, j)
            dtt1.Rows((j - 1))("C8") = coue(7, j)
            dtt1.Rows((j - 1))("EurUsd") = ticket
            dtt1.Rows((j - 1))("DateC") = sa
        Next

        '----- met à jour la base de donnees a partir des donnees du DataSet
        cmdb1 = New OleDbCommandBuilder(dta1)
        ' The command builder derives the UPDATE from the select, which requires CoursJ18 to have
        ' a primary key or unique column.
        dta1.Update(dts1, "CoursJ18")
        dts1.Clear()
        cnx1.Close()
        cnx1 = Nothing

        ' Reached only when the update succeeded; every failure jumps past it to Erreur.
        FCB.Show()
        Exit Sub
Erreur:
        If xls IsNot Nothing Then
            xls.DisplayAlerts = False
            xls.Quit()
        End If
        ' ouvert becomes True only after Open succeeds, so a failure before or during connecting
        ' skips Close.
        If ouvert AndAlso cnx1 IsNot Nothing Then cnx1.Close()
        MessageBox.Show(Err.Description)
    End Sub
    ''' <summary>
    ''' Same steps as Button5_Click, but without its error handler, so a failed download or
    ''' conversion is raised to the caller. It uses the class-level xls.
    ''' </summary>
    Public Sub assr()
        Dim valeur As String
        Dim dij As String
        Dim j As Object, n, m As Integer
        Dim ticket As Object
        Dim cel As String

        Dim coue(,) As Object
        Dim sh As Object
        ' Created before the Try, so a failure in CreateObject itself is raised without the
        ' cleanup in Catch.
        xls = CreateObject("Excel.Application")
        Try

        xls.Caption = "Mon fichier Excel"

        xls.Workbooks.Add()

        xls.Worksheets(1).Name = "Feuil1"

        xls.Worksheets(2).Name = "Feuil2"
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlAssaref, destination:=xls.Worksheets(1).range("$A$1"))
            .Name = "www.assaref.ma"
            .FieldNames = True
            .RowNumbers = False
            .FillAdjacentFormulas = False
            .PreserveFormatting = True
            .RefreshOnFileOpen = False
            .BackgroundQuery = True
            .SavePassword = False
            .SaveData = True
            .AdjustColumnWidth = True
            .RefreshPeriod = 0
            .WebPreFormattedTextToColumns = True
            .WebConsecutiveDelimitersAsOne = True
            .WebSingleBlockTextImport = False
            .WebDisableDateRecognition = False
            .WebDisableRedirections = False

            .Refresh(BackgroundQuery:=False)
        End With

        dij = ""
        ReDim coue(8, 16)
        n = 1
        m = 1

        For n = 1 To 8
            If n = 1 Then dij = "B"
            If n = 2 Then dij = "C"
            If n = 3 Then dij = "D"
            If n = 4 Then dij = "E"
            If n = 5 Then dij = "F"
            If n = 6 Then dij = "G"
            If n = 7 Then dij = "H"
            If n = 8 Then dij = "I"

            For m = 3 To 18
                coue(n - 1, m - 2) = xls.Worksheets(1).Range(dij & m).text
            Next

        Next
        Catch
            ' Excel is quit and the field cleared before Throw, which rethrows the original
            ' exception unchanged.
            xls.DisplayAlerts = False
            xls.Quit()
            xls = Nothing
            Throw
        End Try

        ' Reached only when every cell was read.
        xls.DisplayAlerts = False

        CType(xls.ActiveWorkbook, Excel._Workbook).Close()
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing

        Dim sa As String
        Dim i As Integer
        sa = Mid(DateAndTime.Today, 1, 10)
        chemin = Application.StartupPath & "\CoursJ.mdb"
        conn1 = ("provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\Coursj.mdb;")
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1

        cnx1.Open()
        ' Open sits outside this Try, so Finally closes the connection only once it has opened; a
        ' failure in Fill, the conversion or Update still closes it and then propagates.
        Try
        sql = "select * from CoursJ18"

        dts1.Clear()

        '-- remplissage du DataSet par les éléments de la table CoursJ
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ18")
        dtt1 = dts1.Tables("CoursJ18")
        nb1 = dtt1.Rows.Count
        i = 8
        n = 1
        m = 1
        ticket = coue(0, 1) / coue(0, 2)

        For j = 1 To nb1
            dtt1.Rows((j - 1))("C1") = coue(0, j)
            dtt1.Rows((j - 1))("C2") = coue(1, j)
            dtt1.Rows((j - 1))("C3") = coue(2, j)
            dtt1.Rows((j - 1))("C4") = coue(3, j)
            dtt1.Rows((j - 1))("C5") = coue(4, j)
            dtt1.Rows((j - 1))("C6") = coue(5, j)
            dtt1.Rows((j - 1))("C7") = coue(6, j)
            dtt1.Rows((j - 1))("C8") = coue(7, j)
            dtt1.Rows((j - 1))("EurUsd") = ticket
            dtt1.Rows((j - 1))("DateC") = sa
        Next

        '----- met à jour la base de donnees a partir des donnees du DataSet
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "CoursJ18")
        dts1.Clear()
        Finally
        cnx1.Close()
        End Try
        cnx1 = Nothing

        ' Reached only when the update succeeded.
        FCB.Show()
    End Sub


#End Region

#Region "ATTIJARI"
    ''' <summary>
    ''' attijari runs to completion first; an exception from it skips showing FIATTIJ.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Call attijari()
        FIATTIJ.Show()
    End Sub

#End Region

#Region "Bourse D`IT"


    ''' <summary>
    ''' Unlike the other buttons, only Bourse is called here and no form is shown.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Call Bourse()


    End Sub


#End Region

    ''' <summary>
    ''' The body is empty, so this click has no effect.
    ''' </summary>
    Private Sub Label20_Click(sender As System.Object, e As System.EventArgs) Handles S8.Click

    End Sub
End Class
