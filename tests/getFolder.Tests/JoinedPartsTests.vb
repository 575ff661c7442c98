Imports System.Drawing.Imaging

''' <summary>Compare folder, tree TXT, path menu, Copy folder to and Copy all images to.</summary>
Public Class JoinedPartsTests

    ''' <summary>
    ''' The left grid is expected to hold three rows after refresh, though the left folder has two
    ''' files and one name (same.txt) exists on both sides with equal content.
    ''' </summary>
    <Fact>
    Sub CompareFolderOpensOnTheListedFolderAndCopiesAFileAcross()
        Dim left = NewFolder("a.txt", "a", "same.txt", "1")
        Dim right = NewFolder("b.txt", "b", "same.txt", "1")
        ListFolder(left).CompareFolderToolStripMenuItem.PerformClick()
        Dim compare = Forms().frmCompareFolders
        Assert.Equal(left, compare.txtLeftFolderPath.Text)
        Answering(Sub() compare.btnOpenRightFolder.PerformClick(), right)
        compare.btnRefresh.PerformClick()
        Assert.Equal(3, compare.dgLeftFolder.Rows.Count)

        ' The row is found by the name in its first cell rather than by index, so the test does
        ' not depend on the grid's sort order.
        Dim rowA = compare.dgLeftFolder.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "a.txt")
        ' Clearing the selection first leaves a.txt as the only selected row when the send button
        ' copies the selection across.
        compare.dgLeftFolder.ClearSelection()
        rowA.Selected = True
        compare.btnSendLeftToRight.PerformClick()
        Assert.Equal("a", File.ReadAllText(Path.Combine(right, "a.txt")))
        compare.Close()
    End Sub

    <Fact>
    Sub CompareFolderListsAFileOver2GbOverwritesADifferingFileAndQuotesACommaInTheCsv()
        Dim left = NewFolder("same.txt", "new", "c,d.txt", "c")
        Dim right = NewFolder("same.txt", "old text")
        ' SetLength gives big.bin 3 × 1024³ = 3,221,225,472 bytes, past Int32.MaxValue
        ' (2,147,483,647), without the test writing any data.
        Using big As New FileStream(Path.Combine(left, "big.bin"), FileMode.Create)
            big.SetLength(3L * 1024 * 1024 * 1024)
        End Using
        ListFolder(left).CompareFolderToolStripMenuItem.PerformClick()
        Dim compare = Forms().frmCompareFolders
        Answering(Sub() compare.btnOpenRightFolder.PerformClick(), right)
        ' An empty result means the refresh raised no message for the oversized file.
        Assert.Empty(Answering(Sub() compare.btnRefresh.PerformClick()))
        Dim leftRow = Function(name As String) compare.dgLeftFolder.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = name)
        ' The size column shows 3,145,728, which is 3,221,225,472 / 1024, so it counts kilobytes
        ' and fits an Int32 even for a file over 2 GB.
        Assert.Equal(3 * 1024 * 1024, CInt(leftRow("big.bin").Cells(1).Value))

        compare.dgLeftFolder.ClearSelection()
        leftRow("same.txt").Selected = True
        ' same.txt differs between the sides ("new" against "old text"), so this send overwrites
        ' an existing file and must do so without any message.
        Assert.Empty(Answering(Sub() compare.btnSendLeftToRight.PerformClick()))
        Assert.Equal("new", File.ReadAllText(Path.Combine(right, "same.txt")))

        ' The CSV goes to a separate new folder, so it cannot show up in either compared folder.
        Dim csv = Path.Combine(NewFolder(), "compare.csv")
        Answering(Sub() compare.btnExportCsv.PerformClick(), csv)
        ' The name holding a comma is wrapped in double quotes; the one-byte file shows size 0,
        ' and the remaining four fields are empty.
        Assert.Contains("""c,d.txt"",0,,,,", File.ReadAllLines(csv))
        compare.Close()
    End Sub

    <Fact>
    Sub TreeTxtIsOfferedAndListsEveryFileOfTheGrid()
        Dim folder = NewFolder("a.txt", "a", "b.txt", "b", "c.txt", "c")
        Dim form = ListFolder(folder)
        ' The tree menu entry must be visible for a listed folder before it is clicked.
        Assert.True(form.TreeStructuredTxtFileToolStripMenuItem.Available)
        Dim target = NewFolder()

        Answering(Sub() form.TreeStructuredTxtFileToolStripMenuItem.PerformClick(), Path.Combine(target, "tree.txt"))
        Dim lines = File.ReadAllLines(Path.Combine(target, "tree.txt"))
        ' The first line is the folder path, and each file follows on its own line as five spaces,
        ' "|-- " and the name.
        Assert.Equal(folder, lines(0))
        For Each name In {"a.txt", "b.txt", "c.txt"}
            Assert.Contains("     |-- " & name, lines)
        Next
    End Sub

    <Fact>
    Sub PathBoxMenuCopiesThePath()
        Dim folder = NewFolder()
        Dim form = ListFolder(folder)
        ' The path box's context menu must be the very cmStrip instance of the form.
        Assert.Same(form.cmStrip, form.lblFolder2.ContextMenuStrip)
        form.lblFolder2.ContextMenuStrip.Items("CopyPathToolStripMenuItem").PerformClick()
        Assert.Equal(folder, Clipboard.GetText())
    End Sub

    <Fact>
    Sub CopyFolderToCopiesTheListedFolderWithItsFiles()
        Dim folder = NewFolder("a.txt", "a")
        Directory.CreateDirectory(Path.Combine(folder, "inner"))
        File.WriteAllText(Path.Combine(folder, "inner", "deep.txt"), "d")
        Dim destination = NewFolder()
        Dim form = ListFolder(folder)

        Assert.Equal({"Folder Copied"}, Answering(Sub() form.CopyFolderToToolStripMenuItem.PerformClick(), destination))
        ' The copy lands in a subfolder named after the listed folder, and inner/deep.txt checks
        ' that nested folders are copied too.
        Dim copy = Path.Combine(destination, Path.GetFileName(folder))
        Assert.Equal("a", File.ReadAllText(Path.Combine(copy, "a.txt")))
        Assert.Equal("d", File.ReadAllText(Path.Combine(copy, "inner", "deep.txt")))
    End Sub

    <Fact>
    Sub CopyAllImagesToCopiesTheListedFolderImagesIntoTheChosenFolder()
        Dim folder = NewFolder("notes.txt", "n")
        ' Two real images are drawn next to notes.txt, so the expected count of two leaves the
        ' text file out.
        DrawImage(Path.Combine(folder, "x.png"), 4, 4, ImageFormat.Png)
        DrawImage(Path.Combine(folder, "y.jpg"), 4, 4, ImageFormat.Jpeg)
        Dim destination = NewFolder()
        Dim form = ListFolder(folder)

        Assert.Equal({"2 files copied"}, Answering(Sub() form.CopyAllImagesToToolStripMenuItem.PerformClick(), destination))
        Assert.Equal({"x.png", "y.jpg"}, Names(destination))
        ' The source image remains after the run, so the images are copied, not moved.
        Assert.True(File.Exists(Path.Combine(folder, "x.png")))

        ' A name that the chosen folder already holds stops the copy with the error, not a count.
        Assert.Contains("y.jpg", Answering(Sub() form.CopyAllImagesToToolStripMenuItem.PerformClick(), destination).Single())
    End Sub

End Class
