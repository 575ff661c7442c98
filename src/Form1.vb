' The main window's form class holds the menu items, buttons, combo box and status labels as
' WithEvents fields, together with name and version constants, three public path strings and a
' signature line built from the constants. Construction runs InitializeComponent, and the controls
' are only usable after that call. The path strings are public and mutable, so other code that
' holds the form instance can read or change them. Dispose releases the components container, but
' only on an explicit dispose, and then always hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these fields through Handles clauses, so assigning a
    ''' different control to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents FullPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlyFileNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreateNewDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoAboutGetFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CleanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterFilesWithLenght0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterEmptyFoldersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTreeStructuretsmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoDiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullPathAndSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckInverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFolder2 As System.Windows.Forms.ComboBox
    Friend WithEvents bGo As System.Windows.Forms.Button
    Friend WithEvents FolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CleanTEMPFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizeFilesInAlfabeticFoldersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneratePlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M3uToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents CreateFoldersFromTextListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchInFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertImageToFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterFilesOncreationTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchAndReplaceInFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAddFolder As System.Windows.Forms.Button
    Friend WithEvents tsSelectedObject As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lReverseCheck As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' The title, author and version constants are all concatenated into firma, so changing any of
    ''' them changes the signature text.
    ''' </summary>
    Private Const titolo As String = "getFolder"
    Private Const autore As String = "velbeRex design"
    ''' <summary>
    ''' Unlike the two constants above it, this one is Public, so other code can read it as
    ''' Form1.versione without needing a form instance.
    ''' </summary>
    Public Const versione As String = "v2.5"
    ''' <summary>
    ''' These three strings start as empty strings rather than Nothing, so instance calls such as
    ''' .Length on them cannot throw before anything assigns them.
    ''' </summary>
    Public oldPercorso As String = ""
    Public percorsoFolder As String = ""
    Public pFolder As String = ""
    ''' <summary>
    ''' Built once per form instance from the constants. Here &amp; and + both concatenate because
    ''' every operand is a String. The two leading CrLf leave a blank line between the signature and
    ''' whatever text comes before it, and the trailing CrLf ends the line. The result is "Folder
    ''' list made by velbeRex design getFolder v2.5" on a line of its own.
    ''' </summary>
    Public firma As String = ControlChars.CrLf & ControlChars.CrLf + "Folder list made by " & autore & " " & titolo & " " & versione & ControlChars.CrLf

    ''' <summary>
    ''' InitializeComponent has to run before any control field is touched, because until then every
    ''' WithEvents field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even when components.Dispose throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. components can also be Nothing when no component was
            ' ever added to the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
