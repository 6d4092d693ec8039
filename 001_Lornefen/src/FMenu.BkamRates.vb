Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class FMenu
    Inherits System.Windows.Forms.Form

    Private Sub BKAMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BKAMToolStripMenuItem.Click
        ' The first 10 characters of today's date as text. This must match the format stored in
        ' DateO, or the daily check never matches.
        Dim chr As String = Mid(Today, 1, 10)
        Dim app As Microsoft.Office.Interop.Excel.Application
        Dim b As Boolean = 0, i As Integer, j As Integer
        Dim col As String = ""
        Dim tab1(2, 32) As Object
        Dim tab2(2, 20) As Object
        i = 1 : j = 1
        Dim ch As String = ""
        sql = "select * from CoursJ order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJ")
        dtt1 = dts1.Tables("CoursJ")
        nb1 = dtt1.Rows.Count
        ' Rates are fetched only once per day. Only the first row's DateO is compared with the
        ' date text, so CoursJ must hold at least one row. Every row gets today's date stamped
        ' below.
        If dtt1.Rows(0).Item("DateO") <> chr Then
            bcp()
            app = CreateObject("Excel.Application")
            ' A page that cannot be fetched goes to Erreur, which saves nothing, so CoursJ keeps its
            ' date and the next click fetches again.
            On Error GoTo Erreur
            app.Caption = "Mon fichier Excel"
            app.Workbooks.Add()
            app.Worksheets(1).Name = "Feuil1"
            app.Worksheets(2).Name = "Feuil2"
            Dim qt As Object = app.Worksheets(1).QueryTables. _
                Add(Connection:=("URL;" & My.Settings.UrlBkamBillets) _
                    , destination:=app.Worksheets(1).Range("$A$1"))
            With qt
                .Name = _
                    "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"  'Web Query "Modifier le nom de la requete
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
                ' A foreground refresh blocks until the page is loaded, so the cells read further
                ' down are already filled.
                .Refresh(BackgroundQuery:=False)
            End With

            Dim qt1 As Object = app.Worksheets(2).QueryTables. _
                Add(Connection:=("URL;" & My.Settings.UrlBkamReference) _
                    , destination:=app.Worksheets(2).Range("$A$1"))

            With qt1
                .Name = _
                    "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-de-reference"  'Web Query "Modifier le nom de la requete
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
            ' From here on, any failing Excel call is skipped silently. A sheet cell that was not
            ' read leaves its array slot as Nothing.
            On Error Resume Next

            Dim x As Object
            x = app.Worksheets(2).Range("A1").text
            x = x & "  " & app.Worksheets(2).Range("A10").text
            For i = 0 To 1
                If i = 0 Then col = "B"
                If i = 1 Then col = "C"
                For j = 2 To 34
                    zz = "" : aa = 0
                    If j = 2 Then ch = app.Worksheets(1).Range(col & j).text
                    zz = app.Worksheets(1).Range(col & j).text
                    For y = 1 To Len(zz)
                        ' Val reads only a dot as the decimal separator, so the comma is swapped
                        ' first. For example "10,8520" is read as 10.852.
                        If Mid(zz, y, 1) = "," Then aa = aa & "." Else aa = aa & Mid(zz, y, 1)  '  --- passer aa de texte en type numeric
                    Next
                    ' Only positive values are stored. Blank or text cells leave the slot empty.
                    If Val(aa) > 0 Then tab1(i, j - 2) = Val(aa)  'Tableau tab1 enregistre colonnes B et C du feuillet cours source bkam
                    ' b is set when rows 0/1 and 2/3 hold equal values, meaning each currency
                    ' appears on two consecutive lines.
                    If (tab1(i, 0) = tab1(i, 1)) And (tab1(i, 2) = tab1(i, 3)) Then b = 1 'test si cours EUR USD Source bkam
                    ch = zz
                Next
            Next
            For i = 0 To 1
                If i = 0 Then col = "B"
                If i = 1 Then col = "C"
                For j = 2 To 34    'parcour Tableau tab2(i:(0 ,1), j:(2 to 34  ) )
                    zz = "" : aa = 0
                    If j = 2 Then ch = app.Worksheets(2).Range(col & j).text 'lecture cellule luicelle B2 ou C2 (coours reference Bkam)
                    zz = app.Worksheets(2).Range(col & j).text
                    For z = 1 To Len(zz)
                        If Mid(zz, z, 1) = "," Then aa = aa & "." Else aa = aa & Mid(zz, z, 1) 'mettre aa constant string sans virgule transf numeric
                    Next
                    If Val(aa) > 0 Then tab2(i, j - 2) = Val(aa)   ' enregistre tableau tab2 (0 et 1 )
                Next
            Next
            ' Without this, closing the unsaved query workbook would wait on a save prompt.
            app.DisplayAlerts = False   'empch message alerte
            app.ActiveWorkbook.Close()  ' fermer Excel avant ouvert ch fichier sans msg en Excel utilisateur
            app.Workbooks.Close()
            app.Application.Quit()    ' quit Excel avant ouvert autre fichier en Excel utilisa
            app = Nothing             ' vider objet Excel -variables

            Dim indiques As Integer = 8
            i = 1 : j = 1
            Dim k As Integer = 1
            Dim l As Integer
            l = 0  ' variable boucle boucle verti par 2 pour avoir lignes recentes et anciennes
            Dim ligne As Object
            For ligne = 0 To nb1 - 1
                ' When b is set, the duplicated layout is read every second line through l, which
                ' advances by 2.
                If Not b Then           ' i.e. If (cours(0,0) <> (0,1)) Then
                    ' The previous C1 is kept in tab2d before it is overwritten.
                    tab2d(0, ligne) = dtt1.Rows(ligne).Item("C1") '  charger tab2e au debut code du MB-form-Load enregistre ancien cours des 8 pairs de devi
                    xordre = dtt1.Rows(ligne).Item("Ordre")
                    dtt1.Rows(ligne).Item("C1") = tab1(0, ligne) 'remplacer nouvelle cours par xxx (B1-j)
                    ' C2 is the mid rate less 2%: with 10.80 and 11.00 the mid is 10.90, and C2 is
                    ' "10.6820". C3 is the mid plus 2%, "11.1180".
                    dtt1.Rows(ligne).Item("C2") = Format((tab1(0, ligne) + tab1(1, ligne)) / 2 - ((0.02 * (tab1(0, ligne) + tab1(1, ligne))) / 2), "00.0000")
                    dtt1.Rows(ligne).Item("C3") = Format(((tab1(0, ligne) + tab1(1, ligne)) / 2) + ((0.02 * (tab1(0, ligne) + tab1(1, ligne))) / 2), "00.0000")
                    dtt1.Rows(ligne).Item("VB") = tab1(1, ligne)
                    dtt1.Rows(ligne).Item("VC") = Format((tab1(0, ligne) + tab1(1, ligne)) / 2, "00.0000")
                    dtt1.Rows(ligne).Item("CA") = tabl2(0, (ligne + 1))
                    dtt1.Rows(ligne).Item("CV") = tabl2(1, (ligne + 1))
                    If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
                        ' This is the reference spread in ten-thousandths: 10.8520 - 10.8400 gives
                        ' "0120".
                        dtt1.Rows(ligne).Item("EUI") = Format((tab2(0, (ligne + 1)) * 10000) - (tab2(1, (ligne + 1)) * 10000), "0000")
                    Else
                        ' For orders 6, 7 and 8 the spread is scaled down by 100, so "0120"
                        ' becomes 1.2.
                        dtt1.Rows(ligne).Item("EUI") = Format((tab2(0, (ligne + 1)) * 10000) - (tab2(1, (ligne + 1)) * 10000), "0000") / 100
                    End If
                    ' EUR/USD is the first buy rate divided by the second, for example 10.80 /
                    ' 9.90 = "01.0909".
                    dtt1.Rows(ligne).Item("EurUsd") = Format(tab1(0, 0) / tab1(0, 1), "00.0000")
                    dtt1.Rows(ligne).Item("DateO") = chr
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    ' The command builder builds the UPDATE from the select, which needs a key
                    ' column in CoursJ. Each row is saved as soon as it is filled.
                    dta1.Update(dts1, "CoursJ")
                Else
                    xordre = dtt1.Rows(ligne).Item("Ordre")
                    dtt1.Rows(ligne).Item("C1") = tab1(0, l)
                    dtt1.Rows(ligne).Item("C2") = Format(((tab1(0, l) + tab1(1, l)) / 2 - ((0.02 * (tab1(0, l) + tab1(1, l))) / 2)), "00.0000")
                    dtt1.Rows(ligne).Item("C3") = Format(((tab1(0, l) + tab1(1, l)) / 2) + ((0.02 * (tab1(0, l) + tab1(1, l))) / 2), "00.0000")
                    dtt1.Rows(ligne).Item("VB") = tab1(1, l)
                    dtt1.Rows(ligne).Item("VC") = Format((tab1(0, l) + tab1(1, l)) / 2, "00.0000")
                    dtt1.Rows(ligne).Item("CA") = tabl2(0, (ligne + 1))
                    dtt1.Rows(ligne).Item("CV") = tabl2(1, (ligne + 1))
                    ' In the duplicated layout, index 1 repeats index 0, so the second currency is
                    ' at index 2.
                    dtt1.Rows(ligne).Item("EurUsd") = tab1(0, 0) / tab1(0, 2)
                    dtt1.Rows(ligne).Item("DateO") = chr
                    l = l + 2  'parcour boucle i verti par 2
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "CoursJ")
                End If
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJ")
            dts1.Clear()
        End If
        ' The printout opens whether the rates were fetched now or earlier today.
        FPrt.Show()
        Exit Sub
Erreur:
        app.DisplayAlerts = False
        app.Quit()
        MessageBox.Show(Err.Description)
    End Sub

End Class
