' Holds the state that the screens share and the routines that most of them call to reach the Jet
' database ChangeG.mdb. connect17 opens the single connection cnx when it is needed. Each routine
' then fills a DataSet through a new OleDbCommand and adapter, edits the rows, and writes them
' back through an OleDbCommandBuilder. The globals dts/dts1/dts2, dtt/dtt1/dtt2, nb and nb1 are
' reused from one routine to the next, so each result stays in them only until the next routine
' clears them. achatcsv2, for example, expects its caller to have set dtt1, nb1, vdat and
' codetablis1, and caisseJ, AchVentJ, achventDJ and VerifOrdre expect cnx to be open already.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Partial Module Module1

    ''' <summary>
    ''' The one connection on ChangeG.mdb. deconnect closes it and sets it to Nothing, and routines
    ''' such as caisseJ and VerifOrdre attach their commands to it without opening it themselves.
    ''' </summary>
    Public cnx As OleDbConnection
    Public cmd As OleDbCommand
    Public cmd1 As OleDbCommand
    Public cmd2 As OleDbCommand
    Public dta As OleDbDataAdapter
    Public dta1 As OleDbDataAdapter
    Public dta2 As OleDbDataAdapter
    ''' <summary>
    ''' Each builder is created over its adapter just before Update. This lets the adapter generate
    ''' INSERT and UPDATE commands from its SELECT; without a builder, Update on added or changed
    ''' rows would have no command to run.
    ''' </summary>
    Public cmdb As OleDbCommandBuilder
    Public cmdb1 As OleDbCommandBuilder
    Public cmdb2 As OleDbCommandBuilder

    ''' <summary>
    ''' These DataSets are cleared rather than recreated before each fill, so a refilled table of
    ''' the same name does not keep the previous routine's rows.
    ''' </summary>
    Public dts As New DataSet
    Public dts1 As New DataSet
    Public dts2 As New DataSet
    Public dtt As DataTable
    Public dtt1 As DataTable
    Public dtt2 As DataTable
    Public dtr As DataRow
    Public nbre As Integer
    Public sql As String
    Public xx, vdat, fich10 As Object
    Public A() As Object, codetablis1 As String, fich2, CodeDevise As Object
    Public trouve As Boolean
    Public xtotal As Double
    Public xdate, xdat1, xdat2 As Date
    Public nb, nb1 As Object
    ' the state the screens share: slips and counters
    Public numbon, NumBTV, xnbon, nb2, nb3, nb4, n3, rownum, Ligne As Object
    Public xcas, xnbre, xnbre1 As Integer
    Public tabM(4, 1) As Object
    Public totD As Double
    ' print and default settings (Defaut)
    Public defImp, defNbre, defDord, NbreB As Integer
    Public defClient, defpays, defPay, defBank As String
    Public ImpDrct As Boolean
    Public saisie As Boolean
    Public XEmailS, xEmailC, fich11 As Object
    ' till and rates
    Public CaisseGen As Double
    Public CaisseU1, CaisseU2, xcaisse As Object
    Public xcours, xcours1, xcoursA, xcoursV, xcoursMoy As Object
    Public COUREUR, COURUSD, COURGBP, COURCHF As Object
    ' client and sale fields
    Public xnom, xpiece, xCIN, xadresse, xcodeD, xcodeOP, xcodpays, xcedant, xcédant, xCND, xcodDot As Object
    Public xnid, xID, xpays, xdotation, xrachat, xmineur, xNatureMR, xnationalite, xcodebnk, xutilis As Object
    Public xmontantAch, xmontantVent, xcontrvalDH, xsomme, xcommis As Double
    ' the office's details (etablis)
    Public xEtablis, AdressEtab, xvilleE, xTel, xFax, xRC, xIF, xICE, xCNSS, xPatente, xCompte As String
    Public XCapital As Object
    ' statements, sending and archives
    Public trimestre, FichTR As String
    Public Numcircul, crd1, crd2 As Integer
    Public tab1(128), tab2(128), tab3(128) As Object
    Public AnFin, xan, xan1, xan2, xan3, xmois As Object
    Public moisenv As Integer
    Public xdat3, xdat4 As Date
    Public EnvCompt, Carchi, ValEnvoi, PassEnvoiG, EnvJ, EnvM, EnvoiDork As Boolean
    Public envoiA As Integer
    Public CommisGM, ModCommis As Double
    Public var111, fich3, Enregistrement, conn As Object
    Public dtr2 As DataRow
    ''' <summary>
    ''' Appends one semicolon-separated line for each of rows 0 to nb1 - 1 of dtt1 to
    ''' StartupPath\&lt;vdat&gt;-&lt;codetablis1&gt;-v02.csv, and leaves that file name in fich10.
    ''' dtt1 must have every column read below, and nb1 must not be larger than its row count.
    ''' Because the file is opened for append, a second call with the same vdat adds the lines again
    ''' instead of replacing them.
    ''' </summary>
    Sub achatcsv2()
        Dim fx1 As String
        Dim ts As StreamWriter
        Dim compt As Object
        fx1 = vdat & "-" & codetablis1 & "-v02.csv"
        fich10 = ""
        fich10 = fx1
        ts = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & fx1, True)
        xx = ""
        For compt = 0 To nb1 - 1
            ' Fields are written in this fixed order. Right(HeureB, 8) keeps only the last eight
            ' characters, so a stored value that ends in 14:05:09 is written as 14:05:09.
            xx = dtt1.Rows(compt)("Numautorise") & ";" & dtt1.Rows(compt)("DateB") & ";" & dtt1.Rows(compt)("Numbord") & ";" & _
                    dtt1.Rows(compt)("CodeDevise") & ";" & Microsoft.VisualBasic.Right(dtt1.Rows(compt)("HeureB"), 8) & ";" & _
                   dtt1.Rows(compt)("NatureCli") & ";" & dtt1.Rows(compt)("CodePays") & ";" & dtt1.Rows(compt)("NomClient") & ";" & _
                    dtt1.Rows(compt)("NatureID") & ";" & dtt1.Rows(compt)("NumID") & ";" & dtt1.Rows(compt)("Adresse") & ";" & _
                    dtt1.Rows(compt)("NumDeclarImport") & ";" & dtt1.Rows(compt)("DateDeclarImport") & ";" & dtt1.Rows(compt)("NatDot") & ";" & _
                    dtt1.Rows(compt)("MontantDevise") & ";" & dtt1.Rows(compt)("Cours") & ";" & dtt1.Rows(compt)("ContreValDH")
            ts.WriteLine(xx)
            xx = ""
        Next
        ts.Close()
        fich2 = ts
    End Sub
    ''' <summary>
    ''' Snapshots the till as one new Caisse row stamped with today's date and time. Column index 3
    ''' gets the caisse amount of the Devise row with the lowest ordre, index 4 the next one, and so
    ''' on. The Caisse column layout must therefore follow Devise's row order and have at least nb +
    ''' 3 columns. nb is left holding the Devise row count.
    ''' </summary>
    Sub caisseJ()
        Dim ii As Object
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb = dtt1.Rows.Count

        ' All Caisse rows are read even though none is edited. The fill gives the table its schema
        ' for NewRow, and the builder needs the SELECT to generate the INSERT.
        sql = "select * from Caisse "
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Caisse")
        dtt = dts.Tables("Caisse")
        nb1 = dtt.Rows.Count
        dtr = dts.Tables("Caisse").NewRow
        For ii = 0 To nb - 1
            dtr("DateO") = Today
            ' Takes eight characters from position 12 of the text of Now. That is the hh:mm:ss
            ' part when the current culture writes the date as ten characters followed by a space,
            ' as in dd/MM/yyyy.
            dtr("Heure") = Mid(Now, 12, 8)
            dtr.Item(ii + 3) = dtt1.Rows(ii)("caisse")
        Next
        ' If Devise has no rows, the loop never runs and the row is added with DateO and Heure
        ' unset.
        dts.Tables("Caisse").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Caisse")
    End Sub
    ''' <summary>
    ''' Starts a new trading day. If row 0 of Devise, the lowest ordre, has a DateJ other than
    ''' today, every currency gets DateJ = today and AchatJ, VenteJ and Caisse1 = 0, and the table
    ''' is saved. On the same day nothing is written, so repeated calls change nothing. An empty
    ''' Devise table makes Rows(0) throw.
    ''' </summary>
    Sub AchVentJ()
        Dim ii As Object
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        xdat1 = dtt1.Rows(0)("DateJ")
        xdat2 = Today()
        ' Only row 0 is compared, so all Devise rows are assumed to share the same DateJ.
        If xdat1 <> xdat2 Then
            For ii = 0 To nb1 - 1
                dtt1.Rows(ii)("DateJ") = xdat2
                dtt1.Rows(ii)("AchatJ") = 0
                dtt1.Rows(ii)("VenteJ") = 0
                dtt1.Rows(ii)("Caisse1") = 0
            Next
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
        End If
    End Sub

    ''' <summary>
    ''' Loads today's Achat rows and adds up MontantAcheté per ordre value 0 to 15 into xtotal. It
    ''' then loads today's vente rows, reloads Devise, and applies the same day reset as AchVentJ.
    ''' </summary>
    Sub achventDJ()
        Dim A(15), Am(15) As Object
        Dim ii As Integer
        Dim j, k As Object
        For ii = 0 To 15
            A(ii) = 0
            Am(ii) = 0
        Next
        sql = "select * from Achat where dateO= " & Today & ""
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count
        If nb1 > 0 Then
            For ii = 0 To 15
                xtotal = 0
                For j = 0 To nb - 1
                    If dtt1.Rows(j)("ordre") = ii Then
                        xtotal = xtotal + dtt1.Rows(j)("MontantAcheté")
                    End If
                Next
            Next
        End If
        sql = "select * from vente  where dateO= " & Today & ""
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count

        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count

        xdat1 = dtt1.Rows(0)("DateJ")
        If xdat1 <> Today() Then
            For k = 0 To nb1 - 1
                dtt1.Rows(k)("DateJ") = Today
                dtt1.Rows(k)("AchatJ") = 0
                dtt1.Rows(k)("VenteJ") = 0
                dtt1.Rows(k)("Caisse1") = 0
            Next
        End If

        ' Update runs even when the day has not changed; with no modified rows it sends nothing to
        ' the database.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")
    End Sub
    ''' <summary>
    ''' Repairs slip numbering for purchases (Achat, prefix A) and then sales (vente, prefix V).
    ''' Rows are read in Heure order. At the first row whose successor is neither its number + 1 nor
    ''' + 2, that row and every later row are renumbered consecutively and their NumBT is rebuilt.
    ''' The last row's number is then stored in Nbre row 0: nachat for purchases, nvente for sales.
    ''' </summary>
    Sub VerifOrdre()
        Dim test1 As Boolean
        Dim a As Integer
        Dim NumBordR As String
        Dim y2 As VariantType
        Dim x, j, ii As Object
        xdate = DateValue(Today)
        a = 0
        Dim n2 As String = ""
        n2 = xdate
        sql = "select * from Achat order by Heure"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count

        If nb1 > 0 Then
            nbre = dtt1.Rows(0)("Numborderau")
            xdat1 = dtt1.Rows(0)("DateO")
            ' y2 is the last two characters of row 0's DateO text, converted to a number. It is
            ' appended after the slash in every NumBT rebuilt below.
            y2 = Right(xdat1, 2)
            NumBordR = ""


            trouve = False
            For x = 0 To nb1 - 1
                nbre = dtt1.Rows(x)("Numborderau")
                ' Only rows whose number + 2 does not exceed the row count are checked. With 5
                ' rows, a row numbered 4 or more is never tested, and the test never reads past
                ' the last row.
                If nbre + 2 <= nb1 Then

                    ' A gap of one is accepted. For 1, 2, 4 the row numbered 2 passes, because 4 =
                    ' 2 + 2. For 1, 2, 3, 7, 8 the row numbered 3 fails, because 7 is neither 4
                    ' nor 5.
                    test1 = dtt1.Rows(x + 1)("Numborderau") <> nbre + 1 And dtt1.Rows(x + 1)("Numborderau") <> nbre + 2
                    If test1 = True Then

                        trouve = True
                        ' Row index nbre - 1 is taken as the row that should carry number nbre, so
                        ' numbers are expected to run 1, 2, 3 in Heure order. In the 1, 2, 3, 7, 8
                        ' example, rows 2 to 4 become 3, 4, 5.
                        For j = nbre - 1 To nb1 - 1
                            dtt1.Rows(j)("Numborderau") = nbre
                            ' These ranges pad the number to at least five digits. 7 gives A00007,
                            ' 123 gives A00123, and 12345 gives A12345, each followed by "/" and
                            ' y2.
                            test1 = nbre < 10
                            If test1 Then
                                NumBordR = "A0000" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 10 And nbre < 100
                            If test1 Then
                                NumBordR = "A000" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 100 And nbre < 1000
                            If test1 Then
                                NumBordR = "A00" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 1000 And nbre < 10000
                            If test1 Then
                                NumBordR = "A0" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 10000
                            If test1 Then
                                NumBordR = "A" & nbre & "/" & y2
                            End If
                            dtt1.Rows(j)("NumBT") = NumBordR
                            nbre = nbre + 1
                        Next
                        ' The loop stops after the first renumbering; later rows are already
                        ' covered because the inner loop runs to the end.
                        x = nb1 + 1
                    End If
                End If
                test1 = trouve
                If test1 Then
                    Exit For
                End If
            Next
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Achat")
            nb1 = dtt1.Rows.Count
            ' a takes the number of the last row in Heure order after the fix. If Achat is empty,
            ' a stays 0 and nachat is set to 0.
            a = dtt1.Rows(nb1 - 1)("NumBorderau")
        End If

        sql = "select * from Nbre"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "Nbre")
        dtt2 = dts2.Tables("Nbre")
        ' Nbre must already have a row; if it is empty, Rows(0) throws.
        dtt2.Rows(0)("nachat") = a
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")

        '+++++vente +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        a = 0
        sql = "select * from vente order by Heure"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count

        If nb1 > 0 Then
            nbre = dtt1.Rows(0)("Numborderau")
            xdat1 = dtt1.Rows(0)("DateO")
            y2 = Right(xdat1, 2)
            NumBordR = ""


            trouve = False
            For ii = 0 To nb1 - 1
                nbre = dtt1.Rows(ii)("Numborderau")
                If nbre + 2 <= nb1 Then
                    test1 = dtt1.Rows(ii + 1)("Numborderau") <> nbre + 1 And dtt1.Rows(ii + 1)("Numborderau") <> nbre + 2
                    If test1 Then
                        trouve = True
                        For j = nbre - 1 To nb1 - 1
                            dtt1.Rows(j)("Numborderau") = nbre
                            test1 = nbre < 10
                            If test1 Then
                                NumBordR = "V0000" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 10 And nbre < 100
                            If test1 Then
                                NumBordR = "V000" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 100 And nbre < 1000
                            If test1 Then
                                NumBordR = "V00" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 1000 And nbre < 10000
                            If test1 Then
                                NumBordR = "V0" & nbre & "/" & y2
                            End If
                            test1 = nbre >= 10000
                            If test1 Then
                                NumBordR = "V" & nbre & "/" & y2
                            End If
                            dtt1.Rows(j)("NumBT") = NumBordR
                            nbre = nbre + 1
                        Next
                        ii = nb1 + 1
                    End If
                End If
                test1 = trouve
                If test1 Then
                    Exit For
                End If
            Next
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "vente")
            nb1 = dtt1.Rows.Count
            a = dtt1.Rows(nb1 - 1)("NumBorderau")
            ' dtt2 still holds the Nbre table from the purchase step, because dts2 is not cleared
            ' in between. Unlike nachat, nvente is written only when vente has rows.
            dtt2.Rows(0)("nvente") = a
            cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Nbre")
        End If


        ' This message is shown whether or not any row was renumbered.
        MsgBox("C'est Vérifié !!")
    End Sub

    ''' <summary>
    ''' Opens cnx on ChangeG.mdb beside the program. It is called before most jobs, so an open
    ''' connection is kept as it is.
    ''' </summary>
    Public Sub connect17()
        If cnx Is Nothing OrElse cnx.State <> ConnectionState.Open Then
            ' The Jet 4.0 OLE DB provider loads only in a 32-bit process.
            conn = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
            cnx = New OleDbConnection
            cnx.ConnectionString = conn
            cnx.Open()
        End If
    End Sub
    ''' <summary>
    ''' Besides closing the connection, empties dts and dts1 but not dts2. Setting cnx to Nothing
    ''' makes the next connect17 build a new connection.
    ''' </summary>
    Public Sub deconnect()
        dts.Clear()
        dts1.Clear()
        If cnx IsNot Nothing Then cnx.Close()
        cnx = Nothing
    End Sub
    ''' <summary>
    ''' Opens cnx1 on the rates database Bureaux.mdb (table CoursJ20).
    ''' </summary>
    Public Sub connect20()
        conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\Bureaux.mdb;"
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
    End Sub
    ''' <summary>
    ''' deconnect20 and deconAncien do the same work, since both the rates file and the archives
    ''' share cnx1 and conn1.
    ''' </summary>
    Public Sub deconnect20()
        If cnx1 IsNot Nothing Then cnx1.Close()
        cnx1 = Nothing
        conn1 = Nothing
    End Sub
    ''' <summary>
    ''' Opens cnx1 on the archive of year an, StartupPath\an\ChangeG.mdb; the current year is read
    ''' from ChangeG.mdb beside the program.
    ''' </summary>
    Public Sub connectAncien(ByVal an)
        If an <> Year(Today) Then
            ' Dir returns "" when the file does not exist. The routine then returns after the
            ' message without touching cnx1, so the caller's next use of cnx1 finds whatever it
            ' held before.
            If Dir(Application.StartupPath & "\" & an & "\ChangeG.mdb", FileAttribute.Normal) = "" Then
                MsgBox("Archive non Trouvé !!")
                Exit Sub
            End If
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\" & an & "\ChangeG.mdb;"
        Else
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
        End If
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
    End Sub
    Public Sub deconAncien()
        If cnx1 IsNot Nothing Then cnx1.Close()
        cnx1 = Nothing
        conn1 = Nothing
    End Sub
    ''' <summary>
    ''' The office's details, row 0 of etablis, into the globals the slips and statements print.
    ''' </summary>
    Public Sub Etab()
        Dim dsE As New DataSet
        Dim cmdE As OleDbCommand
        Dim dtaE As OleDbDataAdapter
        Dim rE As DataRow
        connect17()
        cmdE = New OleDbCommand("select * from etablis")
        cmdE.Connection = cnx
        dtaE = New OleDbDataAdapter(cmdE)
        dtaE.Fill(dsE, "etablis")
        ' Only row 0 of etablis is read; an empty table makes this throw.
        rE = dsE.Tables("etablis").Rows(0)
        ' Concatenating with "" turns a DBNull field into an empty string, so the text globals are
        ' never DBNull.
        xEtablis = rE("nometab") & ""
        AdressEtab = rE("Adresse") & ""
        xvilleE = rE("ville") & ""
        xTel = rE("téléphone") & ""
        xFax = rE("faxe") & ""
        codEtablis = rE("numautorise") & ""
        xPatente = rE("patente") & ""
        xCNSS = rE("CNSS") & ""
        xRC = rE("RC") & ""
        xIF = rE("IF") & ""
        ' Capital is taken as it is, so XCapital can hold DBNull when the field is empty.
        XCapital = rE("Capital")
        xCompte = rE("Compte") & ""
        xICE = rE("ICE") & ""
    End Sub
    ''' <summary>
    ''' The office's code as it goes into file names: codEtablis with "/" turned into "-".
    ''' </summary>
    Public Sub codEtablisse()
        ' Turns "12/34" into "12-34", because "/" cannot appear in a Windows file name such as the
        ' one achatcsv2 builds. Appending "" makes a Nothing code give "".
        codetablis1 = Replace(codEtablis & "", "/", "-")
    End Sub
    ''' <summary>
    ''' The defaults set in FDefaut: bank, client and country of a new slip, the print mode
    ''' (PRC, "Impr-direct"), the purchase and sale slip layouts (Bord-A, Bord-V), the number of
    ''' copies and the two e-mail addresses.
    ''' </summary>
    Public Sub Defaut()
        Dim dsD As New DataSet
        Dim cmdD As OleDbCommand
        Dim dtaD As OleDbDataAdapter
        Dim rD As DataRow
        connect17()
        cmdD = New OleDbCommand("select * from Defaut ")
        cmdD.Connection = cnx
        dtaD = New OleDbDataAdapter(cmdD)
        dtaD.Fill(dsD, "Defaut")
        rD = dsD.Tables("Defaut").Rows(0)
        defBank = rD("Banque") & ""
        defClient = rD("Client") & ""
        defpays = rD("Pays") & ""
        defPay = defpays
        ' Val reads the leading number of the text and gives 0 for an empty or null field. "2"
        ' gives 2 and "" gives 0; the Double result is then stored as an Integer.
        defImp = Val(rD("PRC") & "")
        defDord = Val(rD("Bord") & "")
        defNbre = Val(rD("Print") & "")
        NbreB = Val(rD("NbreB") & "")
        XEmailS = rD("EmailS") & ""
        xEmailC = rD("EmailC") & ""
    End Sub
    ''' <summary>
    ''' What the menu needs at its start: the office's code, the till total of its banner and the
    ''' date attijari stamps on the rates it fetches.
    ''' </summary>
    Public Sub inifmenu()
        ' codEtablisse reads codEtablis, which Etab sets, so Etab has to run before this for
        ' codetablis1 to hold the office's code.
        codEtablisse()
        caisse2500005()
        dateAttijari = Today
    End Sub
    ''' <summary>
    ''' CaisseGen, the value in DH of every currency in the till; above 500 000 DH the menu's
    ''' banner asks for a bank deposit.
    ''' </summary>
    Public Sub caisse2500005()
        Dim dsC As New DataSet
        Dim cmdC As OleDbCommand
        Dim dtaC As OleDbDataAdapter
        Dim dttC As DataTable
        Dim d As Integer
        connect17()
        cmdC = New OleDbCommand("select * from Devise order by ordre")
        cmdC.Connection = cnx
        dtaC = New OleDbDataAdapter(cmdC)
        dtaC.Fill(dsC, "Devise")
        dttC = dsC.Tables("Devise")
        CaisseGen = 0
        ' Only currencies with a positive Caisse and a code other than "DH" count. A row with
        ' Caisse 100, AchatClientèle 10.5 and ordre 2 adds 1050. Rows with ordre 6, 7 or 8 have
        ' their product divided by 100, so Caisse 1000 at 12 adds 120.
        For d = 0 To dttC.Rows.Count - 1
            If dttC.Rows(d)("Caisse") > 0 And dttC.Rows(d)("code") <> "DH" Then
                If (dttC.Rows(d)("ordre") <> 6) And (dttC.Rows(d)("ordre") <> 7) And (dttC.Rows(d)("ordre") <> 8) Then
                    CaisseGen = CaisseGen + dttC.Rows(d)("Caisse") * dttC.Rows(d)("AchatClientèle")
                Else
                    CaisseGen = CaisseGen + (dttC.Rows(d)("Caisse") * dttC.Rows(d)("AchatClientèle")) / 100
                End If
            End If
        Next d
    End Sub
    ''' <summary>
    ''' Menu "Verif": the purchases' currency code, order and value in DH checked against Devise.
    ''' </summary>
    Public Sub verifD()
        verifOrd()
    End Sub
    ''' <summary>
    ''' End of a statement print: what is left of Excel is closed.
    ''' </summary>
    Public Sub FinRel()
        fermexcel()
    End Sub

End Module
