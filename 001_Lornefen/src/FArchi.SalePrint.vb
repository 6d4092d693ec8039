' Fills the "Vente" sheet of Achatvente.xlsx, found in the application's startup folder, with the
' rows of dtt and the establishment's details, then prints it. ImpV starts a hidden Excel instance
' through COM and writes client and operation details for each row. It stacks each row's currency,
' amount, rate and counter-value into one cell per column, then writes the total of the
' counter-values. Printing depends on NbreB. Afterwards the workbook is saved and Excel is quit,
' with FinRel called before quitting on both the normal path and the error path.
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Office
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.Excel.XlFileFormat
Imports Microsoft.Office.Interop.Excel.XlPaperSize


Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    'Achat Vente
    Sub ImpV()
        Dim XLapp As Microsoft.Office.Interop.Excel.Application
        Dim XLFeuil As Microsoft.Office.Interop.Excel.Worksheet

        ' The COM class is created from this class id through Type.GetTypeFromCLSID and Activator,
        ' and the returned object is held as the Interop Application.
        Dim clsid As New Guid("00024500-0000-0000-C000-000000000046")
        XLapp = Activator.CreateInstance(Type.GetTypeFromCLSID(clsid))

        XLapp.Visible = False

        XLapp.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
        XLFeuil = XLapp.ActiveWorkbook.Worksheets("Vente")

        ' From here on, a runtime error jumps to ErrVente, which closes Excel without saving
        ' and passes the error on to the caller.
        On Error GoTo ErrVente

        '----------------Vente devises-----------------
        XLapp.Visible = False
        XLapp.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
        XLFeuil = XLapp.ActiveWorkbook.Worksheets("Vente")

        Dim soto As Double = 0
        Dim vi As Integer
        ' Cells A5 to A20 are rewritten on every pass, so after the loop they hold the last row's
        ' values. With no rows the loop body never runs, A23 to F23 keep the template's contents
        ' and F24 gets 0.
        For vi = 0 To dtt.Rows.Count - 1

            XLFeuil.Range("A5").Value = " Dénomination: " & xEtablis
            XLFeuil.Range("A6").Value = " Identifiant: " & codEtablis
            XLFeuil.Range("A7").Value = " Adresse: " & AdressEtab
            ' Mid takes 8 characters starting at position 12 of Heure. For text shaped like
            ' "dd/MM/yyyy HH:mm:ss" that is the "HH:mm:ss" part.
            XLFeuil.Range("A9").Value = "Référence Bordereau N°: " & dtt.Rows(vi).Item("NumBT") & "  Date: " & dtt.Rows(vi).Item("DateO") & "  Heure: " & Mid(dtt.Rows(vi).Item("Heure"), 12, 8)

            XLFeuil.Range("A10").Value = "INFORMATION CLIENT"
            XLFeuil.Range("A11").Value = "Personne Physique:  X  Personne morale: "
            XLFeuil.Range("A12").Value = "Qualité du bénéficiaire:  " & dtt.Rows(vi).Item("Cédants")

            XLFeuil.Range("A13").Value = "IDENTIFICATION CLIENT"
            XLFeuil.Range("A14").Value = "  Nom et Prénom ou Raison Sociale: " & dtt.Rows(vi).Item("Client")
            XLFeuil.Range("A15").Value = " Adresse: " & dtt.Rows(vi).Item("Adresse")
            XLFeuil.Range("A16").Value = " Passeport: " & dtt.Rows(vi).Item("Pièce") & "  CIN: " & dtt.Rows(vi).Item("CNI")

            XLFeuil.Range("A17").Value = " INFORMATION OPERATION"
            XLFeuil.Range("A18").Value = " Nature de l’Opération: " & dtt.Rows(vi).Item("NatDotation")
            XLFeuil.Range("A19").Value = " Justificatif du Rachat: "
            XLFeuil.Range("A20").Value = " Numéro du justificatif: "

            n3 = 0


            ' The first row seeds the four detail cells, and every later row is appended to what
            ' is already there.
            If vi = 0 Then
               XLFeuil.Range("A23").Value = dtt.Rows(0).Item("NatureDevise")
               XLFeuil.Range("D23").Value = dtt.Rows(0).Item("MontantVendu")
               XLFeuil.Range("E23").Value = dtt.Rows(0).Item("CoursAppliqué")
               XLFeuil.Range("F23").Value = dtt.Rows(0).Item("ContreValDH")

            End If

            If vi >= 1 Then

               ' Each later value follows a Chr(10) & Chr(13) pair, so with two rows D23 holds
               ' both amounts on separate lines of one cell.
               XLFeuil.Range("A23").Value = XLFeuil.Range("A23").Value & Chr(10) & Chr(13) & dtt.Rows(vi).Item("NatureDevise")
               XLFeuil.Range("D23").Value = XLFeuil.Range("D23").Value & Chr(10) & Chr(13) & dtt.Rows(vi).Item("MontantVendu")
               XLFeuil.Range("E23").Value = XLFeuil.Range("E23").Value & Chr(10) & Chr(13) & dtt.Rows(vi).Item("CoursAppliqué")
               XLFeuil.Range("F23").Value = XLFeuil.Range("F23").Value & Chr(10) & Chr(13) & dtt.Rows(vi).Item("ContreValDH")

            End If
            ' The total is built from every row. For example, counter-values of 100 and 250 give
            ' 350 in F24.
            soto = soto + dtt.Rows(vi).Item("ContreValDH")
        Next
        XLFeuil.Range("F24").Value = soto
        XLFeuil.Range("C25").Value = "Cachet et Signature de point de change"
        XLFeuil.Range("A32").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
        XLFeuil.Range("A33").Value = "Num d'autorisation de l'office des changes: " & codEtablis
        XLFeuil.Range("A34").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
        XLFeuil.Range("A35").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE & "    " & xutilis
        ' Only the values 1 and 2 print. Any other NbreB skips printing, but the workbook is still
        ' saved and closed.
        If NbreB = 2 Then
            XLFeuil.PrintOut(Copies:=2)
        End If
        If NbreB = 1 Then
            XLFeuil.PrintOut(Copies:=1)
        End If
        '---------------Fin Vente-------------------------


        XLapp.DisplayAlerts = False
        ' Alerts are turned off first so that saving and closing raise no prompt in the hidden
        ' instance.
        XLapp.Save()
        XLapp.Workbooks("Achatvente.xlsx").Close(SaveChanges:=True)
        FinRel()


        XLapp.Workbooks.Close()

        XLapp.Application.Quit()
        XLapp.Quit()


        XLapp = Nothing

        Exit Sub

ErrVente:
        ' The exception is taken before the cleanup calls so that the original error is the one
        ' rethrown once Excel is closed.
        Dim exVente As Exception = Err.GetException()
        XLapp.DisplayAlerts = False
        XLapp.Workbooks("Achatvente.xlsx").Close(SaveChanges:=False)
        FinRel()
        XLapp.Quit()
        XLapp = Nothing
        Throw exVente


    End Sub

End Class
