' Refreshes the day's exchange rates in the CoursJ table from two web pages and then shows FPrt.
' When the first CoursJ row's DateO is not today's date text, Excel is started, each page is
' loaded into its own worksheet, and the buy and sell columns are parsed into tab21 (banknote
' page) and tab22 (reference page). These arrays then fill each CoursJ row in Ordre order, with
' DateO set to today so that later clicks skip the fetch and only open FPrt.
Imports System.Data.OleDb
Imports Lornefen.My.Resources
Imports rpt = Microsoft.Reporting.WinForms

Imports System.Data.SqlClient
Imports Microsoft
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports pp = Microsoft.VisualBasic.PowerPacks
Partial Public Class FDevise
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Today is turned into text by the current culture and cut to its first 10 characters;
        ' DateO is compared to and stored with this same text.
        Dim dr = Mid(Today, 1, 10)
        Dim b = False
        Dim i, j As Integer
        Dim z As String = ""
        Dim tab21(2, 32), tab22(2, 20) As Object
        i = 1
        j = 1
        Dim zt = ""
        Label1.Visible = True
        Button1.Text = "PATIENTEZ"

        sql = "select * from CoursJ order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJ")
        dtt1 = dts1.Tables("CoursJ")
        nb1 = dtt1.Rows.Count
        ' CoursJ must hold at least one row, because only row 0's date decides whether a fetch is
        ' needed.
        If dtt1.Rows(0)("DateO") <> dr Then
            bcp()
            Dim oapp As Microsoft.Office.Interop.Excel.Application = CreateObject("Excel.Application")
            Dim entete As Object
            ' A page that cannot be fetched goes to Erreur, which saves nothing, so CoursJ keeps its
            ' date and the next click fetches again.
            On Error GoTo Erreur
            oapp.Caption = "Mon fichier Excel"
            oapp.Workbooks.Add()
            oapp.Worksheets(1).Name = "Feuil1"
            oapp.Worksheets(2).Name = "Feuil2"

            '========================================première feuil
            With oapp.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBkamBillets, destination:=oapp.Worksheets(1).Range("$A$1"))
                .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"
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
                ' With BackgroundQuery False, Refresh waits until the page is loaded, so the cells
                ' read below already hold data.
                .Refresh(BackgroundQuery:=False)
            End With
            '================================= deuxième feuille
            With oapp.Worksheets(2).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBkamReference, destination:=oapp.Worksheets(2).Range("$A$1"))
                .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-de-reference"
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
            ' From here on, a failing statement is skipped, so a bad or missing cell just leaves
            ' its slot in tab21 or tab22 as Nothing.
            On Error Resume Next

            entete = oapp.Worksheets(2).Range("A1").Text
            entete = entete & "  " & oapp.Worksheets(2).Range("A10").Text

            For c = 0 To 1
                If c = 0 Then z = "B"
                If c = 1 Then z = "C"
                For j = 2 To 34
                    ' aa starts at 0, so the text becomes "0" plus the digits; Val("010.5") still
                    ' gives 10.5.
                    zz = "" : aa = 0
                    If j = 2 Then zt = oapp.Worksheets(1).Range("" & z & j & "").Text
                    zz = oapp.Worksheets(1).Range("" & z & j & "").Text
                    ' Comma decimals are changed to dots because Val only reads a dot as the
                    ' separator; "10,85" becomes 10.85.
                    For k = 1 To Len(zz)
                        If Mid(zz, k, 1) = "," Then
                            aa = aa & "."
                        Else
                            aa = aa & Mid(zz, k, 1)
                        End If
                    Next
                    If Val(aa) > 0 Then
                        tab21(c, j - 2) = Val(aa)
                    End If
                    ' If both columns repeat their first value in the next row, the page lists
                    ' each currency twice. b then makes the save loop take every second entry.
                    If j = 5 And tab21(c, 0) = tab21(c, 1) And tab21(c, 2) = tab21(c, 3) Then b = True
                    zt = zz
                Next
            Next

            For c = 0 To 1
                If c = 0 Then z = "B"
                If c = 1 Then z = "C"
                For j = 2 To 34
                    zz = "" : aa = 0
                    If j = 2 Then zt = oapp.Worksheets(2).Range("" & z & j & "").Text
                    zz = oapp.Worksheets(2).Range("" & z & j & "").Text
                    For k = 1 To Len(zz)
                        If Mid(zz, k, 1) = "," Then
                            aa = aa & "."
                        Else
                            aa = aa & Mid(zz, k, 1)
                        End If
                    Next
                    If Val(aa) > 0 Then
                        tab22(c, j - 2) = Val(aa)
                    End If
                Next
            Next

            ' Alerts are off so that closing the unsaved workbook does not ask whether to save it.
            oapp.DisplayAlerts = False
            oapp.ActiveWorkbook.Close()
            oapp.Workbooks.Close()
            oapp.Application.Quit()
            oapp = Nothing

            Dim iCount As Integer = &H8

            Dim ii, jj, kk As Integer
            ii = 1 : jj = 1 : kk = 1

            i = 0
            ' Without b, CoursJ row k takes sheet entry k, so the page order must match the Ordre
            ' order. The reference spread and CA/CV use index k+1.
            For k = 0 To nb1 - 1
                If b = False Then
                    ' The old C1 is kept in tab2d before it is overwritten; the b branch does not
                    ' do this.
                    tab2d(0, k) = dtt1.Rows(k).Item("C1")
                    xordre = dtt1.Rows(k).Item("Ordre")
                    dtt1.Rows(k).Item("C1") = tab21(0, k)
                    ' C2 and C3 are the midpoint minus and plus 2%: buy 10.8 and sell 11.0 give a
                    ' midpoint of 10.9, so C2 is 10.6820 and C3 is 11.1180.
                    dtt1.Rows(k).Item("C2") = Format(((tab21(0, k) + tab21(1, k)) / 2) - ((0.02 * (tab21(0, k) + tab21(1, k))) / 2), "00.0000")
                    dtt1.Rows(k).Item("C3") = Format(((tab21(0, k) + tab21(1, k)) / 2) + ((0.02 * (tab21(0, k) + tab21(1, k))) / 2), "00.0000")
                    dtt1.Rows(k).Item("VB") = tab21(1, k)
                    dtt1.Rows(k).Item("VC") = Format(((tab21(0, k) + tab21(1, k)) / 2), "00.0000")
                    dtt1.Rows(k).Item("CA") = tabl2(0, k + 1)
                    dtt1.Rows(k).Item("CV") = tabl2(1, k + 1)
                    If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
                        ' EUI is the reference spread in ten-thousandths: 10.95 and 10.90 give
                        ' 500, formatted "0500".
                        dtt1.Rows(k).Item("EUI") = Format((tab22(0, k + 1) * 10000) - (tab22(1, k + 1) * 10000), "0000")
                    Else
                        ' For Ordre 6, 7 and 8 the "0500" text is converted back to a number and
                        ' divided by 100, so 5 is stored.
                        dtt1.Rows(k).Item("EUI") = Format((tab22(0, k + 1) * 10000) - (tab22(1, k + 1) * 10000), "0000") / 100
                    End If
                    ' EurUsd is the buy rate of the first entry divided by that of the second, and
                    ' it is the same in every row.
                    dtt1.Rows(k).Item("EurUsd") = Format((tab21(0, 0) / tab21(0, 1)), "00.0000")
                    dtt1.Rows(k).Item("DateO") = dr
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "CoursJ")
                Else
                    xordre = dtt1.Rows(k).Item("Ordre")
                    dtt1.Rows(k).Item("C1") = tab21(0, i)
                    dtt1.Rows(k).Item("C2") = Format(((tab21(0, i) + tab21(1, i)) / 2) - ((0.02 * (tab21(0, i) + tab21(1, i))) / 2), "00.0000")
                    dtt1.Rows(k).Item("C3") = Format(((tab21(0, i) + tab21(1, i)) / 2) + ((0.02 * (tab21(0, i) + tab21(1, i))) / 2), "00.0000")
                    dtt1.Rows(k).Item("VB") = tab21(1, i)
                    dtt1.Rows(k).Item("VC") = Format(((tab21(0, i) + tab21(1, i)) / 2), "00.0000")
                    dtt1.Rows(k).Item("CA") = tabl2(0, k + 1)
                    dtt1.Rows(k).Item("CV") = tabl2(1, k + 1)
                    ' In the doubled layout the second currency is at index 2, and the ratio is
                    ' stored without formatting.
                    dtt1.Rows(k).Item("EurUsd") = (tab21(0, 0) / tab21(0, 2))
                    dtt1.Rows(k).Item("DateO") = dr
                    ' i moves two entries for each table row, skipping the repeated copy.
                    i = i + 2
                    ' Each row is saved at once, so if a later step fails, the rows before it are
                    ' already stored with today's date.
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "CoursJ")
                End If
            Next

            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJ")
            ' Clearing the dataset means the next click reads CoursJ again from the database.
            dts1.Clear()
        End If
        ' FPrt opens both after a fetch and when the data already carries today's date.
        FPrt.Show()
        Label1.Visible = False
        Button1.Text = "Cours"
        Exit Sub
Erreur:
        Label1.Visible = False
        Button1.Text = "Cours"
        ' Only errors from the fetch reach this point, and it restores the button and label that
        ' were changed at the start.
        MessageBox.Show(Err.Description)
    End Sub
End Class
