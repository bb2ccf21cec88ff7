''' <summary>
''' Shows a source picture beside three mirrored copies of it, and lets the user load a new source
''' and save each copy. The copies are flipped top-to-bottom, mirrored left-to-right, and both at
''' once. Form load and the Load button both pass the source bitmap to Update_Images, which builds
''' every copy pixel by pixel and picks a display mode for each box. The source is shared through
''' src_Image, and pic_location stays empty until a file is loaded, which decides whether the
''' previous bitmap gets disposed. Each save button writes whatever image its box holds at that
''' moment.
''' </summary>
Public Class Form1

    Public src_Image As Bitmap
    ''' <summary>
    ''' Set True only after a successful load, then read and cleared in the same click handler to
    ''' decide whether the copies are rebuilt.
    ''' </summary>
    Public new_Image As Boolean = False
    Public src_Wide, src_High As Integer
    Public pic_location, pic_filepath As String
    Public img_Flip As Bitmap
    Public img_Flop As Bitmap
    Public img_FlipFlop As Bitmap
    ''' <summary>
    ''' Pixel thresholds: an image wider than 300 or taller than 200 is stretched to fit its box,
    ''' and anything smaller is centered at its own size.
    ''' </summary>
    Public x_Adjust As Integer = 300
    Public y_Adjust As Integer = 200

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        src_Image = pic_SourceImage.Image
        Update_Images(src_Image)
    End Sub

    Private Sub Update_Images(ByVal image_in As Bitmap)
        ' Or means either dimension alone triggers stretching, so a 400x150 image is stretched
        ' even though its height fits. The box's image and image_in are the same object on both
        ' calling paths.
        If pic_SourceImage.Image.Width > x_Adjust Or pic_SourceImage.Image.Height > y_Adjust Then
            pic_SourceImage.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            pic_SourceImage.SizeMode = PictureBoxSizeMode.CenterImage
        End If
        ' Refresh paints this box now, because the slow pixel copies for the later boxes keep the
        ' UI thread busy and an ordinary invalidate would wait until they finish.
        pic_SourceImage.Refresh()

        pic_Flip.Image = Flip_Image(image_in)
        If pic_Flip.Image.Width > x_Adjust Or pic_Flip.Image.Height > y_Adjust Then
            pic_Flip.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            pic_Flip.SizeMode = PictureBoxSizeMode.CenterImage
        End If
        pic_Flip.Refresh()

        pic_Flop.Image = Flop_Image(image_in)
        If pic_Flop.Image.Width > x_Adjust Or pic_Flop.Image.Height > y_Adjust Then
            pic_Flop.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            pic_Flop.SizeMode = PictureBoxSizeMode.CenterImage
        End If
        pic_Flop.Refresh()

        pic_FlipFlop.Image = FlipFlop_Image(image_in)
        If pic_FlipFlop.Image.Width > x_Adjust Or pic_FlipFlop.Image.Height > y_Adjust Then
            pic_FlipFlop.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            pic_FlipFlop.SizeMode = PictureBoxSizeMode.CenterImage
        End If
        pic_FlipFlop.Refresh()

    End Sub

    ''' <summary>
    ''' Placeholder for the three copy boxes during a rebuild. Each Refresh paints it at once, since
    ''' the rebuild blocks painting until it is done.
    ''' </summary>
    Private Sub Changing_Images()
        pic_Flip.Image = My.Resources.PleaseWait
        pic_Flip.SizeMode = PictureBoxSizeMode.CenterImage
        pic_Flip.Refresh()
        pic_Flop.Image = My.Resources.PleaseWait
        pic_Flop.SizeMode = PictureBoxSizeMode.CenterImage
        pic_Flop.Refresh()
        pic_FlipFlop.Image = My.Resources.PleaseWait
        pic_FlipFlop.SizeMode = PictureBoxSizeMode.CenterImage
        pic_FlipFlop.Refresh()
    End Sub

    ''' <summary>
    ''' Row y moves to high-1-y while the column stays the same, so with a height of 4, row 0 goes
    ''' to 3 and row 3 to 0. GetPixel and SetPixel run once per pixel, so the time grows with width
    ''' times height.
    ''' </summary>
    Private Function Flip_Image(ByVal image_in As Bitmap) As Bitmap
        Dim x1, y1, wide, high As Integer
        wide = image_in.Width
        high = image_in.Height
        Dim img_out As New Bitmap(wide, high)

        For x1 = 0 To wide - 1
            For y1 = 0 To high - 1
                img_out.SetPixel(x1, high - y1 - 1, image_in.GetPixel(x1, y1))
            Next
        Next
        Flip_Image = img_out
    End Function

    ''' <summary>
    ''' Column x moves to wide-1-x, so with a width of 5, column 1 goes to 3 and the middle column 2
    ''' stays put.
    ''' </summary>
    Private Function Flop_Image(ByVal image_in As Bitmap) As Bitmap
        Dim x1, y1, wide, high As Integer
        wide = image_in.Width
        high = image_in.Height
        Dim img_out As New Bitmap(wide, high)

        For x1 = 0 To wide - 1
            For y1 = 0 To high - 1
                img_out.SetPixel(wide - x1 - 1, y1, image_in.GetPixel(x1, y1))
            Next
        Next
        Flop_Image = img_out
    End Function

    ''' <summary>
    ''' Both axes are reversed, which equals a half turn: pixel (0,0) of a 4x3 image lands at (3,2).
    ''' </summary>
    Private Function FlipFlop_Image(ByVal image_in As Bitmap) As Bitmap
        Dim x1, y1, wide, high As Integer
        wide = image_in.Width
        high = image_in.Height
        Dim img_out As New Bitmap(wide, high)

        For x1 = 0 To wide - 1
            For y1 = 0 To high - 1
                img_out.SetPixel(wide - x1 - 1, high - y1 - 1, image_in.GetPixel(x1, y1))
            Next
        Next
        FlipFlop_Image = img_out
    End Function

    Private Sub btn_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Load.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd.InitialDirectory = CurDir()
        With fd
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = "All Files|*.*|Bitmap Files(*)|*.bmp;*.gif;*.jpg"
            ' FilterIndex counts from 1, so 2 preselects the bmp/gif/jpg filter rather than All
            ' Files.
            .FilterIndex = 2
            If .ShowDialog() = DialogResult.OK Then
                ' The old bitmap is kept so it can be disposed only after the new file has loaded.
                ' A failed load changes nothing.
                Dim old_Image As Bitmap = src_Image
                Try
                    src_Image = Image.FromFile(.FileName)
                Catch ex As Exception When TypeOf ex Is OutOfMemoryException OrElse TypeOf ex Is InvalidCastException
                    ' Not an image, or a metafile rather than a bitmap: the shown image stays.
                    MessageBox.Show(.FileName & " cannot be loaded as a bitmap image.", "LOAD")
                    Exit Sub
                End Try
                ' The box is cleared first so it never paints a bitmap that has already been
                ' disposed.
                pic_SourceImage.Image = Nothing
                ' Releases the file that the previous load holds open; the default image has none.
                If pic_location <> "" Then old_Image.Dispose()
                pic_SourceImage.Image = src_Image
                pic_location = .FileName
                new_Image = True
            End If
        End With
        ' Repaints the area the dialog covered before the long rebuild starts.
        Me.Refresh()
        ' A cancelled dialog leaves new_Image False, so the copies are not touched.
        If new_Image Then
            Changing_Images()
            Update_Images(src_Image)
            new_Image = False
        End If
    End Sub

    Private Sub btn_SaveFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveFlip.Click
        Dim fs As System.IO.FileStream
        Dim sfd As New SaveFileDialog()
        sfd.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        sfd.Title = "Save the FLIP Image File"
        ' The dialog result is ignored: Cancel leaves FileName empty, and the next check relies on
        ' that.
        sfd.ShowDialog()

        If sfd.FileName <> "" Then
            ' OpenFile creates the chosen file or overwrites it.
            fs = sfd.OpenFile()
            ' NOTE: The filterindex property originates from 1 not 0
            Select Case sfd.FilterIndex
                ' The cases follow the filter string's order: JPEG, BMP, GIF. The format comes
                ' from the chosen filter, not from the extension typed.
                Case 1
                    pic_Flip.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    pic_Flip.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 3
                    pic_Flip.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
            ' Closing the stream flushes the data and releases the file.
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the FLIP save, writing pic_Flop's current image.
    ''' </summary>
    Private Sub btn_SaveFlop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveFlop.Click
        Dim fs As System.IO.FileStream
        Dim sfd As New SaveFileDialog()
        sfd.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        sfd.Title = "Save the FLOP Image File"
        sfd.ShowDialog()

        If sfd.FileName <> "" Then
            fs = sfd.OpenFile()
            ' NOTE: The filterindex property originates from 1 not 0
            Select Case sfd.FilterIndex
                Case 1
                    pic_Flop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    pic_Flop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 3
                    pic_Flop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the FLIP save, writing pic_FlipFlop's current image.
    ''' </summary>
    Private Sub btn_SaveFlipFlop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveFlipFlop.Click
        Dim fs As System.IO.FileStream
        Dim sfd As New SaveFileDialog()
        sfd.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        sfd.Title = "Save the FLIP-FLOPPED Image File"
        sfd.ShowDialog()

        If sfd.FileName <> "" Then
            fs = sfd.OpenFile()
            ' NOTE: The filterindex property originates from 1 not 0
            Select Case sfd.FilterIndex
                Case 1
                    pic_FlipFlop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    pic_FlipFlop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 3
                    pic_FlipFlop.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
            fs.Close()
        End If
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        Me.Close()
    End Sub

End Class
