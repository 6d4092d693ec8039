''' <summary>
''' Loads the CoursJ table from the Jet database ChangeG.mdb in the program's startup folder and
''' keeps each row's C2, Devises and Code values in arrays indexed by row position. A timer moves a
''' progress bar while a web page loads. When a browser finishes loading, its handler copies the
''' page HTML into a text box and sets pass to 1. Changing TextBox2's text scans the HTML for the
''' "instrument-price-last" marker and shows the characters after it. The shared pass flag controls
''' activation: 0 restarts the timer, and 2 ends the program.
''' </summary>
Public Class FCours
    Dim cnx, cnx1 As Data.OleDb.OleDbConnection
    Dim cmd, cmd1 As Data.OleDb.OleDbCommand
    Dim dta, dta1, dta2 As Data.OleDb.OleDbDataAdapter
    Dim cmdb, cmdb1 As Data.OleDb.OleDbCommandBuilder
    Dim dts As New DataSet
    Dim dts1 As New DataSet
    Dim dtt, dtt1 As DataTable
    Dim dtc, dtc1 As DataColumn
    Dim dtr, dtr1 As DataRow
    Dim rownum, rownum1, nbre As Integer, conn, conn1, sql, sql1 As String, xdat1 As Object = Today, xdat As Object = Today, n1, n2, n3, xnbonV, xnbon, nbnb As VariantType
    Public yy, zz, mm As Object
    Public l As Object
    Public i, j, k, m, aa As Object
    Public tab2(128), tab3(128), tab1(128), tabCA(15), tabCV(15), T1(15), T2(15), T3(15), T4(15), T5(15), T6(15), T7(15), T8(15), Tdev(15), TCdev(15), CoursXE, val1, val2, val3 As Object
    Public tabdiff1(15)
    Public tabdiff2(15) As Object
    Public xdate, DatJ, DatJA As Date
    Public _right As String
    Public page As Object = ""
    Public xx As Object
    Dim nb As Double
    Dim pass As Object = 0

    ''' <summary>
    ''' Both index arguments are ignored, so every index reads and writes the single _right field.
    ''' </summary>
    Private Property Right(ByVal zz As String, ByVal p2 As Integer) As String
        Get
            Return _right
        End Get
        Set(ByVal value As String)
            _right = value
        End Set
    End Property

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim xnbre As String
        Dim texte, cherche, sqlx As String
        Dim v1, v2 As Double
        Dim kk, u, v As Integer
        Dim c, y As Object

        Exit Sub
        For c = 0 To y
            yy = InStr(texte, cherche)
            zz = Mid(texte, yy + 8, 7)
            aa = ""
            For q = 1 To Len(zz)
                If Mid(zz, q, 1) = "," Then aa = aa & "." Else aa = aa & Mid(zz, q, 1)
            Next q
            If kk = 0 Then xnbre = aa : kk = kk + 1
            If mm = 0 Then v1 = Val(aa)
            If mm = 1 Then v2 = Val(aa)
            If mm = 0 Then val1 = Val(aa)
            If mm = 4 Then If Val(aa) = val1 Then val2 = 1
            tab2(mm) = aa
            texte = Mid(texte, yy + 8, Len(texte) - yy + 8)
            mm = mm + 1
            If val1 = 0 And mm > 32 Then Exit For
            If mm >= 32 Then Exit For
        Next c

        c = 2
        k = 0
        For u = 0 To 15
            T1(u) = tab2(c - 2)
            T2(u) = tab2(c - 1)
            T3(u) = (Val(tab2(c - 2)) + Val(tab2(c - 1))) / 2 - 0.02 * (Val(tab2(c - 2)) + Val(tab2(c - 1))) / 2
            T4(u) = (Val(tab2(c - 2)) + Val(tab2(c - 1))) / 2 + 0.02 * (Val(tab2(c - 2)) + Val(tab2(c - 1))) / 2
            tabdiff1(u) = T1(u)
            c = c + 2
        Next u

        dts.Clear()
        Dim cmd As New OleDb.OleDbCommand(sqlx)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "CoursJ")
        dtt = dts.Tables("CoursJ")
        nb = dtt.Rows.Count
        For v = 0 To 15

            dtt.Rows(v)("Id") = v
            dtt.Rows(v)("Ordre") = v
            dtt.Rows(v)("Code") = TCdev(v)
            dtt.Rows(v)("Devises") = Tdev(v)
            dtt.Rows(v)("CA") = tabl1(0, v + 1)
            dtt.Rows(v)("CV") = tabl1(1, v + 1)
            dtt.Rows(v)("VC") = Val(tabdiff1(v))
            dtt.Rows(v)("C1") = Val(T1(v))
            dtt.Rows(v)("C2") = Val(T3(v))
            dtt.Rows(v)("C3") = Val(T4(v))
            dtt.Rows(v)("VB") = Val(T2(v))
            dtt.Rows(v)("EurUsd") = Format(Val(T3(0)) / Val(T3(1)), "00.0000")
            dtt.Rows(v)("DateO") = DatJ
            If v <> 6 And v <> 7 And v <> 8 And v <> 14 Then dtt.Rows(v)("EUI") = -Format((Val(tabdiff2(v)) - Val(tabdiff1(v))) * 10000, "00.000") Else dtt.Rows(v)("EUI") = -Format((Val(tabdiff2(v)) - Val(tabdiff1(v))) * 100, "00.000")

        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "CoursJ")
        pass = 1
        FPrt.Show()
        dts.Clear()
        pass = 2
        ProgressBar1.Visible = False
    End Sub
    Public Sub txt1()
    End Sub
    ''' <summary>
    ''' Activated fires each time the form regains focus, so the database is reloaded on every
    ''' return. On Error Resume Next means a failed open, an empty table or a bad index skips that
    ''' statement without raising an error.
    ''' </summary>
    Private Sub Fhtml_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        xdate = Today

        On Error Resume Next


        ' The timer restarts only while pass is 0. A completed page load sets pass to 1, which
        ' stops the progress bar from restarting.
        If pass = 0 Then Timer1.Start()
        ProgressBar1.Value = 0
        ' End terminates the whole application at once, without the usual form closing events.
        If pass = 2 Then
            End
        Else
            Dim j As Integer = 0

            ' The database path is built from Application.StartupPath, so ChangeG.mdb must sit
            ' beside the executable.
            conn = "provider = microsoft.jet.oledb.4.0 ; data source = " &
                         Application.StartupPath & "\ChangeG.mdb;"
            sql = "select * from CoursJ order by ordre"

            cnx = New OleDb.OleDbConnection
            cnx.ConnectionString = conn
            cnx.Open()
            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "CoursJ")
            cnx.Close()
            dtt = dts.Tables("CoursJ")


            ' n is a Byte, so the row count must stay within 0–255. The arrays hold indices 0 to
            ' 15, so at most the first 16 rows can be stored.
            Dim n As Byte
            n = dtt.Rows.Count
            rownum = 0
            ' This reads the second column of the first row, so it relies on at least one row and
            ' on the table's column order.
            DatJA = dtt.Rows(0)(1)
            For j = 0 To n - 1
                tabdiff1(j) = dtt.Rows(j)("C2")
                Tdev(j) = dtt.Rows(j)("Devises")
                TCdev(j) = dtt.Rows(j)("Code")
            Next

            ' Both are cleared so that the second Fill below does not append duplicate rows to the
            ' same table.
            dtt.Clear()
            dts.Clear()

            ' The second load refreshes dtt and nb. It also keeps the first row's DateO in xdat1
            ' for later use.
            conn = "provider = microsoft.jet.oledb.4.0 ; data source = " &
                        Application.StartupPath & "\ChangeG.mdb;"
            sql = "select * from CoursJ order by ordre"

            cnx = New OleDb.OleDbConnection
            cnx.ConnectionString = conn
            cnx.Open()
            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "CoursJ")
            dtt = dts.Tables("CoursJ")
            cnx.Close()
            nb = dtt.Rows.Count
            xdat1 = dtt.Rows(0)("DateO")
            rownum = 0
            ' Resetting pass to 0 and enabling the timer restarts the progress animation until a
            ' page finishes loading.
            pass = 0
            Timer1.Enabled = True

        End If

    End Sub
    Private Sub Fhtml_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Assigning TextBox1.Text raises TextBox1_TextChanged, so the page parsing is started from
    ''' here. Stopping the timer and setting pass to 1 prevents the next activation from restarting
    ''' the progress bar.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        TextBox1.Text = WebBrowser1.DocumentText
        nb = Len(WebBrowser1.DocumentText)
        Timer1.Enabled = False
        pass = 1

    End Sub

    ''' <summary>
    ''' End terminates the application at once, without hiding or closing the forms first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        End
    End Sub

    Private Sub Timer1_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 4, and Activated resets the value to 0. After 25 ticks the value is
        ' exactly 100, which stops the timer before the bar's maximum would be exceeded.
        ProgressBar1.Value = ProgressBar1.Value + 4
        If ProgressBar1.Value = 100 Then
            Timer1.Enabled = False
            Timer1.Stop()


        End If
    End Sub

    ''' <summary>
    ''' Hide keeps this instance and its fields alive, so pass and the loaded data survive the
    ''' return to FMenu.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Hide()
        FMenu.Show()

    End Sub

    ''' <summary>
    ''' This mirrors the first browser's handler, but the text goes to TextBox2, whose TextChanged
    ''' handler then searches for the price marker.
    ''' </summary>
    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        TextBox2.Text = WebBrowser2.DocumentText
        nb = Len(WebBrowser2.DocumentText)
        Timer1.Enabled = False
        pass = 1
    End Sub

    ''' <summary>
    ''' tabl1 is local to this handler and is rebuilt as 4 by 16 zeros on every text change. DatJ is
    ''' set to today's date.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim zz1 As String
        Dim i As Object
        Dim k, j As Integer
        Dim page As String = TextBox2.Text
        Dim tabl1(3, 15) As Object
        DatJ = Today
        zz1 = ""
        k = 0
        j = 0
        For k = 0 To 3 : For j = 0 To 15
                tabl1(k, j) = 0
            Next j
        Next k
        mm = 0
        l = 1
        Dim taux As String
        taux = "instrument-price-last"
        ' Both branches exit, so the loop body runs at most once. InStr returns the 1-based
        ' position of the first match, or 0 when the marker is missing.
        For i = 0 To Len(page) - 1
            yy = InStr(page, taux)
            If yy = 0 Then Exit For
            ' This takes 30 characters starting at the marker. The marker has 21 characters, so
            ' positions 22–23 are skipped and Mid(zz, 24, 7) keeps the next seven characters. For
            ' example, if yy is 500, the text shown covers page positions 523–529.
            zz = Mid(page, yy, 30)
            zz = Mid(zz, 24, 7)
            MsgBox(zz)
            Exit For
        Next i
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
