' Event handlers for the main form's menus, context menu and link labels, all working on one grid
' of folder contents and two shared path strings. The current folder lives in percorsoFolder and
' the previous one in oldPercorso. Most actions change percorsoFolder and then call
' ottieniStruttura to reload the grid. Grid columns are read by index: 0 row number, 1 check box,
' 2 name, 3 size text, 4 extension or "Folder", 5 icon, then access time, creation time and
' attributes. Several handlers treat a path of three characters or fewer, such as "C:\", as a
' drive root that already ends in a separator.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "VARIABLES"

#End Region

#Region "MENUTOOLS"

    ' COPIA TUTTE LE IMMAGINI
    Private Sub CopyAllImagesToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllImagesToToolStripMenuItem.Click

        ' Nothing is copied unless a destination is picked. copiaFile returns how many files
        ' matched each pattern, and the five results are added into one total.
        If fbDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try

                Dim conta As Integer
                conta = 0
                ' The first call assigns and the rest add, so the message shows the total over all
                ' five extensions, for example 3 jpg plus 2 png gives "5 files copied".
                conta = copiaFile("*.jpg", percorsoFolder, fbDialog.SelectedPath)
                conta += copiaFile("*.gif", percorsoFolder, fbDialog.SelectedPath)
                conta += copiaFile("*.jpeg", percorsoFolder, fbDialog.SelectedPath)
                conta += copiaFile("*.png", percorsoFolder, fbDialog.SelectedPath)
                conta += copiaFile("*.bmp", percorsoFolder, fbDialog.SelectedPath)
                MsgBox(conta & " files copied")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The grid is reloaded outside the Try, so it runs after a failed copy as well.
            ottieniStruttura()
        End If

    End Sub

    ' SELEZIONA TUTTI I FILES
    Private Sub lCHeck_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lCHeck.LinkClicked

        ' Column 1 holds the check box that the merge, playlist and extract actions read to pick
        ' their rows.
        For y As Integer = 0 To lbFolder.RowCount - 1
            lbFolder.Rows(y).Cells(1).Value = True
        Next

    End Sub

    ' DESELZIONA TUTTI I FILES
    Private Sub lUncheck_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lUncheck.LinkClicked

        ' Clears the same check box column on every row, including folder rows.
        For y As Integer = 0 To lbFolder.RowCount - 1
            lbFolder.Rows(y).Cells(1).Value = False
        Next

    End Sub

    Private Sub FilterFilesWithLenght0ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ' MARGE TUTTI I FILE TXT
    Private Sub MargeTxtFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Only grid rows checked in column 1 whose extension column is ".txt" are read. Their
        ' files are opened from the current folder by the name in column 2.
        Dim Reader As StreamReader
        Dim text As String
        ' Starts empty so the first file is appended after two line breaks like the others. The
        ' output therefore opens with two empty lines.
        Dim Totaltext As String = ""
        Dim totalMarge As Integer
        ' The extension is added by hand when writing, when the name that the dialog returns lacks
        ' ".txt".
        sfDialog.Filter = "File txt (*.txt)|*txt"

        If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Counts only the files that were read and closed without error, so the final message
            ' can be lower than the number of checked rows.
            totalMarge = 0
            ' A file that fails to open or read ends the loop with its error shown, and the text
            ' gathered so far is still written below.
            Try
                For i As Integer = 0 To lbFolder.Rows.Count - 1
                    If lbFolder.Rows(i).Cells(4).Value = ".txt" And lbFolder.Rows(i).Cells(1).Value = True Then

                        ' APERTURA FILE
                        Reader = New StreamReader(percorsoFolder & "\" & lbFolder.Rows(i).Cells(2).Value.ToString)

                        ' LEGGO IL FILE
                        text = Reader.ReadToEnd

                        ' CONCATENAZIONE DEL TESTO
                        Totaltext = Totaltext & vbNewLine & vbNewLine & text
                        ' Closed before the next row so each file handle is released at once.
                        Reader.Close()
                        totalMarge += 1

                    End If
                Next i
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' SCRIVO IL FILE
            FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".txt"), OpenMode.Output)
            ' File number 1 is a fixed handle shared with the playlist writer. Each handler closes
            ' it before it returns.
            PrintLine(1, Totaltext)
            ' The contents of firma are written after all merged text.
            PrintLine(1, firma)
            FileClose(1)
            ' Reports only the files actually read, even when an error cut the loop short.
            MsgBox(totalMarge & " files marged")

        End If

    End Sub

#End Region

#Region "AVANTI-INDEITRO"

    ' APERTURA CARTELLA DA GRIGLIA
    Private Sub lbFolder_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lbFolder.CellDoubleClick

        ' The empty catch hides any error here, for example a cell whose value is Nothing.
        Try
            ' The row comes from the grid's first selected row, not from the event arguments. When
            ' no row is selected the indexing throws and the empty catch ignores it.
            Dim row As Integer = lbFolder.SelectedRows(0).Index
            Dim afterdir As String

            ' Only rows marked "Folder" in column 4 are entered. Double-clicking a file row does
            ' nothing here.
            If lbFolder.Rows(row).Cells(4).Value.ToString = "Folder" Then

                ' OTTENGO IL NOME DELLA CARTELLA
                afterdir = lbFolder.Rows(row).Cells(2).Value.ToString

                ' SALVO IL PERCORSO PRECEDENTE
                oldPercorso = percorsoFolder

                ' SALVO IL NUOVO PERCORSO
                If percorsoFolder(percorsoFolder.Count - 1) = "\" Or percorsoFolder(percorsoFolder.Count - 1) = Path.DirectorySeparatorChar Then
                    ' Checks the last character rather than the length, so a root path is not
                    ' given a doubled separator.
                    percorsoFolder = percorsoFolder & afterdir
                Else
                    ' For "C:\Data" and folder "Sub" this gives "C:\Data\Sub". For "C:\" the
                    ' branch above gives "C:\Sub".
                    percorsoFolder = percorsoFolder & "\" & afterdir
                End If

                ' OTTENGO LA STRUTTURA
                ottieniStruttura()

            End If
        Catch ex As Exception
        End Try

    End Sub

    ' USATA PER TORNARE AL PERCORSO DI PRIMA
    Private Sub lGoBack_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lGoBack.LinkClicked

        ' Swapping rather than copying keeps both paths, so clicking again returns to where the
        ' user was. Back then toggles between the last two folders.
        Try
            ' SWAP DEI PERCORSI
            Dim tmp As String
            tmp = percorsoFolder
            percorsoFolder = oldPercorso
            oldPercorso = tmp

            ' If the reload throws, the paths stay swapped and the grid keeps its old rows.
            ottieniStruttura()

        Catch ex As Exception
        End Try

    End Sub

    ' TORNO AL PERCORSO PADRE
    Private Sub lGoToParent_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lGoToParent.LinkClicked

        ' An empty path means no folder has been chosen yet.
        If percorsoFolder = "" Then
            MsgBox("Select a folder")
            Exit Sub
        End If

        ' Saved first so that Go back can return from the parent to this folder.
        oldPercorso = percorsoFolder
        percorsoFolder = gotoParentFolder(percorsoFolder)

        ' OTTENGO LA STRUTTURA
        ottieniStruttura()

    End Sub

#End Region

#Region "Menu tasto destro Griglia"

    ' RINOMINA TUTTI I FILE
    Private Sub RenameAllFilesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameAllFilesToolStripMenuItem1.Click

        ' Opens the rename window. Its work on the files is not done here.
        frmRename.Show()

    End Sub

    ' APRE UN FILE
    Private Sub cmFLOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmFLOpenFile.Click

        ' Opens the file under the grid's current row with its default application.
        Dim where As Integer

        If lbFolder.Rows.Count <> 0 Then
            ' APERTURA CON APP DI DEFAULT - formato hddPath & \ & namefile
            Try

                ' Three characters or fewer is treated as a root such as "C:\" that already ends
                ' in a separator. For "C:\" the name is appended directly, while "D:\Music" gets a
                ' "\" first.
                where = percorsoFolder.Count
                If where > 3 Then
                    Process.Start(percorsoFolder & "\" & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value)
                Else
                    Process.Start(percorsoFolder & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value)
                End If

            Catch ex As Exception
            End Try
        End If

    End Sub

    ' SELEZIONE DI DRIVER ALREADY OPEN
    Private Sub cbOpenDriver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpenDriver.SelectedIndexChanged

        ' "[Drivers]" is the placeholder entry and is skipped. Any other text is passed to the
        ' shell, which opens that drive in a window.
        If cbOpenDriver.Text <> "[Drivers]" Then
            Try
                Process.Start(cbOpenDriver.Text)
            Catch ex As Exception
            End Try
        End If

    End Sub

    ' SELEZIONE DI DRIVER DISPONIBILI
    Private Sub cbSelectDriver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSelectDriver.SelectedIndexChanged

        ' Unlike the list above, picking a drive here loads it into the grid as the current folder
        ' without saving oldPercorso.
        If cbSelectDriver.Text <> "[Drivers]" Then
            Try
                percorsoFolder = cbSelectDriver.Text
                ottieniStruttura()
            Catch ex As Exception
            End Try
        End If

    End Sub

    ' REFRESH
    Private Sub RefreshListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshListToolStripMenuItem.Click

        ' Errors from reloading the grid are ignored, so a path that no longer exists leaves the
        ' old rows in place.
        Try
            ottieniStruttura()
        Catch ex As Exception
        End Try

    End Sub

    ' CLIPBOARD + PERCORSO COMPLETO
    Private Sub FullPathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullPathToolStripMenuItem.Click

        ' Copies the full path of the current row's item, using the same root-length rule as
        ' opening a file.
        Dim where As Integer

        ' COPIA PERCORSO + IMMAGINE SELEZIONATA
        If lbFolder.Rows.Count <> 0 Then
            where = percorsoFolder.Count
            If where > 3 Then
                Clipboard.SetText(percorsoFolder & Path.DirectorySeparatorChar & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value)
            Else
                Clipboard.SetText(percorsoFolder & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value)
            End If
        End If

    End Sub

    ' CLIPBOARD + NOME FILENAME
    Private Sub OnlyFileNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlyFileNameToolStripMenuItem.Click

        ' COPIA IMMAGINE SELEZIONATA
        If lbFolder.Rows.Count <> 0 Then
            ' Copies only column 2, the bare name with its extension.
            Clipboard.SetText(lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value)
        End If

    End Sub

    ' CREA NUOVA CARTELLA
    Private Sub CreateNewDirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNewDirectoryToolStripMenuItem.Click

        ' Creates a subfolder of the current folder named by the user, then reloads the grid to
        ' show it.
        Dim nomeCartella As String

        ' CREAZIONE DI UNA NUOVA CARTELLA
        Try
            nomeCartella = InputBox("Create new folder")
            ' A cancelled or empty input box and an unset current folder both skip creation,
            ' though the grid is still reloaded.
            If nomeCartella <> "" AndAlso percorsoFolder <> "" Then
                If percorsoFolder.Count > 3 Then
                    If Not Directory.Exists(percorsoFolder & "\" & nomeCartella) Then
                        Directory.CreateDirectory(percorsoFolder & "\" & nomeCartella)
                    End If
                Else
                    ' At a drive root the name is joined without a separator, for example "C:\"
                    ' and "New" give "C:\New".
                    Directory.CreateDirectory(percorsoFolder & nomeCartella)
                End If
            End If
            ottieniStruttura()

        Catch ex As Exception
        End Try

    End Sub

    ' INFORMAZIONI PROGRAMMA
    Private Sub InfoAboutGetFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoAboutGetFolderToolStripMenuItem.Click

        ' Opens the about window.
        frmAbout.Show()

    End Sub

    ' FILTRA FILES CON PESO 0
    Private Sub FilterFilesWithLenght0ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterFilesWithLenght0ToolStripMenuItem.Click

        ' Replaces the grid with only the files of the current folder whose length is zero.
        ' Subfolders are not listed.
        Dim loadDirectory As DirectoryInfo
        Dim conta As Integer
        Dim Stringsize As String
        Dim find As FileInfo
        Dim GridcurrentRow As Integer

        ' RESET DELLA GRIGLIA DOPO OGNI CICLO
        Try
            ' The grid is emptied first, so the result shows only the zero-length files and never
            ' mixes with the earlier listing.
            svuotaGriglia()

            ' CARICA I FILES DELLA CARTELLA
            loadDirectory = New DirectoryInfo(percorsoFolder)

            ' GetFiles lists only the top level of the folder.
            For Each find In loadDirectory.GetFiles

                ' VEDO SE E' ZERO
                If find.Length = 0 Then

                    ' INCREMENTO CONTATORE
                    conta += 1

                    ' CALCOLO LE DIMENSIONI IN KB DEL FILE
                    Stringsize = Math.Round(find.Length / 1024).ToString

                    ' CREO UNA NUOVA RIGA
                    GridcurrentRow = lbFolder.Rows.Add
                    ' Rows are numbered from 1 in the order GetFiles returns them.
                    lbFolder.Rows.Item(GridcurrentRow).Cells(0).Value = conta.ToString
                    ' Each found file starts checked, so the merge and playlist actions act on all
                    ' of them at once.
                    lbFolder.Rows.Item(GridcurrentRow).Cells(1).Value = True
                    lbFolder.Rows.Item(GridcurrentRow).Cells(2).Value = find.Name
                    ' For a zero-length file Math.Round(0 / 1024) is 0, so every row reads "0Kb".
                    lbFolder.Rows.Item(GridcurrentRow).Cells(3).Value = Stringsize & "Kb"
                    lbFolder.Rows.Item(GridcurrentRow).Cells(4).Value = find.Extension
                    ' The icon is chosen from the extension, the same way as in the normal
                    ' listing.
                    lbFolder.Rows.Item(GridcurrentRow).Cells(5).Value = setPictureFile(find.Extension)
                    lbFolder.Rows.Item(GridcurrentRow).Cells(6).Value = find.LastAccessTime
                    lbFolder.Rows.Item(GridcurrentRow).Cells(7).Value = find.CreationTime
                    lbFolder.Rows.Item(GridcurrentRow).Cells(8).Value = find.Attributes

                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ' FILTRA CARTELLE VUOTE
    Private Sub FilterEmptyFoldersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterEmptyFoldersToolStripMenuItem.Click

        ' Replaces the grid with the subfolders of the current folder for which GetFolderSize with
        ' False returns 0.
        Dim sSubDir() As String
        Dim currentDir As String
        Dim gridCurrentRow As Integer
        Dim conta As Integer

        ' Any error shows its message, and rows added before the error stay in the grid.
        Try

            ' SE LA GRIGLIA E' VUOTA ESCI
            If lbFolder.Rows.Count = 0 Then
                ' An empty grid is taken to mean no folder is loaded, so nothing is scanned.
                Exit Sub
            End If

            ' SVUOTA GRIGLIA
            lbFolder.Rows.Clear()

            ' CARICO LE SOTTOCARTELLE IN ARRAY
            sSubDir = Directory.GetDirectories(percorsoFolder)

            ' INIZIALIZZO IL CONTATORE
            conta = 0

            ' CONTROLLO SE SOTTOCARTELLA VUOTA
            For Each currentDir In sSubDir
                ' GetFolderSize is called twice on a matching folder: once with False as the test,
                ' and again with True for the size shown.
                If GetFolderSize(currentDir, False) = 0 Then

                    ' AGGIUNGO UNA RIGA
                    gridCurrentRow = lbFolder.Rows.Add()

                    ' INCREMENTO CONTATORE
                    conta += 1

                    ' POPOLAMENTO GRIGLIA
                    lbFolder.Rows(gridCurrentRow).Cells(0).Value = conta.ToString
                    ' Folder rows fill only columns 0 to 5. The time and attribute columns are
                    ' left empty.
                    lbFolder.Rows(gridCurrentRow).Cells(1).Value = True

                    ' OTTENGO SOLO IL NOME DELLA DIRECTORY E LO AGGIUNGO
                    lbFolder.Rows(gridCurrentRow).Cells(2).Value = getFolderName(currentDir)

                    ' OTTENGO LO STRING SIZE
                    lbFolder.Rows(gridCurrentRow).Cells(3).Value = convertiBytes(GetFolderSize(currentDir, True) \ 1024)

                    ' OTTENGO ESTENSIONE
                    lbFolder.Rows(gridCurrentRow).Cells(4).Value = "Folder"

                    ' AGGIUNGO ICONA
                    lbFolder.Rows(gridCurrentRow).Cells(5).Value = My.Resources.small_folder

                End If

            Next

        Catch ex As Exception
            ' Unlike most handlers here, this one reports errors instead of hiding them.
            MsgBox(ex.Message)
        End Try

    End Sub

    ' SHOW FILE TREE STRUCTURE
    Private Sub ShowTreeStructureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTreeStructuretsmenu.Click

        ' The tree window needs a chosen folder, so an empty path only shows a prompt.
        If percorsoFolder <> "" Then
            frmShowTree.Show()
        Else
            MsgBox("Select a folder")
        End If

    End Sub

    ' INFORMAZIONI QUANTO DISCO E' PIENO
    Private Sub InfoDiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoDiskToolStripMenuItem.Click

        ' Errors while opening the disk window are ignored.
        Try
            frmDiskInfo.Show()
        Catch ex As Exception

        End Try

    End Sub

    ' CHECK FOR UPDATES
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click

        ' Opens the update check page in the default browser. Any failure to start it is ignored.
        Try
            Process.Start("http://www.updates.example/index.php?mod=checkupdate&software=getfolder&v=v2.5")

        Catch ex As Exception

        End Try

    End Sub

    ' COPIA IN CLIPBOARD NOME FILE E DIMENSIONI
    Private Sub PathSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PathSizeToolStripMenuItem.Click

        ' COPIA NOME IMMAGINE SELEZIONATA + DIMENSIONI
        If lbFolder.Rows.Count <> 0 Then
            ' Name and size text are joined with three spaces, for example "song.mp3   4Kb".
            Clipboard.SetText(lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value & "   " & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(3).Value)
        End If

    End Sub

    ' COPIA IN CLIPBOARD IL PERCORSO + NOME FILE + DIMENSIONE
    Private Sub FullPathAndSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullPathAndSizeToolStripMenuItem.Click

        ' Same root-length rule as the full-path copy, with the size text added after three
        ' spaces.
        Dim where As Integer

        ' COPIA PERCORSO + IMMAGINE SELEZIONATA
        If lbFolder.Rows.Count <> 0 Then
            where = percorsoFolder.Count
            If where > 3 Then
                Clipboard.SetText(percorsoFolder & Path.DirectorySeparatorChar & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value & "   " _
                                  & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(3).Value)
            Else
                Clipboard.SetText(percorsoFolder & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value & "   " _
                                  & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(3).Value)
            End If
        End If

    End Sub

    ' DESELEZIONA O SELEZIONA LA SELEZIONE ATTUALE
    Private Sub CheckInverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInverseToolStripMenuItem.Click

        ' Each check box is flipped on its own, so checked rows become unchecked and the reverse.
        If lbFolder.Rows.Count <> 0 Then
            For i As Integer = 0 To lbFolder.Rows.Count - 1

                If lbFolder.Rows(i).Cells(1).Value = True Then
                    lbFolder.Rows(i).Cells(1).Value = False
                ElseIf lbFolder.Rows(i).Cells(1).Value = False Then
                    lbFolder.Rows(i).Cells(1).Value = True
                End If

            Next
        End If

    End Sub

    ' MANDA A QUELVALORE DELLA LBLFOLDER2
    Private Sub bGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGo.Click

        ' Navigates to the path typed or shown in lblFolder2 without saving oldPercorso.
        Try
            ' Exit Try leaves the block without touching the path when the box is empty.
            If lblFolder2.Text = "" Then Exit Try
            percorsoFolder = lblFolder2.Text
            ottieniStruttura()

        Catch ex As Exception
            ' Any failure, such as a bad path, shows only the word "Error".
            MsgBox("Error")
        End Try

    End Sub

    ' MARGE TUTTI I FILES DELLA CARTELLA SELEZIONATA E SUE SUBFOLDERS ALLA ROOT
    Private Sub ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractFilesInSelectedSubfolderIntoTheRootToolStripMenuItem.Click

        ' Moves the top-level files of every checked folder row into the current folder. Files in
        ' deeper subfolders are not moved.
        Dim conta As Integer, test As FileInfo, row As Integer, totalPath As String, SD As DirectoryInfo, filez() As FileInfo

        Try

            ' An empty grid means nothing is selected, so nothing is moved.
            If lbFolder.RowCount = 0 Then Exit Try

            conta = 0

            ' Rows must be both marked "Folder" and checked in column 1.
            For row = 0 To lbFolder.Rows.Count - 1
                If lbFolder.Rows(row).Cells(4).Value = "Folder" And lbFolder.Rows(row).Cells(1).Value = True Then

                    ' CREO IL TOTALPATH
                    If percorsoFolder.Length > 3 Then
                        ' Built with the same root-length rule as the other path handlers.
                        totalPath = percorsoFolder & "\" & lbFolder.Rows(row).Cells(2).Value
                    Else
                        totalPath = percorsoFolder & lbFolder.Rows(row).Cells(2).Value
                    End If

                    ' GetFiles on this folder lists only its own files, not those of its
                    ' subfolders.
                    SD = New DirectoryInfo(totalPath)

                    ' CARICO I FILES DELLA FOLDER SELEZIONATA
                    filez = SD.GetFiles("*.*")

                    ' SPOSTO OGNI FILE DELLA CARTELLA INTERNA NELLA CARTELLA ATTUALE
                    For Each test In filez
                        ' The source was just listed, so this check fails only if the file
                        ' vanished in between.
                        If File.Exists(totalPath & "\" & test.Name) Then
                            ' File.Move throws when the target name already exists. The outer
                            ' catch then ends the run, showing the count, the error and the
                            ' reloaded grid.
                            File.Move(totalPath & "\" & test.Name, percorsoFolder & "\" & test.Name)
                            ' Counts moves one by one, so a run that stops early still reports how
                            ' many files were moved.
                            conta += 1

                        End If
                    Next

                End If
            Next row

            ' The grid is reloaded on both paths, so moved files appear in the current folder.
            MsgBox(conta & " files moved")
            ottieniStruttura()

        Catch ex As Exception
            ' The count reached before the error is shown with the error text.
            MsgBox(conta & " files moved" & vbNewLine & ex.Message)
            ottieniStruttura()
        End Try

    End Sub

    ' CLEAN TEMP FOLDER
    Private Sub CleanTEMPFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanTEMPFolderToolStripMenuItem.Click

        ' Lists the files at the top level of the user's temporary folder, asks for confirmation,
        ' then deletes them.
        Dim conta As Integer
        Dim totalsize As Integer
        Dim tempFile As FileInfo
        Dim filez() As FileInfo
        ' Path.GetTempPath returns the temporary folder of the current user, ending in a
        ' separator.
        Dim temp As String = Path.GetTempPath
        Dim dir() As String
        Dim result As DialogResult
        Dim listaFiles As String
        dir = Directory.GetFiles(temp)

        ' BUTTO FUORI TUTTI I FILE PRESENTI NELLA ROOT CHE RISPETTANO I CRITERI
        Dim SD As DirectoryInfo = New DirectoryInfo(temp)
        listaFiles = "*.*"

        ' CARICO I FILES DELLA CARTELLA TEMP
        filez = SD.GetFiles(listaFiles)

        ' CALCOLO IL TOTALE DELLE DIMENSIONI DELLA CARTELLA
        conta = 0
        ' Each file is rounded to whole KB before it is added. A 1500-byte file adds 1, a
        ' 2048-byte file adds 2, and very small files add 0. The total is a KB figure, shown
        ' without a unit.
        totalsize = 0

        For Each tempFile In filez
            conta += 1
            totalsize += Math.Round(tempFile.Length / 1024)
        Next

        ' Yes is the default button, so pressing Enter starts the cleanup.
        result = MessageBox.Show("There are " & conta & " files," & vbCrLf & "size of folder is " & totalsize.ToString & vbCrLf & "Do you want to clean temp folder?", "Clean TEMP folder", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If result = Windows.Forms.DialogResult.Yes Then

            ' Reused to count only the files that were actually deleted.
            conta = 0
            For Each tempFile In filez
                ' Each delete has its own Try, so a file in use is skipped and the loop goes on
                ' with the rest.
                Try
                    ' Files removed by other programs since the listing are skipped without
                    ' counting.
                    If File.Exists(temp & "\" & tempFile.Name) Then
                        File.Delete(temp & "\" & tempFile.Name)
                        conta += 1
                    End If
                Catch ex As Exception
                End Try
            Next

            ' Can be lower than the count shown in the question when some files were locked or
            ' gone.
            MsgBox(conta & " files removed")

        End If


    End Sub

    ' APRI FINESTRA RIDIMENSIONAMENTO IMMAGINI
    Private Sub ResizeImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeImagesToolStripMenuItem.Click

        ' The resize window needs a chosen folder. Without one the user is only prompted.
        If percorsoFolder <> "" Then
            frmResizePicture.Show()
        Else
            MsgBox("select a folder")
        End If

    End Sub

    ' ORGANIZE FILES IN ALFABETIC FOLDERS
    Private Sub OrganizeFilesInAlfabeticFoldersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizeFilesInAlfabeticFoldersToolStripMenuItem.Click

        ' alfabeticOrganization does the sorting and returns how many files it placed. This
        ' handler only shows that number.
        Dim total As Integer

        If percorsoFolder <> "" Then
            total = 0
            total = alfabeticOrganization()
            MsgBox(total & " files organized in folder")
        Else
            MsgBox("Select a folder")
        End If

    End Sub

    ''' <summary>
    ''' Writes a playlist of the checked rows whose extension column is exactly ".mp3", one name per
    ''' line.
    ''' </summary>
    Private Sub M3uToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M3uToolStripMenuItem.Click

        Dim singleFile As String
        Dim i As Integer

        sfDialog.Filter = "Playlist m3u (*.m3u)|*.m3u"
        ' Starts the save dialog in the current folder. The entries are bare names, and players
        ' resolve those relative to the playlist's own folder.
        sfDialog.InitialDirectory = percorsoFolder

        If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' APRO IL FILE
            FileOpen(1, sfDialog.FileName, OpenMode.Output)

            ' CICLO CON TUTTI I FILES MP3
            For i = 0 To lbFolder.Rows.Count - 1

                ' Both conditions must hold, so unchecked mp3 rows and checked rows of other types
                ' are left out.
                If lbFolder.Rows(i).Cells(1).Value = True And lbFolder.Rows(i).Cells(4).Value = ".mp3" Then

                    ' SCRIVO NEL FILE
                    singleFile = lbFolder.Rows(i).Cells(2).Value.ToString
                    ' Only the name from column 2 is written, with no folder prefix.
                    PrintLine(1, singleFile)
                End If

            Next

            ' Releases file number 1 so other writers can open it again.
            FileClose(1)

        End If

    End Sub

    ' CREATE FOLDER FROM TEXT LIST
    Private Sub CreateFoldersFromTextListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateFoldersFromTextListToolStripMenuItem.Click

        ' Opens the window that makes folders from a text list.
        frmMakeNFolder.Show()

    End Sub

    ' SEARCH IN FILES
    Private Sub SearchInFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchInFilesToolStripMenuItem.Click

        ' Opens the window that searches inside files.
        frmSearchInFile.Show()

    End Sub

    ' CONVERT IMAGES
    Private Sub ConvertImageToFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertImageToFormatToolStripMenuItem.Click

        ' Opens the image conversion window.
        frmImageConverter.Show()

    End Sub


#End Region

End Class
