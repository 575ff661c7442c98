''' <summary>Edit -> Rename all files, Search in files, Search and replace in files.</summary>
Public Class TextToolsTests

    <Fact>
    Sub RenameGivesTheCheckedFilesTheNumberedNameAndKeepsFoldersAndUncheckedFiles()
        Dim folder = NewFolder("a.txt", "a", "b.txt", "b", "c.log", "c")
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        Dim form = ListFolder(folder)
        ' Unticking the checkbox cell of c.log and having the folder "sub" check that only ticked
        ' files are renamed.
        RowNamed(form, "c.log").Cells(1).Value = False
        form.RenameAllFilesToolStripMenuItem1.PerformClick()
        Dim rename = Forms().frmRename
        ' %i% becomes a running number from 1, and the extension is kept: doc_1.txt, doc_2.txt.
        rename.txtName.Text = "doc_%i%"

        Dim messages = Answering(Sub() rename.bRename.PerformClick())
        Assert.Equal({"2 file(s) renamed"}, messages)
        Assert.Equal({"c.log", "doc_1.txt", "doc_2.txt", "sub"}, Names(folder))
        ' The grid is relisted after the rename, so the new name is already shown.
        Assert.NotNull(RowNamed(form, "doc_2.txt"))
        rename.Close()
    End Sub

    <Fact>
    Sub RenameWithAnEmptyNameRenamesNothingAndSaysSo()
        Dim folder = NewFolder("a.txt", "a")
        ListFolder(folder).RenameAllFilesToolStripMenuItem1.PerformClick()
        Dim rename = Forms().frmRename
        rename.txtName.Text = ""

        ' An empty name stops with this message and leaves a.txt in place.
        Assert.Equal({"Write a new name"}, Answering(Sub() rename.bRename.PerformClick()))
        Assert.True(File.Exists(Path.Combine(folder, "a.txt")))
        rename.Close()
    End Sub

    <Fact>
    Sub SearchListsExactlyTheFilesThatHoldTheText()
        ' The .md file is searched too, so matches are not limited to .txt; two.txt lacks the
        ' word.
        Dim folder = NewFolder("one.txt", "a word here", "two.txt", "nothing", "three.md", "word")
        ListFolder(folder).SearchInFilesToolStripMenuItem.PerformClick()
        Dim search = Forms().frmSearchInFile
        search.txtSearch.Text = "word"
        search.bSearch.PerformClick()

        ' The results are sorted before comparing, so the order in which files are found does not
        ' matter.
        Assert.Equal({"one.txt", "three.md"}, search.lbResult.Items.Cast(Of String)().OrderBy(Function(n) n))
        Assert.Equal("2 file(s) found", search.lblCount.Text)
        search.Close()
    End Sub

    <Fact>
    Sub ReplaceRewritesExactlyTheFilesThatHoldTheTextAndCountsThem()
        ' one.txt holds the word twice and three.md once, three matches in two files.
        Dim folder = NewFolder("one.txt", "word and word", "two.txt", "nothing", "three.md", "word")
        Dim form = ListFolder(folder)
        form.SearchAndReplaceInFilesToolStripMenuItem.PerformClick()
        Dim replace = Forms().frmSearchReplaceInFile
        replace.txtSearch.Text = "word"
        replace.txtReplace.Text = "term"

        ' The count is of files changed (2), not of matches (3), and every match in a file is
        ' replaced.
        Assert.Equal({"2 file(s) changed"}, Answering(Sub() replace.bReplace.PerformClick()))
        Assert.Equal("term and term", File.ReadAllText(Path.Combine(folder, "one.txt")))
        Assert.Equal("nothing", File.ReadAllText(Path.Combine(folder, "two.txt")))
        Assert.Equal("term", File.ReadAllText(Path.Combine(folder, "three.md")))
        replace.Close()
    End Sub

    <Fact>
    Sub MergeWritesTheTickedTextFilesIntoTheChosenFile()
        Dim form = ListFolder(NewFolder("a.txt", "alpha", "b.txt", "beta", "c.log", "gamma"))
        Dim target = Path.Combine(NewFolder(), "merged.txt")

        ' With the rows left as listed, only the two .txt files go into the chosen file, so the
        ' .log text must be absent.
        Assert.Equal({"2 files marged"}, Answering(Sub() Raise(form, "MargeTxtFilesToolStripMenuItem_Click", form, EventArgs.Empty), target))
        Dim merged = File.ReadAllText(target)
        Assert.Contains("alpha", merged)
        Assert.Contains("beta", merged)
        Assert.DoesNotContain("gamma", merged)
    End Sub

    <Fact>
    Sub RegularExpressionDeleteRemovesTheMatchingFilesAndReportsAnInvalidPatternAsFailure()
        Dim folder = NewFolder("a1.txt", "a", "b.txt", "b")
        ListFolder(folder)
        Dim regex = Forms().frmOperationByRegularExpression
        regex.Show()
        ' "[" is not a valid pattern; the run reports "-1 files done" and deletes nothing.
        regex.txtPattern.Text = "["
        Assert.Equal({"-1 files done"}, Answering(Sub() regex.btnOk.PerformClick()))

        regex = Forms().frmOperationByRegularExpression
        regex.Show()
        ' \d matches only a1.txt, which is removed, leaving b.txt.
        regex.txtPattern.Text = "\d"
        Assert.Equal({"1 files done"}, Answering(Sub() regex.btnOk.PerformClick()))
        Assert.Equal({"b.txt"}, Names(folder))
    End Sub

End Class
