''' <summary>Info -> About, and favourites added with the star button.</summary>
Public Class FavouritesTests

    <Fact>
    Sub AboutNamesProgramVersionAndMakerAndCloses()
        Dim form = MainWindow()
        form.InfoAboutGetFolderToolStripMenuItem.PerformClick()
        Dim about = Forms().frmAbout

        Assert.True(about.Visible)
        ' About must show the program name with Form1's shared versione and the maker's credit,
        ' and bClose must hide the form.
        Assert.Contains("getFolder " & Global.getFolder.Form1.versione, about.lblAbout.Text)
        Assert.Contains("velbeRex design", about.lblAbout.Text)
        about.bClose.PerformClick()
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Sub SavedFavouriteLandsInItsPlaceAndListsItsFolder()
        Dim folder = NewFolder("a.txt", "a")
        Dim form = MainWindow()
        form.btnAddFolder.PerformClick()
        Dim favourite = Forms().frmFavouriteFolder
        favourite.txtName.Text = "Work"
        favourite.txtPath.Text = folder
        ' Place 7 is stored in favName7 and favFolder7 and appears at item index 6 in both
        ' favourite combo boxes, so places count from 1.
        favourite.nPlace.Value = 7
        favourite.bSave.PerformClick()

        Assert.Equal("Work", Settings().favName7)
        Assert.Equal(folder, Settings().favFolder7)
        Assert.Equal("Work", form.tbCBFavouritesFolder1.Items(6))
        Assert.Equal("Work", form.tbCBFavouritesFolder2.Items(6))
        ' Choosing the item sets percorsoFolder and lists that folder, so a.txt appears in the
        ' grid.
        form.tbCBFavouritesFolder1.SelectedIndex = 6
        Assert.Equal(folder, form.percorsoFolder)
        Assert.NotNull(RowNamed(form, "a.txt"))
    End Sub

    <Fact>
    Sub FavouriteWithoutNameIsNotStoredAndTheUserIsTold()
        ' Seeding favName3 lets the test show that a save without a name leaves place 3 untouched.
        Settings().favName3 = "Old"
        MainWindow().btnAddFolder.PerformClick()
        Dim favourite = Forms().frmFavouriteFolder
        favourite.txtName.Text = ""
        favourite.nPlace.Value = 3

        Dim messages = Answering(Sub() favourite.bSave.PerformClick())
        Assert.Equal({"Write a name and a path"}, messages)
        Assert.Equal("Old", Settings().favName3)
        favourite.Close()
    End Sub

    <Fact>
    Sub MainWindowListsTheSeventhFavouriteBeforeTheEighth()
        Settings().favName7 = "Seven"
        Settings().favName8 = "Eight"
        ' A fresh Form1 must read places 7 and 8 from settings in order, at indexes 6 and 7 of
        ' their combo boxes.
        Using form As New Global.getFolder.Form1()
            form.Show()
            Assert.Equal("Seven", form.tbCBFavouritesFolder1.Items(6))
            Assert.Equal("Eight", form.tbCBFavouritesFolder2.Items(7))
        End Using
    End Sub

End Class
