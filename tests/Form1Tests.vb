<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute runs these tests one at a time, which they need because ClickAndAnswer
''' fills whichever visible dialog it finds in Application.OpenForms, and Save_CancelWritesNoFile
''' changes the process-wide current directory.
''' </summary>
Public Class Form1Tests

    ' Every pixel differs, so a mirror on the wrong axis or off by a row or column shows.
    Private Shared Function Sample(ByVal wide As Integer, ByVal high As Integer) As Bitmap
        Dim img As New Bitmap(wide, high)
        For x = 0 To wide - 1
            For y = 0 To high - 1
                ' Integer division keeps each channel below 255 and distinct per column and row,
                ' e.g. wide 5 gives red 0, 51, 102, 153, 204 for x = 0 to 4.
                img.SetPixel(x, y, Color.FromArgb(x * 255 \ wide, y * 255 \ high, 128))
            Next
        Next
        Return img
    End Function

    Private Shared Sub AssertMirror(ByVal source As Bitmap, ByVal shown As Image, ByVal flip As Boolean, ByVal flop As Boolean, Optional ByVal tolerance As Integer = 0)
        ' Copying into a new Bitmap allows GetPixel on any shown Image.
        Dim result As New Bitmap(shown)
        ' Comparing sizes first means a wrong size fails here instead of GetPixel going out of
        ' range.
        Assert.Equal(source.Size, result.Size)
        For x = 0 To source.Width - 1
            For y = 0 To source.Height - 1
                ' A flop reverses columns and a flip reverses rows, so for width 5 and flop set, x
                ' = 0 is compared with source column 4.
                Dim want = source.GetPixel(If(flop, source.Width - x - 1, x), If(flip, source.Height - y - 1, y))
                Dim got = result.GetPixel(x, y)
                ' The Integer conversion lets a difference go negative before Math.Abs; alpha is
                ' not compared.
                Assert.True(Math.Abs(CInt(want.R) - got.R) <= tolerance AndAlso Math.Abs(CInt(want.G) - got.G) <= tolerance AndAlso Math.Abs(CInt(want.B) - got.B) <= tolerance,
                            $"pixel ({x}, {y}): want {want}, got {got}")
            Next
        Next
    End Sub

    Private Shared Sub AssertPreviewsMirror(ByVal source As Bitmap, ByVal form As Flip_Flopper.Form1)
        ' pic_Flip is expected upside down, pic_Flop left to right, and pic_FlipFlop both.
        AssertMirror(source, form.pic_Flip.Image, True, False)
        AssertMirror(source, form.pic_Flop.Image, False, True)
        AssertMirror(source, form.pic_FlipFlop.Image, True, True)
    End Sub

    Private Shared Function ShownImages(ByVal form As Flip_Flopper.Form1) As Image()
        Return {form.pic_SourceImage.Image, form.pic_Flip.Image, form.pic_Flop.Image, form.pic_FlipFlop.Image}
    End Function

    Private Shared Function Shown(Optional ByVal source As Bitmap = Nothing) As Flip_Flopper.Form1
        Dim form As New Flip_Flopper.Form1()
        ' The image is set before Show, so the previews the form makes on showing come from it.
        If source IsNot Nothing Then form.pic_SourceImage.Image = source
        form.Show()
        Return form
    End Function

    <Fact>
    Sub Start_ShowsTheDefaultImageAndThreePreviewsOfItsSize()
        Using form = Shown()
            ' The source and all three previews must match the embedded default image's size.
            Dim size = Flip_Flopper.My.Resources.DefaultImage.Size
            For Each img In ShownImages(form)
                Assert.Equal(size, img.Size)
            Next
        End Using
    End Sub

    <Fact>
    Sub Start_MirrorsTheSourceIntoTheThreePreviews()
        Dim source = Sample(5, 3)
        Using form = Shown(source)
            AssertPreviewsMirror(source, form)
        End Using
    End Sub

    ''' <summary>
    ''' A 301 by 10 image is stretched and a 300 by 200 one centred, so every box switches mode on
    ''' width alone at that boundary.
    ''' </summary>
    <Theory>
    <InlineData(301, 10, PictureBoxSizeMode.StretchImage)>
    <InlineData(300, 200, PictureBoxSizeMode.CenterImage)>
    Sub Start_StretchesOnlyImagesLargerThanThePreview(ByVal wide As Integer, ByVal high As Integer, ByVal mode As PictureBoxSizeMode)
        Using form = Shown(New Bitmap(wide, high))
            For Each box In {form.pic_SourceImage, form.pic_Flip, form.pic_Flop, form.pic_FlipFlop}
                Assert.Equal(mode, box.SizeMode)
            Next
        End Using
    End Sub

    Private Shared Function TempPath(ByVal extension As String) As String
        ' A new Guid gives a fresh name each call; with an empty extension it names a folder.
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
    End Function

    Private Shared Function SavedSample(ByVal source As Bitmap) As String
        Dim path = TempPath(".bmp")
        source.Save(path, ImageFormat.Bmp)
        Return path
    End Function

    <Fact>
    Sub Load_ShowsTheChosenFileAndItsMirrors()
        Dim source = Sample(6, 4)
        Dim path = SavedSample(source)
        Using form = Shown()
            ClickAndAnswer(form.btn_Load, path)
            ' pic_location must hold the path of the file that was loaded.
            Assert.Equal(path, form.pic_location)
            AssertMirror(source, form.pic_SourceImage.Image, False, False)
            AssertPreviewsMirror(source, form)
        End Using
    End Sub

    ' Plain text, and a Windows metafile that is an image but no bitmap.
    <Theory>
    <InlineData("bm90IGFuIGltYWdl")>
    <InlineData("183GmgAAAAAAAGQAZACgBQAAAACxUgEACQAAAxYAAAAAAAUAAAAAAAUAAAALAgAAAAAFAAAADAJkAGQAAwAAAAAA")>
    Sub Load_AFileThatIsNoBitmapKeepsTheShownImage(ByVal contents As String)
        Dim path = TempPath(".dat")
        IO.File.WriteAllBytes(path, Convert.FromBase64String(contents))
        Using form = Shown()
            Dim before = ShownImages(form)
            ' The form must report the failed load in a message box captioned LOAD, which
            ' ClickAndAnswer closes and returns.
            Assert.Equal("LOAD", ClickAndAnswer(form.btn_Load, path, 1))
            ' The arrays hold the same Image objects, so replacing any shown image fails the
            ' check.
            Assert.Equal(before, ShownImages(form))
        End Using
    End Sub

    <Fact>
    Sub Load_CancelAfterALoadChangesNothing()
        Dim path = SavedSample(Sample(6, 4))
        Using form = Shown()
            ClickAndAnswer(form.btn_Load, path)
            Dim before = ShownImages(form)
            ' Nothing presses Cancel in the dialog.
            ClickAndAnswer(form.btn_Load, Nothing)
            Assert.Equal(path, form.pic_location)
            Assert.Equal(before, ShownImages(form))
        End Using
    End Sub

    ' JPEG and GIF keep colours only roughly; BMP keeps them exactly.
    <Theory>
    <InlineData("btn_SaveFlip", 1, "jpg", True, False, 48)>
    <InlineData("btn_SaveFlop", 2, "bmp", False, True, 0)>
    <InlineData("btn_SaveFlipFlop", 3, "gif", True, True, 48)>
    Sub Save_WritesThePreviewInTheChosenType(ByVal button As String, ByVal typeIndex As Integer, ByVal extension As String, ByVal flip As Boolean, ByVal flop As Boolean, ByVal tolerance As Integer)
        Dim source = Sample(32, 24)
        Dim path = TempPath("." & extension)
        Using form = Shown(source)
            ' Controls looks the button up by name among the form's direct children.
            ClickAndAnswer(CType(form.Controls(button), Button), path, typeIndex)
        End Using
        ' The form is disposed before the file is read; the Using releases the lock that
        ' Image.FromFile keeps on it.
        Using saved = Image.FromFile(path)
            ' typeIndex 1 to 3 picks Jpeg, Bmp or Gif; RawFormat is compared by Guid.
            Assert.Equal({ImageFormat.Jpeg, ImageFormat.Bmp, ImageFormat.Gif}(typeIndex - 1).Guid, saved.RawFormat.Guid)
            AssertMirror(source, saved, flip, flop, tolerance)
        End Using
    End Sub

    <Fact>
    Sub Save_CancelWritesNoFile()
        Dim folder = IO.Directory.CreateDirectory(TempPath("")).FullName
        ' An empty current folder means a save to a relative name would leave a file to find.
        Environment.CurrentDirectory = folder
        Using form = Shown()
            ClickAndAnswer(form.btn_SaveFlip, Nothing)
        End Using
        Assert.Empty(IO.Directory.GetFiles(folder))
    End Sub

    <Fact>
    Sub Exit_ClosesTheForm()
        ' No Using here, since disposal is what the test checks.
        Dim form = Shown()
        form.btn_Exit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
