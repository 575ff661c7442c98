Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form'
    'Può essere modificata in Progettazione Windows Form.'
    'Non modificarla nella finestra dell'editor del codice.'
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SelectFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectSpecialFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesktopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyPicturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyMusicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramFilesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TempToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.cbSelectDriver = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbCBFavouritesFolder1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TXTFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleTxtFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeStructuredTxtFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTreeStructuretsmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XMLFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyFolderToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyFilesWithExtensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameAllFilesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllFilesWithExtensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CleanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterFilesWithLenght0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterEmptyFoldersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterFilesOncreationTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CleanTEMPFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveAllImagesToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveAllImagesToMyPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllImagesToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllImagesToMyPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResizeImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertImageToFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchInFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchAndReplaceInFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneratePlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M3uToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateFoldersFromTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SelectedFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllUsersApplicationDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentUserApplicationDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyDocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyPicturesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyMusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.cbOpenDriver = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbCBFavouritesFolder2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.InfoDiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoAboutGetFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.cmStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fbDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.sfDialog = New System.Windows.Forms.SaveFileDialog()
        Me.cbFilter = New System.Windows.Forms.CheckBox()
        Me.ttFilter = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbFolder = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.nomeFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sizeFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.extFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typeImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lastaccFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Creation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmFileList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmFLOpenFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyStringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlyFileNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PathSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullPathAndSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckInverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbShowFolder = New System.Windows.Forms.CheckBox()
        Me.txtFilter = New System.Windows.Forms.ComboBox()
        Me.lCHeck = New System.Windows.Forms.LinkLabel()
        Me.lUncheck = New System.Windows.Forms.LinkLabel()
        Me.lGoBack = New System.Windows.Forms.LinkLabel()
        Me.lGoToParent = New System.Windows.Forms.LinkLabel()
        Me.lblFolder2 = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsSelectedObject = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lReverseCheck = New System.Windows.Forms.LinkLabel()
        Me.bGo = New System.Windows.Forms.Button()
        Me.bApplyFilter = New System.Windows.Forms.Button()
        Me.btnAddFolder = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.cmStrip.SuspendLayout()
        CType(Me.lbFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmFileList.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton4, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton3, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.ToolStripSeparator2, Me.ToolStripDropDownButton5, Me.ToolStripButton3})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ttFilter.SetToolTip(Me.ToolStrip1, resources.GetString("ToolStrip1.ToolTip"))
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton4, "ToolStripDropDownButton4")
        Me.ToolStripDropDownButton4.BackgroundImage = Nothing
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFolderToolStripMenuItem, Me.SelectSpecialFolderToolStripMenuItem, Me.ToolStripMenuItem5, Me.tbCBFavouritesFolder1})
        Me.ToolStripDropDownButton4.Image = My.Resources.Resources.Folder
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        '
        'SelectFolderToolStripMenuItem
        '
        Me.SelectFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.SelectFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectFolderToolStripMenuItem, "SelectFolderToolStripMenuItem")
        Me.SelectFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.SelectFolderToolStripMenuItem.Name = "SelectFolderToolStripMenuItem"
        Me.SelectFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SelectSpecialFolderToolStripMenuItem
        '
        Me.SelectSpecialFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.SelectSpecialFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectSpecialFolderToolStripMenuItem, "SelectSpecialFolderToolStripMenuItem")
        Me.SelectSpecialFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.SelectSpecialFolderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesktopToolStripMenuItem1, Me.DocumentsToolStripMenuItem, Me.MyPicturesToolStripMenuItem, Me.MyMusicToolStripMenuItem1, Me.ProgramFilesToolStripMenuItem1, Me.ProgramsToolStripMenuItem1, Me.TempToolStripMenuItem1, Me.FontsToolStripMenuItem1, Me.WindowsToolStripMenuItem1, Me.ToolStripMenuItem6, Me.cbSelectDriver})
        Me.SelectSpecialFolderToolStripMenuItem.Name = "SelectSpecialFolderToolStripMenuItem"
        Me.SelectSpecialFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DesktopToolStripMenuItem1
        '
        Me.DesktopToolStripMenuItem1.AccessibleDescription = Nothing
        Me.DesktopToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.DesktopToolStripMenuItem1, "DesktopToolStripMenuItem1")
        Me.DesktopToolStripMenuItem1.BackgroundImage = Nothing
        Me.DesktopToolStripMenuItem1.Name = "DesktopToolStripMenuItem1"
        Me.DesktopToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.AccessibleDescription = Nothing
        Me.DocumentsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DocumentsToolStripMenuItem, "DocumentsToolStripMenuItem")
        Me.DocumentsToolStripMenuItem.BackgroundImage = Nothing
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MyPicturesToolStripMenuItem
        '
        Me.MyPicturesToolStripMenuItem.AccessibleDescription = Nothing
        Me.MyPicturesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MyPicturesToolStripMenuItem, "MyPicturesToolStripMenuItem")
        Me.MyPicturesToolStripMenuItem.BackgroundImage = Nothing
        Me.MyPicturesToolStripMenuItem.Name = "MyPicturesToolStripMenuItem"
        Me.MyPicturesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MyMusicToolStripMenuItem1
        '
        Me.MyMusicToolStripMenuItem1.AccessibleDescription = Nothing
        Me.MyMusicToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.MyMusicToolStripMenuItem1, "MyMusicToolStripMenuItem1")
        Me.MyMusicToolStripMenuItem1.BackgroundImage = Nothing
        Me.MyMusicToolStripMenuItem1.Name = "MyMusicToolStripMenuItem1"
        Me.MyMusicToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ProgramFilesToolStripMenuItem1
        '
        Me.ProgramFilesToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ProgramFilesToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgramFilesToolStripMenuItem1, "ProgramFilesToolStripMenuItem1")
        Me.ProgramFilesToolStripMenuItem1.BackgroundImage = Nothing
        Me.ProgramFilesToolStripMenuItem1.Name = "ProgramFilesToolStripMenuItem1"
        Me.ProgramFilesToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ProgramsToolStripMenuItem1
        '
        Me.ProgramsToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ProgramsToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgramsToolStripMenuItem1, "ProgramsToolStripMenuItem1")
        Me.ProgramsToolStripMenuItem1.BackgroundImage = Nothing
        Me.ProgramsToolStripMenuItem1.Name = "ProgramsToolStripMenuItem1"
        Me.ProgramsToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'TempToolStripMenuItem1
        '
        Me.TempToolStripMenuItem1.AccessibleDescription = Nothing
        Me.TempToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.TempToolStripMenuItem1, "TempToolStripMenuItem1")
        Me.TempToolStripMenuItem1.BackgroundImage = Nothing
        Me.TempToolStripMenuItem1.Name = "TempToolStripMenuItem1"
        Me.TempToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'FontsToolStripMenuItem1
        '
        Me.FontsToolStripMenuItem1.AccessibleDescription = Nothing
        Me.FontsToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.FontsToolStripMenuItem1, "FontsToolStripMenuItem1")
        Me.FontsToolStripMenuItem1.BackgroundImage = Nothing
        Me.FontsToolStripMenuItem1.Name = "FontsToolStripMenuItem1"
        Me.FontsToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'WindowsToolStripMenuItem1
        '
        Me.WindowsToolStripMenuItem1.AccessibleDescription = Nothing
        Me.WindowsToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.WindowsToolStripMenuItem1, "WindowsToolStripMenuItem1")
        Me.WindowsToolStripMenuItem1.BackgroundImage = Nothing
        Me.WindowsToolStripMenuItem1.Name = "WindowsToolStripMenuItem1"
        Me.WindowsToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.AccessibleDescription = Nothing
        Me.ToolStripMenuItem6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'cbSelectDriver
        '
        Me.cbSelectDriver.AccessibleDescription = Nothing
        Me.cbSelectDriver.AccessibleName = Nothing
        resources.ApplyResources(Me.cbSelectDriver, "cbSelectDriver")
        Me.cbSelectDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSelectDriver.Items.AddRange(New Object() {resources.GetString("cbSelectDriver.Items")})
        Me.cbSelectDriver.Name = "cbSelectDriver"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.AccessibleDescription = Nothing
        Me.ToolStripMenuItem5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'tbCBFavouritesFolder1
        '
        Me.tbCBFavouritesFolder1.AccessibleDescription = Nothing
        Me.tbCBFavouritesFolder1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbCBFavouritesFolder1, "tbCBFavouritesFolder1")
        Me.tbCBFavouritesFolder1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbCBFavouritesFolder1.Name = "tbCBFavouritesFolder1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.BackgroundImage = Nothing
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TXTFileToolStripMenuItem, Me.HTMLFileToolStripMenuItem, Me.CSVFileToolStripMenuItem, Me.XMLFileToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.disk
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'TXTFileToolStripMenuItem
        '
        Me.TXTFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.TXTFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TXTFileToolStripMenuItem, "TXTFileToolStripMenuItem")
        Me.TXTFileToolStripMenuItem.BackgroundImage = Nothing
        Me.TXTFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTxtFileToolStripMenuItem, Me.TreeStructuredTxtFileToolStripMenuItem, Me.ShowTreeStructuretsmenu})
        Me.TXTFileToolStripMenuItem.Name = "TXTFileToolStripMenuItem"
        Me.TXTFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SimpleTxtFileToolStripMenuItem
        '
        Me.SimpleTxtFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.SimpleTxtFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SimpleTxtFileToolStripMenuItem, "SimpleTxtFileToolStripMenuItem")
        Me.SimpleTxtFileToolStripMenuItem.BackgroundImage = Nothing
        Me.SimpleTxtFileToolStripMenuItem.Name = "SimpleTxtFileToolStripMenuItem"
        Me.SimpleTxtFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TreeStructuredTxtFileToolStripMenuItem
        '
        Me.TreeStructuredTxtFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.TreeStructuredTxtFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TreeStructuredTxtFileToolStripMenuItem, "TreeStructuredTxtFileToolStripMenuItem")
        Me.TreeStructuredTxtFileToolStripMenuItem.BackgroundImage = Nothing
        Me.TreeStructuredTxtFileToolStripMenuItem.Name = "TreeStructuredTxtFileToolStripMenuItem"
        Me.TreeStructuredTxtFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ShowTreeStructuretsmenu
        '
        Me.ShowTreeStructuretsmenu.AccessibleDescription = Nothing
        Me.ShowTreeStructuretsmenu.AccessibleName = Nothing
        resources.ApplyResources(Me.ShowTreeStructuretsmenu, "ShowTreeStructuretsmenu")
        Me.ShowTreeStructuretsmenu.BackgroundImage = Nothing
        Me.ShowTreeStructuretsmenu.Name = "ShowTreeStructuretsmenu"
        Me.ShowTreeStructuretsmenu.ShortcutKeyDisplayString = Nothing
        '
        'HTMLFileToolStripMenuItem
        '
        Me.HTMLFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.HTMLFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HTMLFileToolStripMenuItem, "HTMLFileToolStripMenuItem")
        Me.HTMLFileToolStripMenuItem.BackgroundImage = Nothing
        Me.HTMLFileToolStripMenuItem.Name = "HTMLFileToolStripMenuItem"
        Me.HTMLFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CSVFileToolStripMenuItem
        '
        Me.CSVFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.CSVFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CSVFileToolStripMenuItem, "CSVFileToolStripMenuItem")
        Me.CSVFileToolStripMenuItem.BackgroundImage = Nothing
        Me.CSVFileToolStripMenuItem.Name = "CSVFileToolStripMenuItem"
        Me.CSVFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'XMLFileToolStripMenuItem
        '
        Me.XMLFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.XMLFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.XMLFileToolStripMenuItem, "XMLFileToolStripMenuItem")
        Me.XMLFileToolStripMenuItem.BackgroundImage = Nothing
        Me.XMLFileToolStripMenuItem.Name = "XMLFileToolStripMenuItem"
        Me.XMLFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton2, "ToolStripDropDownButton2")
        Me.ToolStripDropDownButton2.BackgroundImage = Nothing
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.RenameToolStripMenuItem, Me.RemoveToolStripMenuItem, Me.CompareFolderToolStripMenuItem, Me.ToolStripMenuItem3, Me.CleanToolStripMenuItem, Me.ToolStripMenuItem2, Me.ImageToolStripMenuItem, Me.TextToolStripMenuItem, Me.AudioToolStripMenuItem, Me.FolderToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.folder_edit
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        Me.CopyToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyFolderToToolStripMenuItem, Me.CopyFilesWithExtensionToolStripMenuItem})
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyFolderToToolStripMenuItem
        '
        Me.CopyFolderToToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyFolderToToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyFolderToToolStripMenuItem, "CopyFolderToToolStripMenuItem")
        Me.CopyFolderToToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyFolderToToolStripMenuItem.Name = "CopyFolderToToolStripMenuItem"
        Me.CopyFolderToToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyFilesWithExtensionToolStripMenuItem
        '
        Me.CopyFilesWithExtensionToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyFilesWithExtensionToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyFilesWithExtensionToolStripMenuItem, "CopyFilesWithExtensionToolStripMenuItem")
        Me.CopyFilesWithExtensionToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyFilesWithExtensionToolStripMenuItem.Name = "CopyFilesWithExtensionToolStripMenuItem"
        Me.CopyFilesWithExtensionToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.AccessibleDescription = Nothing
        Me.RenameToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RenameToolStripMenuItem, "RenameToolStripMenuItem")
        Me.RenameToolStripMenuItem.BackgroundImage = Nothing
        Me.RenameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RenameAllFilesToolStripMenuItem1})
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RenameAllFilesToolStripMenuItem1
        '
        Me.RenameAllFilesToolStripMenuItem1.AccessibleDescription = Nothing
        Me.RenameAllFilesToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.RenameAllFilesToolStripMenuItem1, "RenameAllFilesToolStripMenuItem1")
        Me.RenameAllFilesToolStripMenuItem1.BackgroundImage = Nothing
        Me.RenameAllFilesToolStripMenuItem1.Name = "RenameAllFilesToolStripMenuItem1"
        Me.RenameAllFilesToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.AccessibleDescription = Nothing
        Me.RemoveToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RemoveToolStripMenuItem, "RemoveToolStripMenuItem")
        Me.RemoveToolStripMenuItem.BackgroundImage = Nothing
        Me.RemoveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveAllFilesWithExtensionToolStripMenuItem, Me.RemoveAllFilesToolStripMenuItem})
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RemoveAllFilesWithExtensionToolStripMenuItem
        '
        Me.RemoveAllFilesWithExtensionToolStripMenuItem.AccessibleDescription = Nothing
        Me.RemoveAllFilesWithExtensionToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RemoveAllFilesWithExtensionToolStripMenuItem, "RemoveAllFilesWithExtensionToolStripMenuItem")
        Me.RemoveAllFilesWithExtensionToolStripMenuItem.BackgroundImage = Nothing
        Me.RemoveAllFilesWithExtensionToolStripMenuItem.Name = "RemoveAllFilesWithExtensionToolStripMenuItem"
        Me.RemoveAllFilesWithExtensionToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RemoveAllFilesToolStripMenuItem
        '
        Me.RemoveAllFilesToolStripMenuItem.AccessibleDescription = Nothing
        Me.RemoveAllFilesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RemoveAllFilesToolStripMenuItem, "RemoveAllFilesToolStripMenuItem")
        Me.RemoveAllFilesToolStripMenuItem.BackgroundImage = Nothing
        Me.RemoveAllFilesToolStripMenuItem.Name = "RemoveAllFilesToolStripMenuItem"
        Me.RemoveAllFilesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CompareFolderToolStripMenuItem
        '
        Me.CompareFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.CompareFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CompareFolderToolStripMenuItem, "CompareFolderToolStripMenuItem")
        Me.CompareFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.CompareFolderToolStripMenuItem.Name = "CompareFolderToolStripMenuItem"
        Me.CompareFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.AccessibleDescription = Nothing
        Me.ToolStripMenuItem3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'CleanToolStripMenuItem
        '
        Me.CleanToolStripMenuItem.AccessibleDescription = Nothing
        Me.CleanToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CleanToolStripMenuItem, "CleanToolStripMenuItem")
        Me.CleanToolStripMenuItem.BackgroundImage = Nothing
        Me.CleanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterFilesWithLenght0ToolStripMenuItem, Me.FilterEmptyFoldersToolStripMenuItem, Me.FilterFilesOncreationTimeToolStripMenuItem, Me.CleanTEMPFolderToolStripMenuItem})
        Me.CleanToolStripMenuItem.Name = "CleanToolStripMenuItem"
        Me.CleanToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FilterFilesWithLenght0ToolStripMenuItem
        '
        Me.FilterFilesWithLenght0ToolStripMenuItem.AccessibleDescription = Nothing
        Me.FilterFilesWithLenght0ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FilterFilesWithLenght0ToolStripMenuItem, "FilterFilesWithLenght0ToolStripMenuItem")
        Me.FilterFilesWithLenght0ToolStripMenuItem.BackgroundImage = Nothing
        Me.FilterFilesWithLenght0ToolStripMenuItem.Name = "FilterFilesWithLenght0ToolStripMenuItem"
        Me.FilterFilesWithLenght0ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FilterEmptyFoldersToolStripMenuItem
        '
        Me.FilterEmptyFoldersToolStripMenuItem.AccessibleDescription = Nothing
        Me.FilterEmptyFoldersToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FilterEmptyFoldersToolStripMenuItem, "FilterEmptyFoldersToolStripMenuItem")
        Me.FilterEmptyFoldersToolStripMenuItem.BackgroundImage = Nothing
        Me.FilterEmptyFoldersToolStripMenuItem.Name = "FilterEmptyFoldersToolStripMenuItem"
        Me.FilterEmptyFoldersToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FilterFilesOncreationTimeToolStripMenuItem
        '
        Me.FilterFilesOncreationTimeToolStripMenuItem.AccessibleDescription = Nothing
        Me.FilterFilesOncreationTimeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FilterFilesOncreationTimeToolStripMenuItem, "FilterFilesOncreationTimeToolStripMenuItem")
        Me.FilterFilesOncreationTimeToolStripMenuItem.BackgroundImage = Nothing
        Me.FilterFilesOncreationTimeToolStripMenuItem.Name = "FilterFilesOncreationTimeToolStripMenuItem"
        Me.FilterFilesOncreationTimeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CleanTEMPFolderToolStripMenuItem
        '
        Me.CleanTEMPFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.CleanTEMPFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CleanTEMPFolderToolStripMenuItem, "CleanTEMPFolderToolStripMenuItem")
        Me.CleanTEMPFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.CleanTEMPFolderToolStripMenuItem.Name = "CleanTEMPFolderToolStripMenuItem"
        Me.CleanTEMPFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.AccessibleDescription = Nothing
        Me.ToolStripMenuItem2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.AccessibleDescription = Nothing
        Me.ImageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ImageToolStripMenuItem, "ImageToolStripMenuItem")
        Me.ImageToolStripMenuItem.BackgroundImage = Nothing
        Me.ImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveAllImagesToToolStripMenuItem, Me.MoveAllImagesToMyPictureToolStripMenuItem, Me.CopyAllImagesToToolStripMenuItem, Me.CopyAllImagesToMyPictureToolStripMenuItem, Me.ResizeImagesToolStripMenuItem, Me.ConvertImageToFormatToolStripMenuItem})
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MoveAllImagesToToolStripMenuItem
        '
        Me.MoveAllImagesToToolStripMenuItem.AccessibleDescription = Nothing
        Me.MoveAllImagesToToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveAllImagesToToolStripMenuItem, "MoveAllImagesToToolStripMenuItem")
        Me.MoveAllImagesToToolStripMenuItem.BackgroundImage = Nothing
        Me.MoveAllImagesToToolStripMenuItem.Name = "MoveAllImagesToToolStripMenuItem"
        Me.MoveAllImagesToToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MoveAllImagesToMyPictureToolStripMenuItem
        '
        Me.MoveAllImagesToMyPictureToolStripMenuItem.AccessibleDescription = Nothing
        Me.MoveAllImagesToMyPictureToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveAllImagesToMyPictureToolStripMenuItem, "MoveAllImagesToMyPictureToolStripMenuItem")
        Me.MoveAllImagesToMyPictureToolStripMenuItem.BackgroundImage = Nothing
        Me.MoveAllImagesToMyPictureToolStripMenuItem.Name = "MoveAllImagesToMyPictureToolStripMenuItem"
        Me.MoveAllImagesToMyPictureToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyAllImagesToToolStripMenuItem
        '
        Me.CopyAllImagesToToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyAllImagesToToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyAllImagesToToolStripMenuItem, "CopyAllImagesToToolStripMenuItem")
        Me.CopyAllImagesToToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyAllImagesToToolStripMenuItem.Name = "CopyAllImagesToToolStripMenuItem"
        Me.CopyAllImagesToToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyAllImagesToMyPictureToolStripMenuItem
        '
        Me.CopyAllImagesToMyPictureToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyAllImagesToMyPictureToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyAllImagesToMyPictureToolStripMenuItem, "CopyAllImagesToMyPictureToolStripMenuItem")
        Me.CopyAllImagesToMyPictureToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyAllImagesToMyPictureToolStripMenuItem.Name = "CopyAllImagesToMyPictureToolStripMenuItem"
        Me.CopyAllImagesToMyPictureToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ResizeImagesToolStripMenuItem
        '
        Me.ResizeImagesToolStripMenuItem.AccessibleDescription = Nothing
        Me.ResizeImagesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ResizeImagesToolStripMenuItem, "ResizeImagesToolStripMenuItem")
        Me.ResizeImagesToolStripMenuItem.BackgroundImage = Nothing
        Me.ResizeImagesToolStripMenuItem.Name = "ResizeImagesToolStripMenuItem"
        Me.ResizeImagesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ConvertImageToFormatToolStripMenuItem
        '
        Me.ConvertImageToFormatToolStripMenuItem.AccessibleDescription = Nothing
        Me.ConvertImageToFormatToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ConvertImageToFormatToolStripMenuItem, "ConvertImageToFormatToolStripMenuItem")
        Me.ConvertImageToFormatToolStripMenuItem.BackgroundImage = Nothing
        Me.ConvertImageToFormatToolStripMenuItem.Name = "ConvertImageToFormatToolStripMenuItem"
        Me.ConvertImageToFormatToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.AccessibleDescription = Nothing
        Me.TextToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TextToolStripMenuItem, "TextToolStripMenuItem")
        Me.TextToolStripMenuItem.BackgroundImage = Nothing
        Me.TextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchInFilesToolStripMenuItem, Me.SearchAndReplaceInFilesToolStripMenuItem})
        Me.TextToolStripMenuItem.Name = "TextToolStripMenuItem"
        Me.TextToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SearchInFilesToolStripMenuItem
        '
        Me.SearchInFilesToolStripMenuItem.AccessibleDescription = Nothing
        Me.SearchInFilesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SearchInFilesToolStripMenuItem, "SearchInFilesToolStripMenuItem")
        Me.SearchInFilesToolStripMenuItem.BackgroundImage = Nothing
        Me.SearchInFilesToolStripMenuItem.Name = "SearchInFilesToolStripMenuItem"
        Me.SearchInFilesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SearchAndReplaceInFilesToolStripMenuItem
        '
        Me.SearchAndReplaceInFilesToolStripMenuItem.AccessibleDescription = Nothing
        Me.SearchAndReplaceInFilesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SearchAndReplaceInFilesToolStripMenuItem, "SearchAndReplaceInFilesToolStripMenuItem")
        Me.SearchAndReplaceInFilesToolStripMenuItem.BackgroundImage = Nothing
        Me.SearchAndReplaceInFilesToolStripMenuItem.Name = "SearchAndReplaceInFilesToolStripMenuItem"
        Me.SearchAndReplaceInFilesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AudioToolStripMenuItem
        '
        Me.AudioToolStripMenuItem.AccessibleDescription = Nothing
        Me.AudioToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AudioToolStripMenuItem, "AudioToolStripMenuItem")
        Me.AudioToolStripMenuItem.BackgroundImage = Nothing
        Me.AudioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneratePlaylistToolStripMenuItem})
        Me.AudioToolStripMenuItem.Name = "AudioToolStripMenuItem"
        Me.AudioToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GeneratePlaylistToolStripMenuItem
        '
        Me.GeneratePlaylistToolStripMenuItem.AccessibleDescription = Nothing
        Me.GeneratePlaylistToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GeneratePlaylistToolStripMenuItem, "GeneratePlaylistToolStripMenuItem")
        Me.GeneratePlaylistToolStripMenuItem.BackgroundImage = Nothing
        Me.GeneratePlaylistToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M3uToolStripMenuItem})
        Me.GeneratePlaylistToolStripMenuItem.Name = "GeneratePlaylistToolStripMenuItem"
        Me.GeneratePlaylistToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'M3uToolStripMenuItem
        '
        Me.M3uToolStripMenuItem.AccessibleDescription = Nothing
        Me.M3uToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.M3uToolStripMenuItem, "M3uToolStripMenuItem")
        Me.M3uToolStripMenuItem.BackgroundImage = Nothing
        Me.M3uToolStripMenuItem.Name = "M3uToolStripMenuItem"
        Me.M3uToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FolderToolStripMenuItem
        '
        Me.FolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.FolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FolderToolStripMenuItem, "FolderToolStripMenuItem")
        Me.FolderToolStripMenuItem.BackgroundImage = Nothing
        Me.FolderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem, Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem, Me.CreateFoldersFromTextListToolStripMenuItem})
        Me.FolderToolStripMenuItem.Name = "FolderToolStripMenuItem"
        Me.FolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem
        '
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem, "ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem")
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.BackgroundImage = Nothing
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.Name = "ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem"
        Me.ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OrganizeFilesInAlfabeticFoldersToolStripMenuItem
        '
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.AccessibleDescription = Nothing
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem, "OrganizeFilesInAlfabeticFoldersToolStripMenuItem")
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.BackgroundImage = Nothing
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.Name = "OrganizeFilesInAlfabeticFoldersToolStripMenuItem"
        Me.OrganizeFilesInAlfabeticFoldersToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CreateFoldersFromTextListToolStripMenuItem
        '
        Me.CreateFoldersFromTextListToolStripMenuItem.AccessibleDescription = Nothing
        Me.CreateFoldersFromTextListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CreateFoldersFromTextListToolStripMenuItem, "CreateFoldersFromTextListToolStripMenuItem")
        Me.CreateFoldersFromTextListToolStripMenuItem.BackgroundImage = Nothing
        Me.CreateFoldersFromTextListToolStripMenuItem.Name = "CreateFoldersFromTextListToolStripMenuItem"
        Me.CreateFoldersFromTextListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton3, "ToolStripDropDownButton3")
        Me.ToolStripDropDownButton3.BackgroundImage = Nothing
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectedFolderToolStripMenuItem, Me.SpecialFolderToolStripMenuItem, Me.ToolStripMenuItem4, Me.tbCBFavouritesFolder2})
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.folder_star
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        '
        'SelectedFolderToolStripMenuItem
        '
        Me.SelectedFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.SelectedFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectedFolderToolStripMenuItem, "SelectedFolderToolStripMenuItem")
        Me.SelectedFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.SelectedFolderToolStripMenuItem.Name = "SelectedFolderToolStripMenuItem"
        Me.SelectedFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SpecialFolderToolStripMenuItem
        '
        Me.SpecialFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.SpecialFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SpecialFolderToolStripMenuItem, "SpecialFolderToolStripMenuItem")
        Me.SpecialFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.SpecialFolderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllUsersApplicationDataToolStripMenuItem, Me.CurrentUserApplicationDataToolStripMenuItem, Me.DesktopToolStripMenuItem, Me.MyDocumentsToolStripMenuItem, Me.MyPicturesToolStripMenuItem1, Me.MyMusicToolStripMenuItem, Me.ProgramFilesToolStripMenuItem, Me.ProgramsToolStripMenuItem, Me.TempToolStripMenuItem, Me.FontsToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.ToolStripMenuItem7, Me.cbOpenDriver})
        Me.SpecialFolderToolStripMenuItem.Name = "SpecialFolderToolStripMenuItem"
        Me.SpecialFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AllUsersApplicationDataToolStripMenuItem
        '
        Me.AllUsersApplicationDataToolStripMenuItem.AccessibleDescription = Nothing
        Me.AllUsersApplicationDataToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AllUsersApplicationDataToolStripMenuItem, "AllUsersApplicationDataToolStripMenuItem")
        Me.AllUsersApplicationDataToolStripMenuItem.BackgroundImage = Nothing
        Me.AllUsersApplicationDataToolStripMenuItem.Name = "AllUsersApplicationDataToolStripMenuItem"
        Me.AllUsersApplicationDataToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CurrentUserApplicationDataToolStripMenuItem
        '
        Me.CurrentUserApplicationDataToolStripMenuItem.AccessibleDescription = Nothing
        Me.CurrentUserApplicationDataToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CurrentUserApplicationDataToolStripMenuItem, "CurrentUserApplicationDataToolStripMenuItem")
        Me.CurrentUserApplicationDataToolStripMenuItem.BackgroundImage = Nothing
        Me.CurrentUserApplicationDataToolStripMenuItem.Name = "CurrentUserApplicationDataToolStripMenuItem"
        Me.CurrentUserApplicationDataToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DesktopToolStripMenuItem
        '
        Me.DesktopToolStripMenuItem.AccessibleDescription = Nothing
        Me.DesktopToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DesktopToolStripMenuItem, "DesktopToolStripMenuItem")
        Me.DesktopToolStripMenuItem.BackgroundImage = Nothing
        Me.DesktopToolStripMenuItem.Name = "DesktopToolStripMenuItem"
        Me.DesktopToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MyDocumentsToolStripMenuItem
        '
        Me.MyDocumentsToolStripMenuItem.AccessibleDescription = Nothing
        Me.MyDocumentsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MyDocumentsToolStripMenuItem, "MyDocumentsToolStripMenuItem")
        Me.MyDocumentsToolStripMenuItem.BackgroundImage = Nothing
        Me.MyDocumentsToolStripMenuItem.Name = "MyDocumentsToolStripMenuItem"
        Me.MyDocumentsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MyPicturesToolStripMenuItem1
        '
        Me.MyPicturesToolStripMenuItem1.AccessibleDescription = Nothing
        Me.MyPicturesToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.MyPicturesToolStripMenuItem1, "MyPicturesToolStripMenuItem1")
        Me.MyPicturesToolStripMenuItem1.BackgroundImage = Nothing
        Me.MyPicturesToolStripMenuItem1.Name = "MyPicturesToolStripMenuItem1"
        Me.MyPicturesToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'MyMusicToolStripMenuItem
        '
        Me.MyMusicToolStripMenuItem.AccessibleDescription = Nothing
        Me.MyMusicToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MyMusicToolStripMenuItem, "MyMusicToolStripMenuItem")
        Me.MyMusicToolStripMenuItem.BackgroundImage = Nothing
        Me.MyMusicToolStripMenuItem.Name = "MyMusicToolStripMenuItem"
        Me.MyMusicToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ProgramFilesToolStripMenuItem
        '
        Me.ProgramFilesToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProgramFilesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgramFilesToolStripMenuItem, "ProgramFilesToolStripMenuItem")
        Me.ProgramFilesToolStripMenuItem.BackgroundImage = Nothing
        Me.ProgramFilesToolStripMenuItem.Name = "ProgramFilesToolStripMenuItem"
        Me.ProgramFilesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ProgramsToolStripMenuItem
        '
        Me.ProgramsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProgramsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgramsToolStripMenuItem, "ProgramsToolStripMenuItem")
        Me.ProgramsToolStripMenuItem.BackgroundImage = Nothing
        Me.ProgramsToolStripMenuItem.Name = "ProgramsToolStripMenuItem"
        Me.ProgramsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TempToolStripMenuItem
        '
        Me.TempToolStripMenuItem.AccessibleDescription = Nothing
        Me.TempToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TempToolStripMenuItem, "TempToolStripMenuItem")
        Me.TempToolStripMenuItem.BackgroundImage = Nothing
        Me.TempToolStripMenuItem.Name = "TempToolStripMenuItem"
        Me.TempToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FontsToolStripMenuItem
        '
        Me.FontsToolStripMenuItem.AccessibleDescription = Nothing
        Me.FontsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FontsToolStripMenuItem, "FontsToolStripMenuItem")
        Me.FontsToolStripMenuItem.BackgroundImage = Nothing
        Me.FontsToolStripMenuItem.Name = "FontsToolStripMenuItem"
        Me.FontsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.AccessibleDescription = Nothing
        Me.WindowsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.WindowsToolStripMenuItem, "WindowsToolStripMenuItem")
        Me.WindowsToolStripMenuItem.BackgroundImage = Nothing
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.AccessibleDescription = Nothing
        Me.ToolStripMenuItem7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'cbOpenDriver
        '
        Me.cbOpenDriver.AccessibleDescription = Nothing
        Me.cbOpenDriver.AccessibleName = Nothing
        resources.ApplyResources(Me.cbOpenDriver, "cbOpenDriver")
        Me.cbOpenDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOpenDriver.Items.AddRange(New Object() {resources.GetString("cbOpenDriver.Items")})
        Me.cbOpenDriver.Name = "cbOpenDriver"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.AccessibleDescription = Nothing
        Me.ToolStripMenuItem4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'tbCBFavouritesFolder2
        '
        Me.tbCBFavouritesFolder2.AccessibleDescription = Nothing
        Me.tbCBFavouritesFolder2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbCBFavouritesFolder2, "tbCBFavouritesFolder2")
        Me.tbCBFavouritesFolder2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbCBFavouritesFolder2.Name = "tbCBFavouritesFolder2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AccessibleDescription = Nothing
        Me.ToolStripButton4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.BackgroundImage = Nothing
        Me.ToolStripButton4.Image = My.Resources.Resources.application_edit
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton5, "ToolStripDropDownButton5")
        Me.ToolStripDropDownButton5.BackgroundImage = Nothing
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoDiskToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.InfoAboutGetFolderToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = My.Resources.Resources.information
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        '
        'InfoDiskToolStripMenuItem
        '
        Me.InfoDiskToolStripMenuItem.AccessibleDescription = Nothing
        Me.InfoDiskToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InfoDiskToolStripMenuItem, "InfoDiskToolStripMenuItem")
        Me.InfoDiskToolStripMenuItem.BackgroundImage = Nothing
        Me.InfoDiskToolStripMenuItem.Name = "InfoDiskToolStripMenuItem"
        Me.InfoDiskToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.AccessibleDescription = Nothing
        Me.CheckForUpdatesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckForUpdatesToolStripMenuItem, "CheckForUpdatesToolStripMenuItem")
        Me.CheckForUpdatesToolStripMenuItem.BackgroundImage = Nothing
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'InfoAboutGetFolderToolStripMenuItem
        '
        Me.InfoAboutGetFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.InfoAboutGetFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InfoAboutGetFolderToolStripMenuItem, "InfoAboutGetFolderToolStripMenuItem")
        Me.InfoAboutGetFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.InfoAboutGetFolderToolStripMenuItem.Name = "InfoAboutGetFolderToolStripMenuItem"
        Me.InfoAboutGetFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AccessibleDescription = Nothing
        Me.ToolStripButton3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.BackgroundImage = Nothing
        Me.ToolStripButton3.Image = My.Resources.Resources.cancel
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'cmStrip
        '
        Me.cmStrip.AccessibleDescription = Nothing
        Me.cmStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.cmStrip, "cmStrip")
        Me.cmStrip.BackgroundImage = Nothing
        Me.cmStrip.Font = Nothing
        Me.cmStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyPathToolStripMenuItem, Me.ToolStripMenuItem1, Me.OpenPathToolStripMenuItem})
        Me.cmStrip.Name = "cmStrip"
        Me.ttFilter.SetToolTip(Me.cmStrip, resources.GetString("cmStrip.ToolTip"))
        '
        'CopyPathToolStripMenuItem
        '
        Me.CopyPathToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyPathToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyPathToolStripMenuItem, "CopyPathToolStripMenuItem")
        Me.CopyPathToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyPathToolStripMenuItem.Name = "CopyPathToolStripMenuItem"
        Me.CopyPathToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'OpenPathToolStripMenuItem
        '
        Me.OpenPathToolStripMenuItem.AccessibleDescription = Nothing
        Me.OpenPathToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenPathToolStripMenuItem, "OpenPathToolStripMenuItem")
        Me.OpenPathToolStripMenuItem.BackgroundImage = Nothing
        Me.OpenPathToolStripMenuItem.Image = My.Resources.Resources.folder_go
        Me.OpenPathToolStripMenuItem.Name = "OpenPathToolStripMenuItem"
        Me.OpenPathToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'fbDialog
        '
        resources.ApplyResources(Me.fbDialog, "fbDialog")
        '
        'sfDialog
        '
        resources.ApplyResources(Me.sfDialog, "sfDialog")
        '
        'cbFilter
        '
        Me.cbFilter.AccessibleDescription = Nothing
        Me.cbFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.cbFilter, "cbFilter")
        Me.cbFilter.BackgroundImage = Nothing
        Me.cbFilter.Font = Nothing
        Me.cbFilter.Name = "cbFilter"
        Me.ttFilter.SetToolTip(Me.cbFilter, resources.GetString("cbFilter.ToolTip"))
        Me.cbFilter.UseVisualStyleBackColor = True
        '
        'ttFilter
        '
        Me.ttFilter.AutoPopDelay = 5000
        Me.ttFilter.InitialDelay = 0
        Me.ttFilter.IsBalloon = True
        Me.ttFilter.ReshowDelay = 100
        '
        'lbFolder
        '
        Me.lbFolder.AccessibleDescription = Nothing
        Me.lbFolder.AccessibleName = Nothing
        Me.lbFolder.AllowDrop = True
        Me.lbFolder.AllowUserToAddRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbFolder.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.lbFolder, "lbFolder")
        Me.lbFolder.BackgroundImage = Nothing
        Me.lbFolder.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.lbFolder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lbFolder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.check, Me.nomeFile, Me.sizeFile, Me.extFile, Me.typeImage, Me.lastaccFile, Me.Creation, Me.Column1})
        Me.lbFolder.ContextMenuStrip = Me.cmFileList
        Me.lbFolder.Font = Nothing
        Me.lbFolder.Name = "lbFolder"
        Me.lbFolder.RowHeadersVisible = False
        Me.lbFolder.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.lbFolder.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ttFilter.SetToolTip(Me.lbFolder, resources.GetString("lbFolder.ToolTip"))
        '
        'id
        '
        resources.ApplyResources(Me.id, "id")
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        '
        'check
        '
        resources.ApplyResources(Me.check, "check")
        Me.check.Name = "check"
        '
        'nomeFile
        '
        resources.ApplyResources(Me.nomeFile, "nomeFile")
        Me.nomeFile.Name = "nomeFile"
        Me.nomeFile.ReadOnly = True
        '
        'sizeFile
        '
        resources.ApplyResources(Me.sizeFile, "sizeFile")
        Me.sizeFile.Name = "sizeFile"
        Me.sizeFile.ReadOnly = True
        '
        'extFile
        '
        resources.ApplyResources(Me.extFile, "extFile")
        Me.extFile.Name = "extFile"
        Me.extFile.ReadOnly = True
        '
        'typeImage
        '
        resources.ApplyResources(Me.typeImage, "typeImage")
        Me.typeImage.Name = "typeImage"
        Me.typeImage.ReadOnly = True
        '
        'lastaccFile
        '
        resources.ApplyResources(Me.lastaccFile, "lastaccFile")
        Me.lastaccFile.Name = "lastaccFile"
        Me.lastaccFile.ReadOnly = True
        '
        'Creation
        '
        resources.ApplyResources(Me.Creation, "Creation")
        Me.Creation.Name = "Creation"
        Me.Creation.ReadOnly = True
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'cmFileList
        '
        Me.cmFileList.AccessibleDescription = Nothing
        Me.cmFileList.AccessibleName = Nothing
        resources.ApplyResources(Me.cmFileList, "cmFileList")
        Me.cmFileList.BackgroundImage = Nothing
        Me.cmFileList.Font = Nothing
        Me.cmFileList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshListToolStripMenuItem, Me.ToolStripMenuItem8, Me.cmFLOpenFile, Me.ToolStripSeparator3, Me.CopyStringToolStripMenuItem, Me.CreateNewDirectoryToolStripMenuItem, Me.ToolStripMenuItem9, Me.CheckInverseToolStripMenuItem})
        Me.cmFileList.Name = "cmFileList"
        Me.ttFilter.SetToolTip(Me.cmFileList, resources.GetString("cmFileList.ToolTip"))
        '
        'RefreshListToolStripMenuItem
        '
        Me.RefreshListToolStripMenuItem.AccessibleDescription = Nothing
        Me.RefreshListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RefreshListToolStripMenuItem, "RefreshListToolStripMenuItem")
        Me.RefreshListToolStripMenuItem.BackgroundImage = Nothing
        Me.RefreshListToolStripMenuItem.Image = My.Resources.Resources.arrow_refresh
        Me.RefreshListToolStripMenuItem.Name = "RefreshListToolStripMenuItem"
        Me.RefreshListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.AccessibleDescription = Nothing
        Me.ToolStripMenuItem8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        '
        'cmFLOpenFile
        '
        Me.cmFLOpenFile.AccessibleDescription = Nothing
        Me.cmFLOpenFile.AccessibleName = Nothing
        resources.ApplyResources(Me.cmFLOpenFile, "cmFLOpenFile")
        Me.cmFLOpenFile.BackgroundImage = Nothing
        Me.cmFLOpenFile.Image = My.Resources.Resources.application_go
        Me.cmFLOpenFile.Name = "cmFLOpenFile"
        Me.cmFLOpenFile.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'CopyStringToolStripMenuItem
        '
        Me.CopyStringToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyStringToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyStringToolStripMenuItem, "CopyStringToolStripMenuItem")
        Me.CopyStringToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyStringToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullPathToolStripMenuItem, Me.OnlyFileNameToolStripMenuItem, Me.PathSizeToolStripMenuItem, Me.FullPathAndSizeToolStripMenuItem})
        Me.CopyStringToolStripMenuItem.Name = "CopyStringToolStripMenuItem"
        Me.CopyStringToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FullPathToolStripMenuItem
        '
        Me.FullPathToolStripMenuItem.AccessibleDescription = Nothing
        Me.FullPathToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FullPathToolStripMenuItem, "FullPathToolStripMenuItem")
        Me.FullPathToolStripMenuItem.BackgroundImage = Nothing
        Me.FullPathToolStripMenuItem.Name = "FullPathToolStripMenuItem"
        Me.FullPathToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OnlyFileNameToolStripMenuItem
        '
        Me.OnlyFileNameToolStripMenuItem.AccessibleDescription = Nothing
        Me.OnlyFileNameToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OnlyFileNameToolStripMenuItem, "OnlyFileNameToolStripMenuItem")
        Me.OnlyFileNameToolStripMenuItem.BackgroundImage = Nothing
        Me.OnlyFileNameToolStripMenuItem.Name = "OnlyFileNameToolStripMenuItem"
        Me.OnlyFileNameToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PathSizeToolStripMenuItem
        '
        Me.PathSizeToolStripMenuItem.AccessibleDescription = Nothing
        Me.PathSizeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PathSizeToolStripMenuItem, "PathSizeToolStripMenuItem")
        Me.PathSizeToolStripMenuItem.BackgroundImage = Nothing
        Me.PathSizeToolStripMenuItem.Name = "PathSizeToolStripMenuItem"
        Me.PathSizeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FullPathAndSizeToolStripMenuItem
        '
        Me.FullPathAndSizeToolStripMenuItem.AccessibleDescription = Nothing
        Me.FullPathAndSizeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FullPathAndSizeToolStripMenuItem, "FullPathAndSizeToolStripMenuItem")
        Me.FullPathAndSizeToolStripMenuItem.BackgroundImage = Nothing
        Me.FullPathAndSizeToolStripMenuItem.Name = "FullPathAndSizeToolStripMenuItem"
        Me.FullPathAndSizeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CreateNewDirectoryToolStripMenuItem
        '
        Me.CreateNewDirectoryToolStripMenuItem.AccessibleDescription = Nothing
        Me.CreateNewDirectoryToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CreateNewDirectoryToolStripMenuItem, "CreateNewDirectoryToolStripMenuItem")
        Me.CreateNewDirectoryToolStripMenuItem.BackgroundImage = Nothing
        Me.CreateNewDirectoryToolStripMenuItem.Name = "CreateNewDirectoryToolStripMenuItem"
        Me.CreateNewDirectoryToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.AccessibleDescription = Nothing
        Me.ToolStripMenuItem9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        '
        'CheckInverseToolStripMenuItem
        '
        Me.CheckInverseToolStripMenuItem.AccessibleDescription = Nothing
        Me.CheckInverseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckInverseToolStripMenuItem, "CheckInverseToolStripMenuItem")
        Me.CheckInverseToolStripMenuItem.BackgroundImage = Nothing
        Me.CheckInverseToolStripMenuItem.Name = "CheckInverseToolStripMenuItem"
        Me.CheckInverseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'cbShowFolder
        '
        Me.cbShowFolder.AccessibleDescription = Nothing
        Me.cbShowFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.cbShowFolder, "cbShowFolder")
        Me.cbShowFolder.BackgroundImage = Nothing
        Me.cbShowFolder.Font = Nothing
        Me.cbShowFolder.Name = "cbShowFolder"
        Me.ttFilter.SetToolTip(Me.cbShowFolder, resources.GetString("cbShowFolder.ToolTip"))
        Me.cbShowFolder.UseVisualStyleBackColor = True
        '
        'txtFilter
        '
        Me.txtFilter.AccessibleDescription = Nothing
        Me.txtFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFilter, "txtFilter")
        Me.txtFilter.BackgroundImage = Nothing
        Me.txtFilter.Font = Nothing
        Me.txtFilter.FormattingEnabled = True
        Me.txtFilter.Name = "txtFilter"
        Me.ttFilter.SetToolTip(Me.txtFilter, resources.GetString("txtFilter.ToolTip"))
        '
        'lCHeck
        '
        Me.lCHeck.AccessibleDescription = Nothing
        Me.lCHeck.AccessibleName = Nothing
        resources.ApplyResources(Me.lCHeck, "lCHeck")
        Me.lCHeck.Font = Nothing
        Me.lCHeck.Name = "lCHeck"
        Me.lCHeck.TabStop = True
        Me.ttFilter.SetToolTip(Me.lCHeck, resources.GetString("lCHeck.ToolTip"))
        '
        'lUncheck
        '
        Me.lUncheck.AccessibleDescription = Nothing
        Me.lUncheck.AccessibleName = Nothing
        resources.ApplyResources(Me.lUncheck, "lUncheck")
        Me.lUncheck.Font = Nothing
        Me.lUncheck.Name = "lUncheck"
        Me.lUncheck.TabStop = True
        Me.ttFilter.SetToolTip(Me.lUncheck, resources.GetString("lUncheck.ToolTip"))
        '
        'lGoBack
        '
        Me.lGoBack.AccessibleDescription = Nothing
        Me.lGoBack.AccessibleName = Nothing
        resources.ApplyResources(Me.lGoBack, "lGoBack")
        Me.lGoBack.Font = Nothing
        Me.lGoBack.Name = "lGoBack"
        Me.lGoBack.TabStop = True
        Me.ttFilter.SetToolTip(Me.lGoBack, resources.GetString("lGoBack.ToolTip"))
        '
        'lGoToParent
        '
        Me.lGoToParent.AccessibleDescription = Nothing
        Me.lGoToParent.AccessibleName = Nothing
        resources.ApplyResources(Me.lGoToParent, "lGoToParent")
        Me.lGoToParent.Font = Nothing
        Me.lGoToParent.Name = "lGoToParent"
        Me.lGoToParent.TabStop = True
        Me.ttFilter.SetToolTip(Me.lGoToParent, resources.GetString("lGoToParent.ToolTip"))
        '
        'lblFolder2
        '
        Me.lblFolder2.AccessibleDescription = Nothing
        Me.lblFolder2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFolder2, "lblFolder2")
        Me.lblFolder2.BackgroundImage = Nothing
        Me.lblFolder2.Font = Nothing
        Me.lblFolder2.ContextMenuStrip = Me.cmStrip
        Me.lblFolder2.FormattingEnabled = True
        Me.lblFolder2.Name = "lblFolder2"
        Me.ttFilter.SetToolTip(Me.lblFolder2, resources.GetString("lblFolder2.ToolTip"))
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AccessibleDescription = Nothing
        Me.StatusStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.BackgroundImage = Nothing
        Me.StatusStrip1.Font = Nothing
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLabel, Me.tsSelectedObject})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.ttFilter.SetToolTip(Me.StatusStrip1, resources.GetString("StatusStrip1.ToolTip"))
        '
        'tsLabel
        '
        Me.tsLabel.AccessibleDescription = Nothing
        Me.tsLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.tsLabel, "tsLabel")
        Me.tsLabel.BackgroundImage = Nothing
        Me.tsLabel.Name = "tsLabel"
        '
        'tsSelectedObject
        '
        Me.tsSelectedObject.AccessibleDescription = Nothing
        Me.tsSelectedObject.AccessibleName = Nothing
        resources.ApplyResources(Me.tsSelectedObject, "tsSelectedObject")
        Me.tsSelectedObject.BackgroundImage = Nothing
        Me.tsSelectedObject.Name = "tsSelectedObject"
        '
        'lReverseCheck
        '
        Me.lReverseCheck.AccessibleDescription = Nothing
        Me.lReverseCheck.AccessibleName = Nothing
        resources.ApplyResources(Me.lReverseCheck, "lReverseCheck")
        Me.lReverseCheck.Font = Nothing
        Me.lReverseCheck.Name = "lReverseCheck"
        Me.lReverseCheck.TabStop = True
        Me.ttFilter.SetToolTip(Me.lReverseCheck, resources.GetString("lReverseCheck.ToolTip"))
        '
        'bGo
        '
        Me.bGo.AccessibleDescription = Nothing
        Me.bGo.AccessibleName = Nothing
        resources.ApplyResources(Me.bGo, "bGo")
        Me.bGo.BackgroundImage = Nothing
        Me.bGo.Font = Nothing
        Me.bGo.Image = My.Resources.Resources.arrow_right
        Me.bGo.Name = "bGo"
        Me.ttFilter.SetToolTip(Me.bGo, resources.GetString("bGo.ToolTip"))
        Me.bGo.UseVisualStyleBackColor = True
        '
        'bApplyFilter
        '
        Me.bApplyFilter.AccessibleDescription = Nothing
        Me.bApplyFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.bApplyFilter, "bApplyFilter")
        Me.bApplyFilter.BackgroundImage = Nothing
        Me.bApplyFilter.Font = Nothing
        Me.bApplyFilter.Image = My.Resources.Resources.accept
        Me.bApplyFilter.Name = "bApplyFilter"
        Me.ttFilter.SetToolTip(Me.bApplyFilter, resources.GetString("bApplyFilter.ToolTip"))
        Me.bApplyFilter.UseVisualStyleBackColor = True
        '
        'btnAddFolder
        '
        Me.btnAddFolder.AccessibleDescription = Nothing
        Me.btnAddFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAddFolder, "btnAddFolder")
        Me.btnAddFolder.BackgroundImage = Nothing
        Me.btnAddFolder.Font = Nothing
        Me.btnAddFolder.Image = My.Resources.Resources.star
        Me.btnAddFolder.Name = "btnAddFolder"
        Me.ttFilter.SetToolTip(Me.btnAddFolder, resources.GetString("btnAddFolder.ToolTip"))
        Me.btnAddFolder.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lbFolder)
        Me.Controls.Add(Me.lblFolder2)
        Me.Controls.Add(Me.bApplyFilter)
        Me.Controls.Add(Me.lCHeck)
        Me.Controls.Add(Me.lReverseCheck)
        Me.Controls.Add(Me.txtFilter)
        Me.Controls.Add(Me.cbShowFolder)
        Me.Controls.Add(Me.lUncheck)
        Me.Controls.Add(Me.lGoToParent)
        Me.Controls.Add(Me.cbFilter)
        Me.Controls.Add(Me.bGo)
        Me.Controls.Add(Me.btnAddFolder)
        Me.Controls.Add(Me.lGoBack)
        Me.Font = Nothing
        Me.Name = "Form1"
        Me.ttFilter.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.cmStrip.ResumeLayout(False)
        CType(Me.lbFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmFileList.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
