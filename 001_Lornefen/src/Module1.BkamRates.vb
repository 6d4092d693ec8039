' Refreshes the CoursJ rate table at most once a day. When the first row's DateO is not today,
' CoursBKM opens Excel through COM and loads two web pages into two sheets with web query tables.
' It parses columns B and C of each sheet into the local arrays tab and tab2, and rewrites the
' first 16 table rows from them and from the module-level tabl2. The shared connection, adapter
' and dataset objects come from connect20 and are released by deconnect20, so connect20 must run
' before each fill.
Imports System.Data.OleDb
Imports ICSharpCode
Imports System.Math
Imports System.Security
Imports System.Object
Imports System.Net.Mail
Imports Microsoft.Office.Interop

Partial Module Module1
    ''' <summary>
    ''' Only row 0 is written, and only in the non-duplicated layout, where it holds each of the
    ''' first 16 rows' previous C1 value before the new rate replaces it.
    ''' </summary>
    Public tab2d(1, 32) As String


    Public Sub CoursBKM()
        Dim now As String
        Dim existe As Boolean
        Dim I, j As Integer
        Dim tab(,) As Double
        Dim tab2(,) As Double
        Dim cellx As String
        Dim cab As String
        Dim cour As String

        ' Keeps the first 10 characters of today's date as text, so the comparison below goes
        ' through CDate and ignores the time of day.
        now = Mid(Today, 1, 10)

        existe = False
        cab = ""
        cellx = ""

        ReDim tab(6, 32)
        ReDim tab2(2, 32)
        I = 1
        j = 1
        cour = ""
        connect20()
        sql = "select * from CoursJ order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ")
        dtt1 = dts1.Tables("CoursJ")

        ' Only row 0's DateO is checked, and it stands for the whole table. If CoursJ is empty,
        ' Rows(0) throws before anything is fetched.
        xdate = CDate(dtt1.Rows(0).Item("DateO"))
        trouve = True
        ' The download and rewrite run only when the stored date differs from today. A second call
        ' on the same day just closes the connection.
        If xdate <> CDate(now) Then
            trouve = False
            bcp()


            ' The instance is created before the Try, so a failure to start Excel leaves nothing
            ' for the Finally block to close.
            Dim xlapp As Excel.Application = CreateObject("Excel.Application")
            Try
            xlapp.Caption = "Mon fichier Excel"
            'ajout d'un classeur'
            xlapp.Workbooks.Add()
            'renomer la feuilleexcel
            xlapp.Worksheets(1).Name = "Feuil1"
            xlapp.Worksheets(2).Name = "Feuil2"


            '##################################get data from site    #############################
            With xlapp.Worksheets(1).QueryTables.Add(Connection:="URL;http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers", destination:=xlapp.Worksheets(1).Range("$A$1"))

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
                ' Refresh with BackgroundQuery False blocks until the page is loaded. Without it,
                ' the cell reads below could run on an empty sheet.
                .Refresh(BackgroundQuery:=False)
            End With


            ' recharger l'autre page 
            With xlapp.Worksheets(2).QueryTables.Add(Connection:="URL;http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-de-reference", destination:=xlapp.Worksheets(2).Range("$A$1"))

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

            cab = xlapp.Worksheets(2).Range("A1").text
            cab = cab + "  " & xlapp.Worksheets(2).Range("A10").text

            '##################################recover dat from site to database######################################################

            For I = 0 To 1

                If I = 0 Then
                    cellx = "B"
                End If
                If I = 1 Then
                    cellx = "C"
                End If

                ' Rows 2 to 34 give 33 values, stored at indices 0 to 32, which is exactly the
                ' second bound of tab and tab2.
                For j = 2 To 34

                    zz = ""
                    aa = 0
                    Dim stz

                    If j = 2 Then
                        cour = xlapp.Worksheets(1).Range(cellx & j).text
                    End If

                    zz = xlapp.Worksheets(1).Range(cellx & j).text
                    ' Commas are turned into dots because Val only accepts a dot as the decimal
                    ' separator and stops at a comma.
                    For stz = 1 To Len(zz)
                        If Mid(zz, stz, 1) = "," Then
                            aa = aa & "."
                        Else

                            aa = aa & Mid(zz, stz, 1)
                        End If
                    Next
                    ' Only positive values are stored, so blank or text cells leave the default 0
                    ' in that slot.
                    If Val(aa) > 0 Then
                        tab(I, j - 2) = Val(aa)
                    End If
                    ' Detects a page that lists each value on two consecutive rows, for example
                    ' B2=B3 and B4=B5. Empty cells also match, since they all stay 0. The flag
                    ' then switches the update to read every other slot.
                    If j >= 5 And tab(I, 0) = tab(I, 1) And tab(I, 2) = tab(I, 3) Then
                        existe = True
                    End If
                    cour = zz

                Next

            Next

            '#####################################################################################
            For I = 0 To 1

                If I = 0 Then
                    cellx = "B"
                End If
                If I = 1 Then
                    cellx = "C"
                End If

                For j = 2 To 34

                    zz = ""
                    aa = 0
                    Dim stz

                    If j = 2 Then
                        cour = xlapp.Worksheets(2).Range(cellx & j).text
                    End If

                    zz = xlapp.Worksheets(2).Range(cellx & j).text
                    For stz = 1 To Len(zz)
                        If Mid(zz, stz, 1) = "," Then
                            aa = aa & "."
                        Else

                            aa = aa & Mid(zz, stz, 1)
                        End If
                    Next
                    ' Sheet 2 feeds tab2, which is used only for the EUI spread. No duplicate
                    ' check is made here.
                    If Val(aa) > 0 Then
                        tab2(I, j - 2) = Val(aa)
                    End If

                Next

            Next

            Finally
            ' Alerts are turned off so that closing the unsaved workbook does not block on a save
            ' prompt before Quit.
            xlapp.DisplayAlerts = False

            If xlapp.ActiveWorkbook IsNot Nothing Then xlapp.ActiveWorkbook.Close()
            xlapp.Workbooks.Close()
            xlapp.Application.Quit()
            xlapp = Nothing
            End Try

            '####################Update CoursJ TavleData#######################################################################################################

            connect20()
            sql = "select * from CoursJ order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "CoursJ")
            dtt1 = dts1.Tables("CoursJ")
            Dim ncs, ncs2 As Integer
            ncs2 = 8
            I = 1
            j = 1
            Dim I2 As Integer
            I2 = 1
            ncs2 = 0
            Dim I1 As Integer
            I1 = 0


            ' Rewrites rows 0 to 15 in Ordre order, so CoursJ needs at least 16 rows or Rows(ncs)
            ' throws.
            For ncs = 0 To 15
                If existe = False Then

                    ' The old C1 is saved into tab2d before it is overwritten.
                    tab2d(0, ncs) = dtt1.Rows(ncs).Item("C1")
                    I1 = dtt1.Rows(ncs).Item("Ordre")
                    dtt1.Rows(ncs).Item("C1") = tab(0, ncs)
                    ' C2 and C3 are the midpoint of the buy and sell values minus or plus 2% of
                    ' that midpoint. For example, B=10.80 and C=11.00 give a midpoint of 10.90, so
                    ' C2=10.6820 and C3=11.1180.
                    dtt1.Rows(ncs).Item("C2") = Format(((tab(0, ncs) + tab(1, ncs)) / 2) - (0.02 * (tab(0, ncs) + tab(1, ncs)) / 2), "00.0000")
                    dtt1.Rows(ncs).Item("C3") = Format(((tab(0, ncs) + tab(1, ncs)) / 2) + (0.02 * (tab(0, ncs) + tab(1, ncs)) / 2), "00.0000")

                    dtt1.Rows(ncs).Item("VB") = tab(1, ncs)
                    dtt1.Rows(ncs).Item("VC") = Format(((tab(0, ncs) + tab(1, ncs)) / 2), "00.0000")
                    ' CA and CV take rows 0 and 4 of tabl2 at index ncs+1. tabl2 is not filled in
                    ' this routine.
                    dtt1.Rows(ncs).Item("CA") = tabl2(0, ncs + 1)
                    dtt1.Rows(ncs).Item("CV") = tabl2(4, ncs + 1)
                    dtt1.Rows(ncs).Item("EUI") = Format(CDbl(tab2d(0, ncs)) - tab(0, ncs), "00")
                    ' EUI is the gap between the two sheet-2 columns, read one slot further down
                    ' (ncs+1), scaled by 10000. For Ordre 6, 7 and 8 it is then divided by 100:
                    ' 1.2345 and 1.2000 give 345, formatted "0345", which becomes 3.45.
                    If I1 <> 6 And I1 <> 7 And I1 <> 8 Then
                        dtt1.Rows(ncs).Item("EUI") = Format(tab2(0, ncs + 1) * 10000 - tab2(1, ncs + 1) * 10000, "0000")
                    Else
                        dtt1.Rows(ncs).Item("EUI") = Format(tab2(0, ncs + 1) * 10000 - tab2(1, ncs + 1) * 10000, "0000") / 100
                    End If

                    ' The ratio of the first two buy values. For example, 10.80 / 9.90 gives
                    ' 1.0909.
                    dtt1.Rows(ncs).Item("EurUsd") = Format(tab(0, 0) / tab(0, 1), "00.0000")
                    dtt1.Rows(ncs).Item("DateO") = Today
                Else
                    I1 = dtt1.Rows(ncs).Item("Ordre")

                    ' In the duplicated layout, slot ncs2 = 2·ncs is each entry's first copy. It
                    ' reaches 30 at ncs=15, within tab's bound of 32.
                    dtt1.Rows(ncs).Item("C1") = tab(0, ncs2)
                    dtt1.Rows(ncs).Item("C2") = Format(((tab(0, ncs2) + tab(1, ncs2)) / 2) - (0.02 * (tab(0, ncs2) + tab(1, ncs2)) / 2), "00.0000")
                    dtt1.Rows(ncs).Item("C3") = Format(((tab(0, ncs2) + tab(1, ncs2)) / 2) + (0.02 * (tab(0, ncs2) + tab(1, ncs2)) / 2), "00.0000")
                    dtt1.Rows(ncs).Item("VB") = tab(1, ncs2)
                    dtt1.Rows(ncs).Item("VC") = Format(((tab(0, ncs2) + tab(1, ncs2)) / 2), "00.0000")
                    dtt1.Rows(ncs).Item("CA") = tabl2(0, ncs + 1)
                    dtt1.Rows(ncs).Item("CV") = tabl2(4, ncs + 1)
                    If I1 <> 6 And I1 <> 7 And I1 <> 8 Then
                        dtt1.Rows(ncs).Item("EUI") = Format(tab2(0, ncs + 1) * 10000 - tab2(1, ncs + 1) * 10000, "0000")
                    Else
                        ' For Ordre 6, 7 and 8 the gap is scaled by 100 here, not by 10000 and
                        ' then divided.
                        dtt1.Rows(ncs).Item("EUI") = Format(tab2(0, ncs + 1) * 100 - tab2(1, ncs + 1) * 100, "0000")
                    End If

                    ' tab(0, 2) is used because, with duplicated rows, slot 2 holds the second
                    ' entry. This value is stored unformatted.
                    dtt1.Rows(ncs).Item("EurUsd") = tab(0, 0) / tab(0, 2)
                    dtt1.Rows(ncs).Item("DateO") = Today
                    ncs2 = ncs2 + 2
                End If
            Next

            ' The command builder generates update statements from this select, which
            ' OleDbCommandBuilder can do only when CoursJ returns a key column. The Update call
            ' then writes the rows changed above.
            sql = "select * from CoursJ order by ordre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "CoursJ")
            dtt1 = dts1.Tables("CoursJ")
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJ")
            dts1.Clear()

        Else
            ' The table is already dated today, so no download is made and the connection is
            ' simply closed.
            dts1.Clear()
            cnx1.Close()
            conn1 = Nothing

        End If


        ' Runs on both branches, releasing what connect20 opened.
        deconnect20()

    End Sub


End Module
