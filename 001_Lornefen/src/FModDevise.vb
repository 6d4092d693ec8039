' Edits the rows of a currency table through a typed dataset and turns the day's customer buy and
' sell rates into a JPEG picture. Button1_Click saves pending edits and reads the first sixteen
' Devise rows, ordered by ordre, into the shared arrays tab1 and tab2. It then calls impCJ, which
' writes those arrays into an Excel template, exports the cell block as a picture and copies the
' file to several drive roots. A second path copies the form's client area into the img field
' (paintF), and sauvdrct then writes that image out through save. The other helpers scale images
' to fit given sizes, and losing activation or pressing Button4 returns the user to FMenu.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Data.SqlClient
Imports microsoft.VisualBasic.FileIO
Imports System.Security
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image

Public Class FModDevise


    Dim bounds
    Dim g
    ''' <summary>
    ''' Holds the most recent form capture made by paintF; sauvdrct saves it and hands it to PictB1,
    ''' so paintF must have run before sauvdrct or the Save call fails on Nothing.
    ''' </summary>
    Dim img As System.Drawing.Image
    ''' <summary>
    ''' Lecteur is set by Button1_Click to the drive letter typed in TLecteur followed by ":\" and
    ''' otherwise keeps its previous value; fich4 and fich5 receive copy targets in impCJ.
    ''' </summary>
    Dim fich4, fich5, Lecteur, path As String

    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, _
      ByVal dwFlags As Long, ByVal dwExtraInfo As Long)

    ''' <summary>
    ''' GDI block transfer used by paintF to copy pixels from the form's device context into the
    ''' bitmap's device context.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, _
    ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean

    Private Declare Function sshot Lib "SSHOT8514" (ByVal chemin As String, _
      ByVal typeimage As String, _
      ByVal qualite As Integer, _
      ByVal xdim As Integer, ByVal ydim As Integer) As Integer

    ''' <summary>
    ''' Scans the installed image encoders in order and returns the first whose FormatID equals the
    ''' format's Guid, or Nothing when no encoder matches.
    ''' </summary>
    Private Shared Function GetEncoderInfo(ByVal format As ImageFormat) As ImageCodecInfo
        Dim info() As ImageCodecInfo = ImageCodecInfo.GetImageEncoders()
        For i As Integer = 0 To info.Length - 1
            If info(i).FormatID = format.Guid Then _
                Return info(i)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Snapshots the form's client area into Me.img by blitting between two device contexts; errors
    ''' are skipped silently, so a failed step can leave img blank or partly drawn.
    ''' </summary>
    Sub paintF()
        On Error Resume Next
        Dim hSrcDC As IntPtr
        Dim g As Graphics
        Dim BuffDC As IntPtr

        'Create a graphic from the form
        Dim gr As Graphics = Me.CreateGraphics
        ' The old capture is disposed only when PictB1 is not showing it, because disposing an
        ' image still assigned to a PictureBox would break that control's next repaint.
        If Me.img IsNot Nothing AndAlso Me.img IsNot PictB1.Image Then Me.img.Dispose()
        ' The new bitmap takes the form's client size and is created compatible with the form's
        ' Graphics, so the blit copies without format conversion.
        Me.img = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, gr)
        g = Graphics.FromImage(Me.img)

        hSrcDC = gr.GetHdc

        ' Both HDCs must be released before the Graphics objects are disposed or used again; GDI+
        ' calls on a Graphics whose HDC is still held fail.
        BuffDC = g.GetHdc

        'Copy the image of the form into the back buffer. 
        BitBlt(BuffDC, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, hSrcDC, 0, 0, &HCC0020)

        'Release the device context back to the graphic and the form. 
        gr.ReleaseHdc(hSrcDC)

        g.ReleaseHdc(BuffDC)
        g.Dispose()
        gr.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the current capture to c:\CoursJ, shows it in PictB1 and only then calls save, which
    ''' reads PictB1.Image, so the assignment must stay before the call.
    ''' </summary>
    Sub sauvdrct()
        TLecteur.Focus()
        TLecteur.Select()
        Button2.Visible = False
        TLecteur.Visible = False
        Dim s, pathname As String
        pathname = "c:\CoursJ\CoursJ.jpg"
        Me.img.Save("c:\CoursJ\CoursJ.jpg")
        s = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, pathname)
        ' The second Save targets the same path with an explicit JPEG encoder and replaces the
        ' file written just above.
        img.Save(pathname, System.Drawing.Imaging.ImageFormat.Jpeg)
        PictB1.Image = img
        save()
        Me.Hide()
        FMenu.Show()
    End Sub

    ''' <summary>
    ''' Writes PictB1's image as JPEG to the application folder and to the roots of drives D through
    ''' H; On Error Resume Next lets each write that fails, such as on a missing drive, be skipped
    ''' while the rest still run.
    ''' </summary>
    Sub save()
        On Error Resume Next
        Dim s, s1, s2, s3, s4, s5 As String
        Dim path As String = Application.StartupPath & "\" & "CoursJ.jpg"
        Dim path1 As String = "d:\" & "CoursJ.jpg"
        Dim path2 As String = "e:\" & "CoursJ.jpg"
        Dim path3 As String = "f:\" & "CoursJ.jpg"
        Dim path4 As String = "g:\" & "CoursJ.jpg"
        Dim path5 As String = "h:\" & "CoursJ.jpg"

        s = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path)
        PictB1.Image.Save(path, System.Drawing.Imaging.ImageFormat.Jpeg)

        s1 = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path1)
        PictB1.Image.Save(path1, System.Drawing.Imaging.ImageFormat.Jpeg)

        s2 = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path2)
        PictB1.Image.Save(path2, System.Drawing.Imaging.ImageFormat.Jpeg)

        s3 = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path3)
        PictB1.Image.Save(path3, System.Drawing.Imaging.ImageFormat.Jpeg)

        s4 = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path4)
        PictB1.Image.Save(path4, System.Drawing.Imaging.ImageFormat.Jpeg)

        s5 = System.IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, path5)
        PictB1.Image.Save(path5, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

    ''' <summary>
    ''' Fills the CoursJG sheet of C22.xlsx with the 16 buy rates (D2:D17) and 16 sell rates
    ''' (E2:E17) from tab1 and tab2, plus date and establishment lines, exports A1:I17 as CoursJ.jpg
    ''' in the application folder and then copies that file to several locations.
    ''' </summary>
    Sub impCJ()
        Dim Classeur As New Excel.Application
        ' Any error from here until the later On Error Resume Next jumps to ErreurExcel, which
        ' quits the hidden Excel instance so it is not left running.
        On Error GoTo ErreurExcel
        Dim cel As Excel.Worksheet
        Dim plageA As Excel.Range

        Classeur.Visible = False
        fich1 = Application.StartupPath & "\" & "C22.xlsx"
        Classeur.Workbooks.Open(fich1)
        cel = Classeur.ActiveWorkbook.Worksheets("CoursJG")

        Dim var As Object
        var = cel.Range("A1").Value

        ' Cell row is array index plus two: tab1(0) goes to D2 and tab1(15) to D17, matching the
        ' 16 rows loaded by Button1_Click.
        cel.Range("D2").Value = tab1(0)
        cel.Range("D3").Value = tab1(1)
        cel.Range("D4").Value = tab1(2)
        cel.Range("D5").Value = tab1(3)
        cel.Range("D6").Value = tab1(4)
        cel.Range("D7").Value = tab1(5)
        cel.Range("D8").Value = tab1(6)
        cel.Range("D9").Value = tab1(7)
        cel.Range("D10").Value = tab1(8)
        cel.Range("D11").Value = tab1(9)
        cel.Range("D12").Value = tab1(10)
        cel.Range("D13").Value = tab1(11)
        cel.Range("D14").Value = tab1(12)
        cel.Range("D15").Value = tab1(13)
        cel.Range("D16").Value = tab1(14)
        cel.Range("D17").Value = tab1(15)

        cel.Range("E2").Value = tab2(0)
        cel.Range("E3").Value = tab2(1)
        cel.Range("E4").Value = tab2(2)
        cel.Range("E5").Value = tab2(3)
        cel.Range("E6").Value = tab2(4)
        cel.Range("E7").Value = tab2(5)
        cel.Range("E8").Value = tab2(6)
        cel.Range("E9").Value = tab2(7)
        cel.Range("E10").Value = tab2(8)
        cel.Range("E11").Value = tab2(9)
        cel.Range("E12").Value = tab2(10)
        cel.Range("E13").Value = tab2(11)
        cel.Range("E14").Value = tab2(12)
        cel.Range("E15").Value = tab2(13)
        cel.Range("E16").Value = tab2(14)
        cel.Range("E17").Value = tab2(15)

        cel.Range("F1").Value = " Date: " & Today

        cel.Range("F17").Value = " Sté: " & xEtablis

        ' Turning alerts off keeps the Close and Quit calls below from stopping on an Excel prompt
        ' in the hidden instance.
        Classeur.DisplayAlerts = False

        Dim path2 As String = Application.StartupPath & "\" & "CoursJ.jpg"

        With cel
            plageA = .Range("A1:I17")
            '-----------------------
            Dim graph As Object
            ' The chart starts at 1 by 1 points and is resized to the range below; it serves only
            ' as a surface for exporting the pasted picture.
            graph = .ChartObjects.Add(0, 0, 1, 1).Chart

            ' Clears text data from the clipboard through the HTML document's clipboard object
            ' before the range is copied there as a picture.
            With CreateObject("htmlfile").parentwindow.clipboardData
                .clearData("Text")
            End With

            Dim monGraphique As Object
            monGraphique = graph.Parent
            With monGraphique
                .Width = plageA.Width
                .Height = plageA.Height
                ' Placing the chart 20 points to the right of A1:I17 keeps it from covering the
                ' cells being copied.
                .Left = plageA.Left + plageA.Width + 20
            End With

            plageA.CopyPicture(Excel.XlPictureAppearance.xlScreen, Excel.XlCopyPictureFormat.xlPicture)

            monGraphique.Chart.Paste
            ' Busy-waits until the pasted picture appears in the chart, because exporting an empty
            ' chart would produce a blank image.
            Do Until monGraphique.Chart.Pictures.Count <> 0
                ' wait until the copied picture is ready to export
            Loop
            With monGraphique.Chart
                .Export(FileName:=path2, FilterName:="jpg")
            End With
            ' The temporary chart is removed once the JPEG exists, leaving only the cell values in
            ' the sheet.
            monGraphique.Delete()
            monGraphique = Nothing
            '--
        End With

        Classeur.Workbooks.Close()
        Classeur.Application.Quit()

        '--------------
        On Error Resume Next

        fich1 = "c:\coursj\coursJ.jpg"
        fich2 = "d:\coursJ.jpg"
        fich3 = "e:\coursJ.jpg"
        fich4 = "f:\coursJ.jpg"
        fich5 = "c:\coursJ.jpg"
        FileCopy(path2, fich1)
        FileCopy(path2, fich2)
        FileCopy(path2, fich3)
        FileCopy(path2, fich4)
        FileCopy(path2, fich5)


        MsgBox("Photo enregistrée ")
        Exit Sub

' Reached only for errors raised before the switch to Resume Next; after the message the procedure
' ends without copying any file.
ErreurExcel:
        Classeur.DisplayAlerts = False
        Classeur.Quit()
        MsgBox("Une erreur est survenue...")
    End Sub

    Sub ExempleExportImage()
        Dim CheminCompletImage As String
        Dim ExportReussi As Boolean

        'En cas d'erreur en cours de traitement, avertir l'utilisateur
        'et effectuer un traitement (voir la fin de cette procédure)
        On Error GoTo GestionErreur

        'Valeurs du nom et du chemin de l'image à créer
        CheminCompletImage = "C:\Temp\MonImageExcel.jpg"

        ExportReussi = True

        Exit Sub

GestionErreur:
        '"Une erreur est survenue..." est le message affiché à l'utilisateur
        MsgBox("Une erreur est survenue...")

    End Sub

    Function ExporterPlageCommeImage(ByVal PlageAExporter As Object)

        'En cas d'erreur en cours de traitement, avertir l'utilisateur
        'et effectuer un traitement (voir la fin de cette proc)
        On Error GoTo GestionErreur

        Exit Function

GestionErreur:
        '"Une erreur est survenue..." est le message affiché à l'utilisateur
        MsgBox("Une erreur est survenue...")

    End Function

    ''' <summary>
    ''' Validate commits the value being typed in the focused control, EndEdit pushes it into the
    ''' dataset row, and UpdateAll writes the changed rows to the database; skipping either earlier
    ''' step would leave the last edit unsaved.
    ''' </summary>
    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    ''' <summary>
    ''' On each activation the devise table is reloaded from the database and any pending changes
    ''' are then written back.
    ''' </summary>
    Private Sub FModDevise_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)


    End Sub

    ''' <summary>
    ''' Leaving the form, by any switch of focus away from it, hides it and brings the menu back.
    ''' </summary>
    Private Sub FModDevise_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Hide()
        FMenu.Show()

    End Sub

    Private Sub FModDevise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
    End Sub

    ''' <summary>
    ''' Saves, then reloads, so the grid shows the rows as stored after the update.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        Me.DeviseDataGridView.Refresh()
        MsgBox("Mise à jour effectuée !")

    End Sub

    ''' <summary>
    ''' Requires at least 16 rows in Devise; with fewer, Rows(j) throws before impCJ is reached, and
    ''' this handler has no error trap.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        xdat4 = Today
        path = "c:\CoursJ\"
        Dim dirname As String = ""

        If Not TLecteur.Text = "" Then
            Lecteur = TLecteur.Text & ":\"
        End If

        ' For "c:\CoursJ\" GetDirectoryName returns "c:\CoursJ" because the text ends with a
        ' separator, so the folder itself is created when absent.
        dirname = System.IO.Path.GetDirectoryName(path)
        If System.IO.Directory.Exists(dirname) = False Then System.IO.Directory.CreateDirectory(dirname)

        ' The rows come through the separate OLE DB connection cnx rather than the typed adapter,
        ' so they reflect what UpdateAll has just written.
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New Data.OleDb.OleDbCommand(sql)
        dta1 = New System.Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        Dim i As Integer = 5
        For j As Integer = 0 To 15
            ' Row j supplies buy rate tab1(j) and sell rate tab2(j); row order follows the ordre
            ' column, which fixes which currency lands on which sheet line.
            tab1(j) = dtt1.Rows(j)(("AchatClientèle"))
            tab2(j) = dtt1.Rows(j)(("VenteClientèle"))
            i += 1
        Next
        Call impCJ()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FMenu.Show()
        Me.Close()
    End Sub

    Public Shared Function ResizeImage(ByVal InputImage As Image) As Image

    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
    ''' <summary>
    ''' Stretches the source file to exactly largeur by hauteur without keeping proportions, stamps
    ''' the resolution and saves by extension.
    ''' </summary>
    Public Sub RedimensionnerImage( _
         ByRef cheminOrigine As String, ByRef cheminDestination As String, _
         ByVal extension As String, ByVal largeur As Integer, ByVal hauteur As Integer, _
         ByVal resolution As Integer)

        '-----------------
        Dim bmOrig As New System.Drawing.Bitmap(cheminOrigine)
        Dim bmDest As New System.Drawing.Bitmap(largeur, hauteur)
        Dim grph As Graphics = Graphics.FromImage(bmDest)
        ' Drawing one pixel wider and taller than the target lets the source cover the last column
        ' and row; pixels beyond the bitmap are clipped.
        grph.DrawImage(bmOrig, 0, 0, bmDest.Width + 1, bmDest.Height + 1)
        bmDest.SetResolution(resolution, resolution)

        ' The match is exact and case-sensitive, so ".JPG", ".jpeg" or an extension without its
        ' dot saves nothing.
        Select Case extension
            Case ".jpg"
                bmDest.Save(cheminDestination, System.Drawing.Imaging.ImageFormat.Jpeg)

            Case ".bmp"
                bmDest.Save(cheminDestination, System.Drawing.Imaging.ImageFormat.Bmp)

            Case ".gif"
                bmDest.Save(cheminDestination, System.Drawing.Imaging.ImageFormat.Gif)

            Case ".tif"
                bmDest.Save(cheminDestination, System.Drawing.Imaging.ImageFormat.Tiff)

            Case ".png"
                bmDest.Save(cheminDestination, System.Drawing.Imaging.ImageFormat.Png)
        End Select
        grph.Dispose()
        bmDest.Dispose()
        bmOrig.Dispose()

    End Sub


    '--------------------------
    Sub redimage21(ByVal fic As Object)

        Const Dimensions As Integer = 90

        Dim largeurImg As Integer
        Dim hauteurImg As Integer
        Dim rapport As Single
        Dim nm As Bitmap
        Dim fi As Object

        Dim img As Panel = New Panel()
        Dim PictureBox1 As PictureBox = New PictureBox()


        fi = fic
        ' fic must hold a Bitmap; any other object throws on this conversion, which lies outside
        ' the Try block.
        nm = fi

        largeurImg = nm.Width
        hauteurImg = nm.Height

        rapport = hauteurImg / largeurImg
        If rapport > 1 Then
            PictureBox1.Width = Dimensions / rapport
            PictureBox1.Height = Dimensions
        Else
            PictureBox1.Width = Dimensions
            PictureBox1.Height = Dimensions * rapport
        End If

        PictureBox1.Top = (100 - PictureBox1.Height) / 2
        PictureBox1.Left = (100 - PictureBox1.Width) / 2
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.Image = nm
        ' Me.PictureBox1 is the form's control; the local PictureBox1 declared above shadows it
        ' and is used only to compute the layout.
        Me.PictureBox1.Image = PictureBox1.Image
        '---------------------------------------
        PictureBox1.Dispose()

        Dim Dig As New SaveFileDialog()
        Try
            With Dig
                .Title = "Enregistrement"
                .Filter = "Jpg,Jpeg Images|*.jpg;*.jpeg|PNG Image|*.png|BMP Image|*.bmp"
                .AddExtension = True
                .DefaultExt = "*.jpg"
                .FileName = "CoursJ.jpg"
                .ValidateNames = True
                .OverwritePrompt = True
                .InitialDirectory = Dir()
                .RestoreDirectory = True

                ' The dialog is configured but not shown, so the image is saved as JPEG under the
                ' default name CoursJ.jpg, relative to the current directory.
                Me.PictureBox1.Image.Save(Dig.FileName, _
                         System.Drawing.Imaging.ImageFormat.Jpeg) 'Sauvegarder la photo au format JPG


            End With
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    '-----a suivre ---redimensionnement a api -------------
    Private Sub redim1(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim pic1, PicF As Image
        Dim pr As Drawing.Imaging.PropertyItem

        pic1 = Image.FromFile("c:\CoursJ\CoursJ.jpg")
        PicF = Image.FromFile("c:\CoursJ\CoursJF.jpg")
        pr = pic1.GetPropertyItem(20624)
        pr.Id = &H5091
        PicF.SetPropertyItem(pr)
        e.Graphics.DrawImage(PicF, 20, 20)

    End Sub

    Private Sub Redim2(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim pic1 As New Bitmap("c:\CoursJ\CoursJF.jpg")

    End Sub

    ''' <summary>
    ''' Fits an image inside Largeur by Hauteur (160 by 200 by default) keeping proportions. A 400
    ''' by 300 source has ratio 1.333, above aspect 0.8, so it becomes 160 by 120. A 400 by 1000
    ''' source has ratio 0.4, below 0.8, so it becomes 80 by 200.
    ''' </summary>
    Private Function redimImage(ByVal chemin As String, Optional ByVal Largeur As Integer = 160, Optional ByVal Hauteur As Integer = 200) As Object

        Dim imageF As System.Drawing.Image
        Dim imageOrig As System.Drawing.Image
        Dim rapport As Double
        Dim aspect As Double
        Dim height1 As Double
        Dim width1 As Double
        Dim flux As Stream = Nothing

        aspect = Largeur / Hauteur

        If chemin.Contains("http://") Then
            flux = Client.OpenRead(chemin)
            imageOrig = Image.FromStream(flux)
        Else
            imageOrig = Image.FromFile(chemin)
        End If

        height1 = imageOrig.Height
        width1 = imageOrig.Width
        rapport = width1 / height1

        If width1 > Largeur Or height1 > Hauteur Then
            If width1 > Largeur Then

                If aspect > rapport Then
                    height1 = Hauteur
                    width1 = height1 * rapport
                Else
                    width1 = Largeur
                    If height1 > imageOrig.Width Then
                        height1 = width1 / rapport
                    Else
                        height1 = width1 / rapport
                    End If
                End If
            Else
                height1 = Hauteur
                width1 = height1 * rapport
            End If
            imageF = imageOrig.GetThumbnailImage(CType(width1, Integer), CType(height1, Integer), Nothing, System.IntPtr.Zero)
            ' Only a resized thumbnail is also written to c:\CoursJ\CoursF.jpg; an image already
            ' inside the bounds is not saved.
            imageF.Save("c:\CoursJ\CoursF.jpg")
        Else
            ' An image within bounds is copied into a new Bitmap so the original can be disposed
            ' below, releasing the file or stream while the caller keeps the copy.
            imageF = New Bitmap(imageOrig)
        End If

        imageOrig.Dispose()
        If flux IsNot Nothing Then flux.Close()

        Return imageF
    End Function

    ''' <summary>
    ''' Scales to exactly width by height with high-quality bicubic settings and no aspect
    ''' correction; the caller owns the returned bitmap.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal img As Image, _
         ByVal width As Integer, ByVal height As Integer) As Image


        '------------------------------
        Dim bmpDest As New Bitmap(width, height)

        Using gr As Graphics = Graphics.FromImage(bmpDest)
            gr.SmoothingMode = SmoothingMode.HighQuality
            gr.InterpolationMode = InterpolationMode.HighQualityBicubic
            gr.PixelOffsetMode = PixelOffsetMode.HighQuality
            gr.DrawImage(img, 0, 0, width, height)
        End Using
        Return bmpDest
    End Function

    Public Shared Function ResizeImage(ByVal img As Image, _
         ByVal size As Integer) As Image

    End Function

    Public Shared Function ResizeImage(ByVal bmp As Bitmap, _
         ByVal width As Integer, ByVal height As Integer) As Image
        ' The cast makes overload resolution pick the Image version; without it the call would
        ' bind to this same Bitmap overload and recurse endlessly.
        Return ResizeImage(CType(bmp, Image), width, height)
    End Function

    Public Shared Function ResizeImage(ByVal bmp As Bitmap, _
         ByVal size As Integer) As Image

    End Function

    ''' <summary>
    ''' Loads a fixed file to confirm it opens as an image; a missing or unreadable file throws here
    ''' unhandled, and disposing afterward releases the file lock FromFile holds.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim p1 As Image
        p1 = Image.FromFile("c:\CoursJ\Cours120421.jpg")

        MsgBox("ok")
        p1.Dispose()
    End Sub
End Class
