Imports System.Drawing.Imaging

''' <summary>Edit -> Image -> Resize images and Convert image to format.</summary>
Public Class ImageToolsTests

    Private Function ImageFolder() As String
        ' Three 40 x 30 images in two formats plus a text file that the image jobs must skip, so
        ' each job expects a count of 3.
        Dim folder = NewFolder("notes.txt", "not an image")
        DrawImage(Path.Combine(folder, "a.png"), 40, 30, ImageFormat.Png)
        DrawImage(Path.Combine(folder, "b.png"), 40, 30, ImageFormat.Png)
        DrawImage(Path.Combine(folder, "c.jpg"), 40, 30, ImageFormat.Jpeg)
        Return folder
    End Function

    <Fact>
    Sub ResizeWritesEachImageAtTheGivenSizeIntoTheChosenFolder()
        Dim folder = ImageFolder()
        Dim destination = NewFolder()
        ListFolder(folder).ResizeImagesToolStripMenuItem.PerformClick()
        Dim resize = Forms().frmResizePicture
        resize.nWidth.Value = 32
        resize.nHeight.Value = 24

        ' Answering gives the folder dialog the destination; each written file keeps its source
        ' name and extension.
        Assert.Equal({"3 image(s) resized"}, Answering(Sub() resize.bResize.PerformClick(), destination))
        Assert.Equal({"a.png", "b.png", "c.jpg"}, Names(destination))
        For Each written In Directory.GetFiles(destination)
            Using image = Drawing.Image.FromFile(written)
                ' Width and height from nWidth and nHeight are applied as given, while the
                ' originals in the source folder stay 40 x 30.
                Assert.Equal(New Size(32, 24), image.Size)
            End Using
        Next
        Using original = Drawing.Image.FromFile(Path.Combine(folder, "a.png"))
            Assert.Equal(New Size(40, 30), original.Size)
        End Using
        resize.Close()
    End Sub

    <Fact>
    Sub ConvertSavesACopyInTheChosenFormatBesideEachImageAndTheGridListsIt()
        Dim folder = ImageFolder()
        ' d.bmp is already in the bmp target format, yet the expected count stays 3, so an image
        ' already in the target format is not converted again.
        DrawImage(Path.Combine(folder, "d.bmp"), 40, 30, ImageFormat.Bmp)
        ' A GIF holds a palette, which libgdiplus cannot write as TIFF.
        Dim gifFolder = NewFolder()
        DrawImage(Path.Combine(gifFolder, "a.png"), 40, 30, ImageFormat.Png)
        DrawImage(Path.Combine(gifFolder, "b.gif"), 40, 30, ImageFormat.Gif)
        DrawImage(Path.Combine(gifFolder, "c.jpg"), 40, 30, ImageFormat.Jpeg)
        Dim form = ListFolder(folder)
        form.ConvertImageToFormatToolStripMenuItem.PerformClick()
        Dim convert = Forms().frmImageConverter

        ' Each tuple gives the folder to list, the extension chosen in cbFormat and the format the
        ' written copies must have.
        For Each target In {Tuple.Create(folder, "bmp", ImageFormat.Bmp), Tuple.Create(gifFolder, "tiff", ImageFormat.Tiff)}
            ListFolder(target.Item1)
            convert.cbFormat.Text = target.Item2
            ' No path is answered here: each copy goes beside its source as name.extension.
            Assert.Equal({"3 image(s) converted"}, Answering(Sub() convert.bConvert.PerformClick()))
            For Each name In {"a", "b", "c"}
                Using image = Drawing.Image.FromFile(Path.Combine(target.Item1, name & "." & target.Item2))
                    Assert.Equal(target.Item3, image.RawFormat)
                    ' Conversion keeps the 40 x 30 size, and each new copy must also appear in the
                    ' grid after the job.
                    Assert.Equal(New Size(40, 30), image.Size)
                End Using
                Assert.NotNull(RowNamed(form, name & "." & target.Item2))
            Next
        Next
        convert.Close()
    End Sub

End Class
