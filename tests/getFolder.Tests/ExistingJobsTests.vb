Imports System.Xml.Linq

''' <summary>The rules of the jobs that the first version already had: filters, exports, file jobs.</summary>
Public Class ExistingJobsTests

    ''' <summary>
    ''' Reads the name column (cell 2) of every grid row and sorts it, so assertions can compare the
    ''' grid with Names(folder) whatever order the grid uses.
    ''' </summary>
    Private Function GridNames(form As Global.getFolder.Form1) As IEnumerable(Of String)
        Return form.lbFolder.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).OrderBy(Function(n) n)
    End Function

    <Fact>
    Sub ApplyFilterListsTheFilesOfEachPatternSeparatedBySemicolons()
        ' Three files with different extensions; the filter text joins two patterns with a
        ' semicolon, so c.log must drop out of the grid.
        Dim form = ListFolder(NewFolder("a.txt", "a", "b.png", "b", "c.log", "c"))
        form.cbFilter.Checked = True
        form.txtFilter.Text = "*.txt;*.png"
        form.bApplyFilter.PerformClick()
        ' The filter box is unticked again because the main window is shared by later tests; the
        ' grid still holds the filtered rows until the next listing.
        form.cbFilter.Checked = False

        Assert.Equal({"a.txt", "b.png"}, GridNames(form))
    End Sub

    <Fact>
    Sub CleanFiltersListOnlyEmptyFilesAndEmptyFolders()
        ' empty.txt has zero length and hollow has no entries, while full.txt and filled hold
        ' content, so each clean filter must keep exactly one of the four entries.
        Dim folder = NewFolder("empty.txt", "", "full.txt", "x")
        Directory.CreateDirectory(Path.Combine(folder, "hollow"))
        Directory.CreateDirectory(Path.Combine(folder, "filled"))
        File.WriteAllText(Path.Combine(folder, "filled", "f.txt"), "f")
        Dim form = ListFolder(folder)

        form.FilterFilesWithLenght0ToolStripMenuItem.PerformClick()
        Assert.Equal({"empty.txt"}, GridNames(form))
        ' The grid holds only empty.txt at this point, yet hollow is expected, so this filter does
        ' not just narrow the current rows.
        form.FilterEmptyFoldersToolStripMenuItem.PerformClick()
        Assert.Equal({"hollow"}, GridNames(form))
    End Sub

    <Fact>
    Sub RemoveCheckedFilesDeletesOnlyTheTickedRows()
        Dim folder = NewFolder("a.txt", "a", "b.txt", "b")
        Directory.CreateDirectory(Path.Combine(folder, "inner"))
        Dim form = ListFolder(folder)
        ' Rows start ticked after listing, so unticking b.txt leaves a.txt as the only ticked
        ' file; the folder row inner must survive the job.
        RowNamed(form, "b.txt").Cells(1).Value = False

        ' Answering presses Yes on the confirmation and then keeps the result box, so the pair
        ' shows the question comes before the deletion and its count.
        Dim messages = Answering(Sub() form.RemoveAllFilesToolStripMenuItem.PerformClick())
        Assert.Equal({"Remove all checked files?", "1 file(s) deleted"}, messages)
        Assert.Equal({"b.txt", "inner"}, Names(folder))
        Assert.Equal({"b.txt", "inner"}, GridNames(form))
    End Sub

    <Fact>
    Sub DeletesThatMeetAFileThatCannotGoSayWhichAndReloadTheGrid()
        Dim folder = NewFolder("a.txt", "a", "locked.txt", "l", "c.txt", "c")
        Dim locked = Path.Combine(folder, "locked.txt")
        ' chattr +i marks the file immutable so deleting it fails; the Finally clears the flag so
        ' the scratch folder can still be removed.
        Process.Start("chattr", "+i " & locked).WaitForExit()
        Try
            Dim form = ListFolder(folder)
            ' The last message must name the stuck file, and the grid must match what is really
            ' left on disk, whatever was deleted before the failure.
            Assert.Contains("locked.txt", Answering(Sub() form.RemoveAllFilesToolStripMenuItem.PerformClick()).Last())
            Assert.Equal(Names(folder), GridNames(form))

            ' A fresh file gives the extension job something to delete again before relisting, so
            ' the second job also meets the locked file.
            File.WriteAllText(Path.Combine(folder, "d.txt"), "d")
            ListFolder(folder)
            Assert.Contains("locked.txt", Answering(Sub() form.RemoveAllFilesWithExtensionToolStripMenuItem.PerformClick()).Last())
            Assert.Equal(Names(folder), GridNames(form))
        Finally
            Process.Start("chattr", "-i " & locked).WaitForExit()
        End Try
    End Sub

    <Fact>
    Sub FilterOnCreationTimeComparesTheDatesByValue()
        Dim folder = NewFolder("old.txt", "o", "new.txt", "n")
        ' Only old.txt gets an old timestamp; new.txt keeps the time it was written, so a cutoff
        ' between the two separates them.
        File.SetLastWriteTime(Path.Combine(folder, "old.txt"), New Date(2009, 11, 20))
        Dim form = ListFolder(folder)

        ' The cutoff is typed into the input box in the current culture's short date pattern
        ' ("d"), and only new.txt may stay listed.
        Answering(Sub() form.FilterFilesOncreationTimeToolStripMenuItem.PerformClick(), New Date(2010, 6, 1).ToString("d"))
        Assert.Equal({"new.txt"}, GridNames(form))
    End Sub

    <Fact>
    Sub CopyFilesWithExtensionAndMoveImagesTakeOnlyTheirFiles()
        Dim folder = NewFolder("a.txt", "a", "b.log", "b")
        DrawImage(Path.Combine(folder, "p.png"), 4, 4, Imaging.ImageFormat.Png)
        Dim copies = NewFolder()
        Dim moved = NewFolder()
        Dim form = ListFolder(folder)
        ' With the filter box ticked the copy job takes only files matching the filter text, so
        ' a.txt alone reaches copies; unticking it keeps the filter out of the move.
        form.cbFilter.Checked = True
        form.txtFilter.Text = "*.txt"
        Answering(Sub() form.CopyFilesWithExtensionToolStripMenuItem.PerformClick(), copies)
        form.cbFilter.Checked = False
        Assert.Equal({"a.txt"}, Names(copies))

        ' The image move ignores the text and log files and takes only p.png, leaving the other
        ' two in place.
        Assert.Equal({"1 files moved"}, Answering(Sub() form.MoveAllImagesToToolStripMenuItem.PerformClick(), moved))
        Assert.Equal({"p.png"}, Names(moved))
        Assert.Equal({"a.txt", "b.log"}, Names(folder))

        ' Redrawing p.png and moving again into a folder that already holds it must give a single
        ' message naming the file, and the source file must stay.
        DrawImage(Path.Combine(folder, "p.png"), 4, 4, Imaging.ImageFormat.Png)
        Assert.Contains("p.png", Answering(Sub() form.MoveAllImagesToToolStripMenuItem.PerformClick(), moved).Single())
        Assert.True(File.Exists(Path.Combine(folder, "p.png")))
    End Sub

    <Fact>
    Sub XmlAndHtmlExportsWriteEachRowWithTheChosenCells()
        ' 3000 bytes is about 2.93 Kb and shows as 3 Kb, while the one-byte b.txt shows as 0 Kb,
        ' so the size cell can be recognised in the output.
        Dim folder = NewFolder("a.txt", New String("x"c, 3000), "b.txt", "b")
        Dim form = ListFolder(folder)
        Dim xmlTarget = NewFolder()
        Answering(Sub() form.XMLFileToolStripMenuItem.PerformClick(), Path.Combine(xmlTarget, "list.xml"))
        Dim xml = XDocument.Load(Path.Combine(xmlTarget, "list.xml"))
        ' The root element carries the listed folder in its path attribute and one file element
        ' per row, each with a name child.
        Assert.Equal(folder, xml.Root.Attribute("path").Value)
        Assert.Equal({"a.txt", "b.txt"}, xml.Root.Elements("file").Select(Function(f) f.Element("name").Value).OrderBy(Function(n) n))

        ' These shared settings pick the HTML columns; with exportSize off the 3 Kb cell must be
        ' absent, and the Finally turns it back on for later tests.
        Settings().exportFile = True
        Settings().exportExtension = True
        Settings().exportSize = False
        Try
            Dim htmlTarget = NewFolder()
            Answering(Sub() form.HTMLFileToolStripMenuItem.PerformClick(), Path.Combine(htmlTarget, "list.html"))
            Dim html = File.ReadAllText(Path.Combine(htmlTarget, "list.html"))
            Assert.Contains("<td>a.txt</td>", html)
            Assert.Contains("<td>.txt</td>", html)
            Assert.DoesNotContain("<td>3 Kb</td>", html)
        Finally
            Settings().exportSize = True
        End Try
    End Sub

    <Fact>
    Sub CsvExportWritesTheTickedColumnsInOrder()
        Dim folder = NewFolder("a.txt", New String("x"c, 3000), "b;c.txt", "b")
        Dim form = ListFolder(folder)
        form.CSVFileToolStripMenuItem.PerformClick()
        Dim csv = Forms().frmExportToCSV
        ' With cb2, cb3, cb7 and cbPath ticked, the expected line holds full path, size and
        ' numeric attributes, in that order, joined by semicolons.
        csv.cb2.Checked = True
        csv.cb3.Checked = True
        csv.cb7.Checked = True
        csv.cbPath.Checked = True
        Dim target = NewFolder()

        Answering(Sub() csv.Button2.PerformClick(), Path.Combine(target, "list.csv"))
        Dim lines = File.ReadAllLines(Path.Combine(target, "list.csv"))
        ' The attributes column is the integer value of the file's FileAttributes, so it is read
        ' from the real file instead of being written in by hand.
        Dim attributes = CInt(File.GetAttributes(Path.Combine(folder, "a.txt")))
        Assert.Contains(folder & "/a.txt;3 Kb;" & attributes, lines)
        ' A name that holds the separator is quoted, so it stays one column.
        Assert.Contains("""" & folder & "/b;c.txt"";0 Kb;" & attributes, lines)
        csv.Close()
    End Sub

    <Fact>
    Sub SimpleTxtPadsEachNameToTheLongestSoTheSizesLineUp()
        ' A 60-character stem makes this the longest name; the short name must be padded so both "
        ' Kb" columns start at the same index, four spaces after the long name.
        Dim longName = New String("n"c, 60) & ".txt"
        Dim form = ListFolder(NewFolder(longName, "l", "b.txt", "b"))
        Dim target = NewFolder()

        Answering(Sub() form.SimpleTxtFileToolStripMenuItem.PerformClick(), Path.Combine(target, "list.txt"))
        Dim lines = File.ReadAllLines(Path.Combine(target, "list.txt"))
        Assert.Contains(longName & "    0 Kb", lines.Single(Function(l) l.Contains(longName)))
        Assert.Equal(lines(0).IndexOf(" Kb"), lines(1).IndexOf(" Kb"))
    End Sub

    <Fact>
    Sub CopyStringFullPathJoinsTheFolderAndTheNameWithTheSeparator()
        Dim folder = NewFolder("a.txt", "a")
        Dim form = ListFolder(folder)
        ' The copy commands work on the current row, so a cell of the a.txt row is made current
        ' first.
        form.lbFolder.CurrentCell = RowNamed(form, "a.txt").Cells(2)

        form.FullPathToolStripMenuItem.PerformClick()
        ' Folder and name are joined with "/", the separator where these tests run; the size
        ' variant appends three spaces and the rounded size.
        Assert.Equal(folder & "/a.txt", Clipboard.GetText())
        form.FullPathAndSizeToolStripMenuItem.PerformClick()
        Assert.Equal(folder & "/a.txt   0 Kb", Clipboard.GetText())
    End Sub

    <Fact>
    Sub ExtractFilesMovesTheFilesOfTheTickedSubfoldersUp()
        Dim folder = NewFolder("top.txt", "t")
        For Each inner In {"one", "two", "three"}
            Directory.CreateDirectory(Path.Combine(folder, inner))
            File.WriteAllText(Path.Combine(folder, inner, inner & ".txt"), inner)
        Next
        Dim form = ListFolder(folder)
        ' Subfolders start ticked; unticking three leaves one and two, whose files move up while
        ' the subfolders stay behind empty.
        RowNamed(form, "three").Cells(1).Value = False

        Assert.Equal({"2 files moved"}, Answering(Sub() form.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.PerformClick()))
        Assert.Equal({"one", "one.txt", "three", "top.txt", "two", "two.txt"}, Names(folder))
        Assert.Equal({"three.txt"}, Names(Path.Combine(folder, "three")))
        Assert.NotNull(RowNamed(form, "one.txt"))

        ' A name that the listed folder already holds stops the move with the error, and the grid is reloaded.
        Directory.CreateDirectory(Path.Combine(folder, "four"))
        File.WriteAllText(Path.Combine(folder, "four", "top.txt"), "again")
        ListFolder(folder)
        ' Ticks only the four row and unticks every other, including the emptied one and two.
        For Each row As DataGridViewRow In form.lbFolder.Rows
            row.Cells(1).Value = CStr(row.Cells(2).Value) = "four"
        Next
        Assert.Contains("top.txt", Answering(Sub() form.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.PerformClick()).Single())
        ' The clashing file stays in four with its text unchanged, so nothing at the root or in
        ' four is overwritten.
        Assert.Equal("again", File.ReadAllText(Path.Combine(folder, "four", "top.txt")))
        Assert.Equal(Names(folder), GridNames(form))
    End Sub

    <Fact>
    Sub CleanTempRemovesTheFilesOfTheTempFolder()
        ' tests/run points TMPDIR at a scratch folder: never the machine's own temp folder.
        Dim temp = Path.GetTempPath()
        ' Stops the test before anything is written when Path.GetTempPath is not the scratch
        ' folder.
        Assert.Contains("getFolderTests.", temp)
        For Each name In {"x.tmp", "y.tmp", "z.log"}
            File.WriteAllText(Path.Combine(temp, name), name)
        Next

        ' The job belongs to the main window, not to a listing; the last message counts three
        ' files, and no file of any extension may be left in the temp folder.
        Dim messages = Answering(Sub() MainWindow().CleanTEMPFolderToolStripMenuItem.PerformClick())
        Assert.Equal("3 files removed", messages.Last())
        Assert.Empty(Directory.GetFiles(temp))
    End Sub

    <Fact>
    Sub PlaylistListsOnlyTheTickedMp3Files()
        Dim folder = NewFolder("one.mp3", "1", "two.mp3", "2", "three.wav", "3")
        Dim form = ListFolder(folder)
        ' Unticking two.mp3 leaves one.mp3 as the only ticked mp3; three.wav is ticked but is not
        ' mp3, and the playlist holds bare names, one per line.
        RowNamed(form, "two.mp3").Cells(1).Value = False

        Answering(Sub() form.M3uToolStripMenuItem.PerformClick(), Path.Combine(folder, "list.m3u"))
        Assert.Equal({"one.mp3"}, File.ReadAllLines(Path.Combine(folder, "list.m3u")))
    End Sub

    <Fact>
    Sub OrganizeMovesEachFileIntoTheFolderOfItsInitial()
        ' Two names start with a and one with b, so the job makes folders a and b and reports all
        ' three moves.
        Dim folder = NewFolder("apple.txt", "a", "avocado.txt", "a", "banana.txt", "b")
        Dim form = ListFolder(folder)

        Assert.Equal({"3 files organized in folder"}, Answering(Sub() form.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.PerformClick()))
        Assert.Equal({"apple.txt", "avocado.txt"}, Names(Path.Combine(folder, "a")))
        Assert.Equal({"banana.txt"}, Names(Path.Combine(folder, "b")))
    End Sub

    <Fact>
    Sub MakeFoldersNumbersEachNameAndReportsAFolderThatCannotBeMade()
        Dim folder = NewFolder()
        ListFolder(folder).CreateFoldersFromTextListToolStripMenuItem.PerformClick()
        Dim make = Forms().frmMakeNFolder
        ' %i% takes 1 to 3, since bCreate_Click's loop runs i from 1 to nUpDown.Value.
        make.nUpDown.Value = 3
        make.txtString.Text = "dir_%i%"
        make.bCreate.PerformClick()
        Assert.Equal({"dir_1", "dir_2", "dir_3"}, Names(folder))

        ' A second click meets dir_1 already there, so MkDir throws on the first folder and the
        ' handler shows frmSendErr with ex.ToString(), which starts with the exception type name.
        make.bCreate.PerformClick()
        Dim report = Forms().frmSendErr
        Assert.True(report.Visible)
        Assert.StartsWith("System.IO.IOException", report.txtErr.Text)
        report.Close()
        make.Close()
    End Sub

    <Fact>
    Sub SettingsSaveTheExportColumnsAndFilters()
        ' A first start, with no saved settings, reads the default filters and saves them on exit.
        For Each saved In Directory.GetFiles(Environment.GetEnvironmentVariable("XDG_DATA_HOME"), "user.config", SearchOption.AllDirectories)
            ' Removing every saved user.config under XDG_DATA_HOME makes the next settings object
            ' read its defaults, as on a first start.
            File.Delete(saved)
        Next
        Dim firstStart As New Global.getFolder.My.MySettings()
        Dim defaults = firstStart.filterExtension
        firstStart.Save()
        ' Saving and then loading a new settings object must give back the same default filters.
        Assert.Equal(defaults, New Global.getFolder.My.MySettings().filterExtension)

        MainWindow().ToolStripButton4.PerformClick()
        Dim settingsForm = Forms().frmSettings
        Assert.Equal(Settings().filterExtension, settingsForm.txtExtension.Text)
        Dim before = Settings().filterExtension
        settingsForm.cb4.Checked = False
        ' Filters are written one per line; after saving, a new main window must fill txtFilter
        ' with one item for each line.
        settingsForm.txtExtension.Text = "*.doc" & vbLf & "*.log"
        settingsForm.Button1.PerformClick()
        Try
            Assert.False(Settings().exportExtension)
            Using form As New Global.getFolder.Form1()
                form.Show()
                Assert.Equal({"*.doc", "*.log"}, form.txtFilter.Items.Cast(Of String)())
            End Using
        Finally
            ' Settings is shared by every test, so the export flag and the filter list are
            ' restored and saved again.
            Settings().exportExtension = True
            Settings().filterExtension = before
            Settings().Save()
        End Try
    End Sub

    <Fact>
    Sub ShowTreeListsTheSubfoldersAndTheirFiles()
        Dim folder = NewFolder("top.txt", "t")
        Directory.CreateDirectory(Path.Combine(folder, "inner"))
        File.WriteAllText(Path.Combine(folder, "inner", "deep.txt"), "d")
        ListFolder(folder).ShowTreeStructuretsmenu.PerformClick()
        Dim tree = Forms().frmShowTree
        ' With TrackBar1 at 1 the tree must still show the inner folder and its deep.txt alongside
        ' top.txt.
        tree.TrackBar1.Value = 1
        tree.Button1.PerformClick()

        Assert.Contains("top.txt", tree.rtfTree.Text)
        Assert.Contains(Path.Combine(folder, "inner"), tree.rtfTree.Text)
        Assert.Contains("deep.txt", tree.rtfTree.Text)
        tree.Close()
    End Sub

End Class
