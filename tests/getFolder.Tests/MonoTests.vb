''' <summary>Info disk, special folders and folder navigation, as they run on this machine.</summary>
Public Class MonoTests

    ''' <summary>
    ''' The disk grid is expected to start with the Unix root "/" and to show the third column as a
    ''' positive whole number directly followed by "MB".
    ''' </summary>
    <Fact>
    Sub DiskInfoListsTheRootWithItsSizes()
        MainWindow().InfoDiskToolStripMenuItem.PerformClick()
        Dim disk = Forms().frmDiskInfo
        Dim root = disk.dgvDisk.Rows(0)

        Assert.Equal("/", root.Cells(0).Value)
        Assert.Matches("^[1-9][0-9]*MB$", CStr(root.Cells(2).Value))
        ' Any row whose first cell reads "Total:" satisfies this check, wherever it sits in the
        ' grid.
        Assert.Contains(disk.dgvDisk.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = "Total:")
        disk.Close()
    End Sub

    <Fact>
    Sub SelectSpecialFolderFontsListsTheFontsFolder()
        Dim form = MainWindow()
        form.FontsToolStripMenuItem1.PerformClick()

        ' Only the path ending is checked, together with a non-empty listing on the running
        ' machine.
        Assert.EndsWith("Fonts", form.percorsoFolder)
        Assert.NotEqual(0, form.lbFolder.Rows.Count)
    End Sub

    <Fact>
    Sub SubfolderRowCarriesItsNameAndOpeningItThenGoingToTheParentComesBack()
        Dim folder = NewFolder("a.txt", "a")
        Directory.CreateDirectory(Path.Combine(folder, "inner"))
        File.WriteAllText(Path.Combine(folder, "inner", "deep.txt"), "d")
        Dim form = ListFolder(folder)
        Dim row = RowNamed(form, "inner")
        ' A subfolder row holds "Folder" in the same column that holds ".txt" for files.
        Assert.Equal("Folder", row.Cells(4).Value)
        ' The path box offers the ancestors of the listed folder, here its parent and the root
        ' "/".
        Assert.Contains(Path.GetDirectoryName(folder), form.lblFolder2.Items.Cast(Of String)())
        Assert.Contains("/", form.lblFolder2.Items.Cast(Of String)())

        row.Selected = True
        ' Raise calls the form's handler by name; double-clicking the selected subfolder row opens
        ' it, so deep.txt becomes listed.
        Raise(form, "lbFolder_CellDoubleClick", form.lbFolder, New DataGridViewCellEventArgs(2, row.Index))
        Assert.NotNull(RowNamed(form, "deep.txt"))
        Raise(form, "lGoToParent_LinkClicked", form.lGoToParent, Nothing)
        Assert.Equal(folder, form.percorsoFolder)
        Assert.NotNull(RowNamed(form, "a.txt"))
        ' Go back returns to the listing before the parent step, which is the inner folder again.
        Raise(form, "lGoBack_LinkClicked", form.lGoBack, Nothing)
        Assert.NotNull(RowNamed(form, "deep.txt"))

        ' The loop takes one parent step per slash, e.g. "/tmp/x" has two slashes, so two steps
        ' reach "/".
        form.percorsoFolder = folder
        For i = 1 To folder.Count(Function(c) c = "/"c)
            Raise(form, "lGoToParent_LinkClicked", form.lGoToParent, Nothing)
        Next
        Assert.Equal("/", form.percorsoFolder)
        ' Element 0 of the split is what precedes the leading slash, so element 1 is the top
        ' folder, e.g. "tmp" for "/tmp/x".
        Dim top = RowNamed(form, folder.Split("/"c)(1))
        top.Selected = True
        Raise(form, "lbFolder_CellDoubleClick", form.lbFolder, New DataGridViewCellEventArgs(2, top.Index))
        Assert.NotNull(RowNamed(form, folder.Split("/"c)(2)))
    End Sub

End Class
