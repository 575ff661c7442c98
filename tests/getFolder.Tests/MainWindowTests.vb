''' <summary>
''' Picks a folder through the main window's menu and checks the grid rows it lists: size text,
''' extension, last access time and the status-bar item count.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub SelectFolderListsEachFileWithSizeExtensionAndDates()
        Dim folder = NewFolder("a.txt", New String("x"c, 3000), "b.png", "")
        Dim form = MainWindow()
        Answering(Sub() form.SelectFolderToolStripMenuItem.PerformClick(), folder)

        Assert.Equal(folder, form.percorsoFolder)
        Assert.Equal(2, form.lbFolder.Rows.Count)
        Dim row = RowNamed(form, "a.txt")
        ' 3000 bytes / 1024 ≈ 2.93, shown as "3 Kb".
        Assert.Equal("3 Kb", row.Cells(3).Value)
        Assert.Equal(".txt", row.Cells(4).Value)
        Assert.Equal(File.GetLastAccessTime(Path.Combine(folder, "a.txt")), row.Cells(6).Value)
        Assert.Equal(".png", RowNamed(form, "b.png").Cells(4).Value)
        Assert.EndsWith("Item(s) in folder: 2", form.tsLabel.Text)
    End Sub

End Class
