' Refreshes the CoursJ rate table at most once per day. bkambp compares the stored date with today
' and, when they differ, drives Excel through a web query. It copies two columns of rates into an
' array, then writes each row's raw, midpoint and ±2% rates plus values from tabl2 back through
' the shared dts1/dta1/dtt1 objects. The Excel instance is created and closed within the same
' call. Button2_Click separately commits the bound currency grid to the database and returns to
' FMenu.
Imports System.Data.OleDb
Partial Public Class FDevise
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
 
    Sub bkambp()
        Dim tod As String
        Dim bb As Boolean
        Dim nc, f, nl, fx As Integer
        Dim tval(,) As Object
        Dim tcol, valx As String
        Dim ii As Object
        Dim i As Object
        ' tod is the first ten characters of today's date as text; it is both compared with and
        ' stored in DateO, so both must use the same string form.
        tod = Mid(Today, 1, 10)
        bb = False
        Label1.Visible = True
        Button1.Text = "PATIENTEZ"
        ' Rows are read in ordre order, so table row i pairs with the i-th value (or i-th pair)
        ' scraped from the page.
        sql = "select * from CoursJ order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJ")
        dtt1 = dts1.Tables("CoursJ")
        nb1 = dtt1.Rows.Count
        ' The first row's DateO acts as the refresh marker for the whole table; when it already
        ' equals today nothing is downloaded. An empty CoursJ table makes Rows(0) fail here.
        If dtt1.Rows(0)("DateO") <> tod Then
            bcp()

            'lance Excel
            xls = CreateObject("Excel.Application")

            xls.Caption = "Mon fichier Excel"
            xls.Workbooks.Add() 'Ajoute un classeur
            xls.Worksheets(1).Name = "Feuil1" 'Renomme Feuil1
            xls.Worksheets(2).Name = "Feuil2" 'Renomme Feuil2
            Dim oQT As Object
            'Crée un objet QT dans la collection QT et importe 
            'une requete Web pointant l'adresse URL spécifiée 
            oQT = xls.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBkamBillets, destination:=xls.Worksheets(1).Range("$A$1"))
            With oQT
                'Récupère les données dans la colonne A
                .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"
                'Ajoute les colonnes au tableau
                .FieldNames = True
                ' Formate les cellules suivant le format de départ
                .RowNumbers = False
                .FillAdjacentFormulas = False
                .PreserveFormatting = True
                .RefreshOnFileOpen = False
                .BackgroundQuery = True
                .SavePassword = False
                .SaveData = True
                ' Change la largeur des cellules si nécessaire
                .AdjustColumnWidth = True
                ' Spécifie un délai de rafraîchissement de 0 minute
                .RefreshPeriod = 0
                .WebPreFormattedTextToColumns = True
                .WebConsecutiveDelimitersAsOne = True
                .WebSingleBlockTextImport = False
                .WebDisableDateRecognition = False
                .WebDisableRedirections = False
                ' Refreshing with BackgroundQuery False blocks until the page is imported, so the
                ' cells read below are already filled.
                .Refresh(BackgroundQuery:=False)
            End With
            'Libere memoire avant de sortir de la macro
            oQT = Nothing
            tcol = ""

            ' First index 0 holds column B values and 1 holds column C values; the second index is
            ' the sheet row minus 2, so rows 2 to 34 fill slots 0 to 32.
            tval = New Object(2, 32) {}

            f = 1
            nl = 1
            valx = ""

            For f = 0 To 1
                If f = 0 Then tcol = "B"
                If f = 1 Then tcol = "C"
                For nl = 2 To 34
                    zz = "" : aa = 0

                    If nl = 2 Then
                        valx = xls.Worksheets(1).Range(tcol & nl).text
                    End If

                    zz = xls.Worksheets(1).Range(tcol & nl).text

                    ' Commas become dots because Val only accepts a dot as decimal separator; for
                    ' example "10,8523" then reads as 10.8523 instead of 10.
                    For ii = 1 To Len(zz)
                        If Mid(zz, ii, 1) = "," Then
                            aa = aa & "."
                        Else
                            aa = aa & Mid(zz, ii, 1)
                        End If
                    Next ii
                    ' Blank or non-numeric cells give zero and leave their slot Nothing.
                    If Val(aa) > 0 Then

                        tval(f, nl - 2) = Val(aa)

                    End If

                    ' After each column's last row, equal values in slots 0/1 and 2/3 mean every
                    ' rate appears twice in a row, so bb switches the copy below to every second
                    ' slot.
                    If nl = 34 AndAlso tval(f, 0) IsNot Nothing AndAlso (tval(f, 0) = tval(f, 1) And tval(f, 2) = tval(f, 3)) Then
                        bb = True
                    End If

                    valx = zz
                Next nl
            Next
            ' Alerts are turned off so closing the unsaved workbook does not stop on a save
            ' prompt.
            xls.DisplayAlerts = False
            xls.ActiveWorkbook.Close()
            xls.Workbooks.Close()
            xls.Application.Quit()
            xls = Nothing
            nc = 8

            f = 1
            nl = 1
            fx = 1
            ' nc is the source slot for the doubled layout and advances by 2 per table row,
            ' reading slots 0, 2, 4 and so on.
            nc = 0

            For i = 0 To nb1 - 1
                If bb = False Then

                    dtt1.Rows(i)("C1") = tval(0, i)
                    ' C2 and C3 are the midpoint of the two columns minus and plus 2%, with four
                    ' decimals: for 10.80 and 11.00 the midpoint 10.90 gives 10.6820 and 11.1180;
                    ' VC keeps the plain midpoint.
                    dtt1.Rows(i)("C2") = Format(((tval(0, i) + tval(1, i)) / 2) - ((0.02 * (tval(0, i) + tval(1, i))) / 2), "00.0000")
                    dtt1.Rows(i)("C3") = Format(((tval(0, i) + tval(1, i)) / 2) + ((0.02 * (tval(0, i) + tval(1, i))) / 2), "00.0000")
                    dtt1.Rows(i)("VB") = tval(1, i)
                    dtt1.Rows(i)("VC") = Format(((tval(0, i) + tval(1, i)) / 2), "00.0000")
                    ' tabl2 is read one position ahead of the table row.
                    dtt1.Rows(i)("CA") = tabl2(0, (i + 1))
                    dtt1.Rows(i)("CV") = tabl2(1, (i + 1))
                    ' EurUsd divides the first column-B rate by the next distinct one: slot 1
                    ' here, slot 2 in the doubled layout.
                    dtt1.Rows(i)("EurUsd") = tval(0, 0) / tval(0, 1)
                    dtt1.Rows(i)("DateO") = tod
                    ' A fresh command builder supplies dta1's update command before each write to
                    ' CoursJ.
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "CoursJ")
                Else

                    dtt1.Rows(i)("C1") = tval(0, nc)
                    dtt1.Rows(i)("C2") = Format(((tval(0, nc) + tval(1, nc)) / 2) - ((0.02 * (tval(0, nc) + tval(1, nc))) / 2), "00.0000")
                    dtt1.Rows(i)("C3") = Format(((tval(0, nc) + tval(1, nc)) / 2) + ((0.02 * (tval(0, nc) + tval(1, nc))) / 2), "00.0000")
                    dtt1.Rows(i)("VB") = tval(1, nc)
                    dtt1.Rows(i)("VC") = Format(((tval(0, nc) + tval(1, nc)) / 2), "00.0000")
                    dtt1.Rows(i)("CA") = tabl2(0, (i + 1))
                    dtt1.Rows(i)("CV") = tabl2(1, (i + 1))
                    dtt1.Rows(i)("EurUsd") = tval(0, 0) / tval(0, 2)
                    dtt1.Rows(i)("DateO") = tod
                    nc = nc + 2

                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "CoursJ")

                End If
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJ")
            ' Clearing dts1 makes the next call reload from the database.
            dts1.Clear()
        End If
        ' FPrt is shown whether or not a download took place, and the waiting label and button
        ' text are restored.
        FPrt.Show()
        Label1.Visible = False
        Button1.Text = "Télécharger Cours BKAM"
    End Sub
 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Validate and EndEdit push pending edits from the controls and binding source into
        ' ChangeGDataSet before UpdateAll writes it to the database.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        Me.Dispose()
        Me.Hide()
        FMenu.Show()

    End Sub


End Class
