' Builds and snapshots an exchange-rate board: when the form is activated it fills 64 text boxes
' from tab1, tab2 and fixed currency codes and names, dates Label1 and starts Timer1. On the tick,
' paintF copies the form's client area into the shared img bitmap, and sauvdrct writes it as a
' JPEG to c:\CoursJ, hands it to FModDevise.PictB1, and calls save to copy it to several other
' drives. The form then hides and FMenu is shown. The order matters: every saving routine reads
' img, which only paintF sets.
Imports System.Drawing.Imaging
Public Class FCCF
    Private xetab = ""
    Private bounds
    Private g
    ''' <summary>
    ''' The last screen capture, written by paintF and read by sv1, sauvdrct and Button2_Click; it
    ''' stays Nothing until the first capture succeeds.
    ''' </summary>
    Private img As Image
    Private label1Base As String

    Private Sub FCCF_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Each block of sixteen boxes uses the same index per row, so TextBox1, TextBox17,
        ' TextBox33 ("EUR") and TextBox49 ("1 Euro") belong together; tab1 and tab2 must each hold
        ' at least 16 entries.
        TextBox1.Text = tab1(0)
        TextBox2.Text = tab1(1)
        TextBox3.Text = tab1(2)
        TextBox4.Text = tab1(3)
        TextBox5.Text = tab1(4)
        TextBox6.Text = tab1(5)
        TextBox7.Text = tab1(6)
        TextBox8.Text = tab1(7)
        TextBox9.Text = tab1(8)
        TextBox10.Text = tab1(9)
        TextBox11.Text = tab1(10)
        TextBox12.Text = tab1(11)
        TextBox13.Text = tab1(12)
        TextBox14.Text = tab1(13)
        TextBox15.Text = tab1(14)
        TextBox16.Text = tab1(15)

        TextBox17.Text = tab2(0)
        TextBox18.Text = tab2(1)
        TextBox19.Text = tab2(2)
        TextBox20.Text = tab2(3)
        TextBox21.Text = tab2(4)
        TextBox22.Text = tab2(5)
        TextBox23.Text = tab2(6)
        TextBox24.Text = tab2(7)
        TextBox25.Text = tab2(8)
        TextBox26.Text = tab2(9)
        TextBox27.Text = tab2(10)
        TextBox28.Text = tab2(11)
        TextBox29.Text = tab2(12)
        TextBox30.Text = tab2(13)
        TextBox31.Text = tab2(14)
        TextBox32.Text = tab2(15)

        TextBox33.Text = ("EUR")
        TextBox34.Text = ("USD")
        TextBox35.Text = ("CAD")
        TextBox36.Text = ("GBP")
        TextBox37.Text = ("GIP")
        TextBox38.Text = ("CHF")
        TextBox39.Text = ("DKK")
        TextBox40.Text = ("SEK")
        TextBox41.Text = ("NOK")
        TextBox42.Text = ("SAR")
        TextBox43.Text = ("KWD")
        TextBox44.Text = ("AED")
        TextBox45.Text = ("QAR")
        TextBox46.Text = ("BHD")
        TextBox47.Text = ("JPY")
        TextBox48.Text = ("OMR")

        TextBox49.Text = "1 Euro"
        TextBox50.Text = "1 Dollar U.S.A"
        TextBox51.Text = "1 Dollar Canadien                                n"
        TextBox52.Text = "1 Livre Sterling"
        TextBox53.Text = "1 Livre Gibraltar"
        TextBox54.Text = "1 Franc Suisse"
        ' Some rows quote 100 units rather than 1, as the names state (DKK, SEK, NOK, JPY).
        TextBox55.Text = "100 Couronnes Danoises"
        TextBox56.Text = "100 Couronnes Suedoises"
        TextBox57.Text = "100 Couronnes Norvegiennes"
        TextBox58.Text = "1 Rial Saoudien"
        TextBox59.Text = "1 Dinar Koweitien"
        TextBox60.Text = "1 Dirham E.A.U"
        TextBox61.Text = "1 RIAL QATARI"
        TextBox62.Text = "1 DINAR BAHREINI"
        TextBox63.Text = "100 Yens Japonais"
        TextBox64.Text = "1 RIAL OMANI"

        ' The date is appended to the label's original text.
        If label1Base Is Nothing Then label1Base = Label1.Text
        ' Activated fires on every reactivation, so the original text is cached once; without it
        ' the date would be appended again each time.
        Label1.Text = label1Base & " " & Today()

        TextBox32.Focus()

        ' xEtablis is read right after Etab, so the label shows whatever value Etab leaves there.
        Call Etab()
        Label2.Text = " " & xEtablis

        TLecteur.Text = ""
        TLecteur.Focus()
        TLecteur.Select()
        ' Enabling the timer last lets the filled form be painted before the tick captures it;
        ' every reactivation re-enables it and so triggers another capture and save.
        Timer1.Enabled = True
    End Sub

    Sub sv1()
        TLecteur.Focus()
        TLecteur.Select()
        Button2.Visible = False
        Label3.Visible = False
        TLecteur.Visible = False
        Dim fname As String

        Dim FileName As String = "c:\CoursJ\CoursJ.jpg"
        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, FileName)
        ' Only c:\CoursJ\CoursJ.jpg is written here; save then repeats it on the other drives from
        ' PictB1.
        img.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

        FModDevise.PictB1.Image = img
        Call save()

        MsgBox("C Enregistré ")
        End
    End Sub

    Private Sub FCCF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ' enregistrer l'image
    Sub save()
        ' Each Save that fails, for example because a drive letter is absent, is skipped and the
        ' next path is still tried, so the routine never raises.
        On Error Resume Next
        Button2.Visible = False
        Dim fname As String
        Dim File1 As String = "c:\CoursJ\CoursJ.jpg"
        Dim File2 As String = "d:\CoursJ.jpg"
        Dim File3 As String = "e:\CoursJ.jpg"
        Dim File4 As String = "f:\CoursJ.jpg"
        Dim File5 As String = "g:\CoursJ.jpg"
        Dim File6 As String = "h:\CoursJ.jpg"

        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File1)
        ' Writes whatever PictB1 holds, which callers set to img just before calling.
        FModDevise.PictB1.Image.Save(File1, System.Drawing.Imaging.ImageFormat.Jpeg)
        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File2)
        FModDevise.PictB1.Image.Save(File2, System.Drawing.Imaging.ImageFormat.Jpeg)
        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File3)
        FModDevise.PictB1.Image.Save(File3, System.Drawing.Imaging.ImageFormat.Jpeg)

        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File4)
        FModDevise.PictB1.Image.Save(File4, System.Drawing.Imaging.ImageFormat.Jpeg)

        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File5)
        FModDevise.PictB1.Image.Save(File5, System.Drawing.Imaging.ImageFormat.Jpeg)

        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, File6)
        FModDevise.PictB1.Image.Save(File6, System.Drawing.Imaging.ImageFormat.Jpeg)

    End Sub


    Sub paintF()
        ' Errors are skipped silently; if the bitmap cannot be created, img keeps its previous
        ' value, or Nothing.
        On Error Resume Next
        Dim bounds As System.Drawing.Rectangle
        Dim windowDC, memDC As IntPtr
        Dim g, G2 As Graphics
        g = Me.CreateGraphics  'original
        ' The bitmap matches the client area in size and takes its resolution from the form's
        ' Graphics.
        img = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g)
        G2 = Graphics.FromImage(img)
        windowDC = g.GetHdc
        memDC = G2.GetHdc
        ' Copies the window's pixels from (0,0) straight into the bitmap through the two device
        ' contexts.
        BitBlt(memDC, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, windowDC, 0, 0, 13369376)

        ' Both handles must be released before the Graphics objects are disposed, and before img
        ' is used by GDI+ again.
        g.ReleaseHdc(windowDC)
        G2.ReleaseHdc(memDC)
        G2.Dispose()
        g.Dispose()
    End Sub


    ''' <summary>
    ''' The Boolean result is not checked by paintF.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Long, ByVal dwExtraInfo As Long)


    Sub sauvdrct()
        TLecteur.Focus()
        TLecteur.Select()
        Button2.Visible = False
        Label3.Visible = False
        TLecteur.Visible = False

        Dim FileName As String = "c:\CoursJ\CoursJ.jpg"
        ' The explicit JPEG save below writes the same path again, so the file ends up in JPEG
        ' format.
        img.Save("c:\CoursJ\CoursJ.jpg")
        Dim fname As String
        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, FileName)

        img.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

        Dim oldImg As Image = FModDevise.PictB1.Image
        FModDevise.PictB1.Image = img
        ' Disposes the bitmap that PictB1 held before, unless it is the new one, so repeated
        ' captures do not keep old bitmaps alive.
        If oldImg IsNot Nothing AndAlso oldImg IsNot img Then oldImg.Dispose()
        Call save()
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        TLecteur.Focus()
        TLecteur.Select()
        Button2.Visible = False
        Label3.Visible = False
        TLecteur.Visible = False

        Dim FileName As String = "c:\CoursJ\CoursJ.jpg"
        ' No new capture is taken here; it saves the img left by the last paintF.
        img.Save("c:\CoursJ\CoursJ.jpg")
        Dim fname As String
        fname = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, FileName)

        img.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

        FModDevise.PictB1.Image = img
        Call save()

        MsgBox("C Enregistré ")
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub TLecteur_TextChanged(sender As Object, e As EventArgs) Handles TLecteur.TextChanged

    End Sub

    Private Sub PictB1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim strFile As String
        ' The dialog's FileName is already a full path, and Path.Combine returns a rooted second
        ' argument unchanged, so the image is saved where the user chose, not in Temp.
        strFile = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, OpenFileDialog1.FileName)
        PictureBox1.Image.Save(strFile, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled first so that one enable gives exactly one capture, even if the save work below
        ' takes longer than the interval.
        Timer1.Enabled = False
        Call paintF()
        Call sauvdrct()
        ' Set after the form has been hidden, so the button is visible the next time the form is
        ' shown.
        Button2.Visible = True
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click

    End Sub

    Private Sub TextBox50_TextChanged(sender As Object, e As EventArgs) Handles TextBox50.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub TextBox46_TextChanged(sender As Object, e As EventArgs) Handles TextBox46.TextChanged

    End Sub

End Class
