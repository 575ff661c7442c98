' Handles the form's menu and toolbar commands that act on the folder held in percorsoFolder and
' on the rows shown in the lbFolder grid. Export handlers read the grid row by row and write an
' HTML table or a text listing to file number 1, which each of them opens and closes within one
' click. File commands delete, copy or move files in that folder and then call ottieniStruttura so
' the grid shows the result. Folder shortcuts either open a special folder in the shell or make it
' the current folder and reload the grid. Cells are read by fixed index: columns 0, 2, 3, 4 and 6
' hold exported values, column 1 holds the check box, and column 4 reads "Folder" on folder rows.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "codice form"
    ''' <summary>
    ''' Writes the grid as an XHTML page: the head, one table row per grid row with a cell for each
    ''' column switched on in My.Settings, then the signature, the table close and the footer. The
    ''' cell variables are declared outside the loop and start as "", so a column that is switched
    ''' off adds nothing to any row.
    ''' </summary>
    Private Sub HTMLFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTMLFileToolStripMenuItem.Click
        Dim striHead As String
        Dim striFooter As String
        ' The head has to be printed before the table opens, and striFooter closes body and html
        ' after it, so the pieces are written in exactly that order.
        striHead = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<head>" & vbCrLf & "<title>File list - made with getFolder 1.1 by Bluefield Labs</title>" & vbCrLf & "   <meta http-equiv=""generator"" content=""getFolder 1.1 - by Bluefield Labs (www.bluefieldlabs.example)"" />" & vbCrLf & "</head>" & vbCrLf & "<body>"
        striFooter = "</body>" & vbCrLf & "</html>"

        Dim firmaHTML As String
        firmaHTML = "<br><br><p>File list made with Bluefield Labs getFolder 1.1<br><a href=http://www.bluefieldlabs.example>Bluefield Labs</a> - <a href=mailto:info@bluefieldlabs.example>info@bluefieldlabs.example</a><br>"

        Dim cch As Integer
        Dim tabHtmlOpen As String = "<table>"
        Dim tabHtmlClose As String = "</table>"

        Dim trHTMLOpen As String = "    <tr>"
        Dim trHTMLClose As String = "    </tr>"
        Dim rigaCompleta As String
        ' The filter only shapes what the save dialog lists; the extension actually used is
        ' decided by nomeConEstensione below.
        sfDialog.Filter = "File html (*.html)|*html"

        If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' File number 1 is shared by every export in this form, so it must be closed before
            ' another export opens it. OpenMode.Output replaces any existing file, and ".html" is
            ' appended when the chosen name lacks it.
            FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".html"), OpenMode.Output)
            PrintLine(1, striHead)
            PrintLine(1, tabHtmlOpen)

            Dim tempFile As String = ""
            Dim tempFullPath As String = ""
            Dim tempSize As String = ""
            Dim tempExt As String = ""
            Dim tempDate As String = ""

            ' Rows are read by index; an empty grid still produces a page with an empty table.
            For cch = 0 To lbFolder.Rows.Count - 1
                PrintLine(1, trHTMLOpen)
                Dim rigaDaStampare As String
                rigaDaStampare = ""

                ' Setting to column mapping: exportId uses cell 0, exportFile 2, exportSize 3,
                ' exportExtension 4 and exportLastAcc 6.
                With My.Settings
                    If .exportId = True Then
                        tempFullPath = "       <td>" & lbFolder.Rows(cch).Cells(0).Value & "</td>" & vbCrLf
                    End If

                    If .exportFile = True Then
                        tempFile = "       <td>" & lbFolder.Rows(cch).Cells(2).Value & "</td>" & vbCrLf
                    End If

                    If .exportSize = True Then
                        tempSize = "       <td>" & lbFolder.Rows(cch).Cells(3).Value & "</td>" & vbCrLf
                    End If

                    If .exportExtension = True Then
                        tempExt = "       <td>" & lbFolder.Rows(cch).Cells(4).Value & "</td>" & vbCrLf
                    End If

                    If .exportLastAcc = True Then
                        ' This last cell has no trailing vbCrLf because PrintLine ends the line
                        ' itself.
                        tempDate = "       <td>" & lbFolder.Rows(cch).Cells(6).Value & "</td>"
                    End If
                End With
                ' The order of cells in the output is fixed by this concatenation, not by the
                ' grid's column order, so reordering it reorders every exported row.
                rigaDaStampare = tempFullPath & tempFile & tempSize & tempExt & tempDate

                PrintLine(1, rigaDaStampare)
                PrintLine(1, trHTMLClose)
            Next cch

            PrintLine(1, firmaHTML)
            PrintLine(1, tabHtmlClose)
            PrintLine(1, striFooter)
            ' Closing file number 1 writes out the page and frees that number for the other
            ' exports.
            FileClose(1)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid with the files that match each ";"-separated pattern in the filter box. Any
    ''' exception is caught and its message shown.
    ''' </summary>
    Private Sub bApplyFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bApplyFilter.Click
        Try
            ' An empty percorsoFolder means no folder has been chosen yet.
            If percorsoFolder = "" Then
                MsgBox("Select a folder")
            Else
                ' The grid is emptied once, before any pattern is applied.
                If lbFolder.Rows.Count <> 0 Then
                    svuotaGriglia()
                End If

                ' tempEst is consumed from the front: each time a ";" is found, the text before it
                ' is applied as one pattern and removed together with the separator. String
                ' indexing is zero-based, and the For bound is computed once from the original
                ' length.
                Dim tempEst As String = txtFilter.Text
                Dim estensione As String = ""

                Dim prCount As Integer = 0
                ' Example: for "*.jpg;*.png" the ";" is found at i = 5, Substring(0, 5) gives
                ' "*.jpg", and Remove(0, 6) leaves "*.png". That remainder has no ";", so the Else
                ' branch applies it and leaves the loop. An empty filter runs no iteration, so the
                ' grid stays empty.
                For i = 1 To tempEst.Length
                    If tempEst.Contains(";") Then
                        If tempEst(i) = ";" Then
                            estensione = tempEst.Substring(0, i)
                            filtraEstensioni(estensione)
                            If i = tempEst.Length Then
                                tempEst = tempEst.Remove(0, i)
                            Else
                                tempEst = tempEst.Remove(0, i + 1)
                            End If
                            ' Setting i to 0 lets Next raise it to 1, so the scan starts again on
                            ' the shortened text.
                            i = 0
                        End If
                    Else
                        ' Once no separator is left, the whole remainder is the last (or only)
                        ' pattern.
                        filtraEstensioni(tempEst)
                        Exit For
                    End If
                Next i
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cbShowFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowFolder.CheckedChanged
        ' Any exception is discarded by the empty Catch, so a failed reload leaves the grid in
        ' whatever state ottieniStruttura reached.
        Try
            If lbFolder.Rows.Count <> 0 Then
                svuotaGriglia()
            End If
            ottieniStruttura()
        Catch
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Show opens frmSettings without blocking, so this form stays usable while the settings
        ' form is open.
        frmSettings.Show()
    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, deletes every file in percorsoFolder that matches the filter
    ''' text, or every file when the filter box is off. GetFiles with one pattern lists only the
    ''' folder's top level. The whole filter text is passed as that single pattern, unlike
    ''' bApplyFilter, which splits it at ";".
    ''' </summary>
    Private Sub RemoveAllFilesWithExtensionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllFilesWithExtensionToolStripMenuItem.Click
        If MessageBox.Show("Remove all files?", "Remove all", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' nFile is declared outside the Try so the Catch can still report how many deletions
            ' succeeded.
            Dim nFile As Integer = 0
            Try
                Dim tempFilter As String = ""
                If cbFilter.Checked Then
                    tempFilter = txtFilter.Text
                Else
                    tempFilter = "*.*"
                End If

                ' With no folder chosen, percorsoFolder is empty, the DirectoryInfo constructor
                ' throws, and the Catch reports 0 deleted.
                Dim fileComp As DirectoryInfo = New DirectoryInfo(percorsoFolder)
                Dim arFile() As System.IO.FileInfo = fileComp.GetFiles(tempFilter)
                Dim fi As FileInfo
                Dim fileSelezionati As String = ""
                For Each fi In arFile
                    ' File.Delete removes the file without using the recycle bin. If an exception
                    ' occurs, the loop stops, files already deleted stay deleted, and the count,
                    ' the error and the reloaded grid are shown.
                    System.IO.File.Delete(fi.FullName)
                    nFile = nFile + 1
                Next
                MsgBox(nFile & " file(s) deleted")
                ottieniStruttura()
            Catch ex As Exception
                MsgBox(nFile & " file(s) deleted" & vbNewLine & ex.Message)
                ottieniStruttura()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the files whose check box is ticked, after a confirmation; an empty grid does
    ''' nothing and asks nothing.
    ''' </summary>
    Private Sub RemoveAllFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllFilesToolStripMenuItem.Click
        If lbFolder.Rows.Count = 0 Then
            'nothing
        Else
            Dim nDel = 0
            If MessageBox.Show("Remove all checked files?", "Remove files", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' The grid is reloaded only after the loop, so row indexes stay valid while
                    ' the files are deleted.
                    For r As Integer = 0 To lbFolder.Rows.Count - 1
                        ' Column 1 holds the row's check box; only file rows whose value is True
                        ' are deleted.
                        If lbFolder.Rows(r).Cells(1).Value = True And lbFolder.Rows(r).Cells(4).Value <> "Folder" Then
                            ' A path of length 3 is a drive root such as "C:\", which already ends
                            ' in a separator. So "C:\" plus "a.txt" gives "C:\a.txt", while
                            ' "D:\Work" gets a "\" added, giving "D:\Work\a.txt".
                            If percorsoFolder.Length <> 3 Then
                                System.IO.File.Delete(percorsoFolder & "\" & lbFolder.Rows(r).Cells(2).Value)
                            Else
                                System.IO.File.Delete(percorsoFolder & lbFolder.Rows(r).Cells(2).Value)
                            End If
                            nDel = nDel + 1
                        End If
                    Next r
                    MsgBox(nDel & " file(s) deleted")
                    ottieniStruttura()
                Catch ex As Exception
                    MsgBox(nDel & " file(s) deleted" & vbNewLine & ex.Message)
                    ottieniStruttura()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the files in percorsoFolder that match the filter, or all files, into a folder the
    ''' user picks, keeping their names. File.Copy is called without overwrite, so a file with the
    ''' same name already in the destination raises an exception. The Catch then shows "Error", and
    ''' the remaining files are not copied.
    ''' </summary>
    Private Sub CopyFilesWithExtensionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyFilesWithExtensionToolStripMenuItem.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim cartella As String = fbDialog.SelectedPath
                Dim percorsoOrigine, percorsoDest As String
                Dim nFile As Integer = 0

                Dim tempFilter As String = ""
                If cbFilter.Checked Then
                    tempFilter = txtFilter.Text
                Else
                    tempFilter = "*.*"
                End If

                Dim fileCompress As DirectoryInfo = New DirectoryInfo(percorsoFolder)
                Dim arrFile() As System.IO.FileInfo = fileCompress.GetFiles(tempFilter)

                For Each file In arrFile
                    ' nFile is raised before the existence check, so it counts every file GetFiles
                    ' returned.
                    nFile = nFile + 1
                    percorsoOrigine = file.FullName
                    percorsoDest = cartella & "\" & file.Name
                    If IO.File.Exists(percorsoOrigine) = True Then
                        IO.File.Copy(percorsoOrigine, percorsoDest)
                    End If
                Next
                MsgBox(nFile & "File Copied")
                ottieniStruttura()
            Catch
                MsgBox("Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the listed folder, with its contents, into a folder the user picks.
    ''' </summary>
    Private Sub CopyFolderToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyFolderToToolStripMenuItem.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The copy goes into a subfolder named after the current folder, taken from
                ' getFolderName: copying "D:\Work\Photos" into "E:\Backup" targets
                ' "E:\Backup\Photos". Overwrite is left off, so CopyDirectory raises an error when
                ' a file it would write already exists, and any error is shown only as "Error".
                My.Computer.FileSystem.CopyDirectory(percorsoFolder, Path.Combine(fbDialog.SelectedPath, getFolderName(percorsoFolder)))
                MsgBox("Folder Copied")
            Catch
                MsgBox("Error")
            End Try
        End If
    End Sub

    Private Sub OpenPathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenPathToolStripMenuItem.Click
        ' An empty path is skipped. Otherwise Process.Start hands the folder to the shell, which
        ' opens it in a window.
        If percorsoFolder <> "" Then
            Process.Start(percorsoFolder)
        End If
    End Sub

    ''' <summary>
    ''' Writes a plain-text listing aligned in columns: column 0 right-aligned, then " :   ", the
    ''' name padded to a shared width, the size, four spaces and the extension. Two passes over the
    ''' grid measure the widest values before any line is written.
    ''' </summary>
    Private Sub SimpleTxtFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleTxtFileToolStripMenuItem.Click
        Dim cch As Integer
        Dim spaceBegin As Integer = 0
        Dim spaceMiddle As Integer = 0

        Dim tempFile As String = ""

        For i = 0 To lbFolder.Rows.Count - 1
            tempFile = lbFolder.Rows(i).Cells(0).Value.ToString
            ' Count on a string is the LINQ character count, equal to Length.
            If tempFile.Count > spaceBegin Then
                spaceBegin = tempFile.Count
            End If
        Next i

        Dim tempMiddle As String = ""
        For cch = 0 To lbFolder.RowCount - 1
            tempMiddle = lbFolder.Rows(cch).Cells(2).Value.ToString
            If tempMiddle.Length > spaceMiddle Then
                spaceMiddle = tempMiddle.Count
            End If
        Next cch
        ' The three extra characters keep the longest name apart from the size that follows it.
        spaceMiddle = spaceMiddle + 3

        Dim rigaDaStampare As String
        Dim rigaBegin As String
        Dim rigaMiddle As String

        sfDialog.Filter = "File txt (*.txt)|*txt"
        If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' ".txt" is appended when the chosen name lacks it, and an existing file with that name
            ' is overwritten.
            FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".txt"), OpenMode.Output)

            For cch = 0 To lbFolder.Rows.Count - 1
                rigaMiddle = ""
                rigaBegin = ""
                'creo le spaziature
                If lbFolder.Rows(cch).Cells(0).Value.ToString.Count < spaceBegin Then
                    For spaceCrClrBg As Integer = 0 To spaceBegin - lbFolder.Rows(cch).Cells(0).Value.ToString.Count - 1
                        rigaBegin = rigaBegin + " "
                    Next spaceCrClrBg
                Else
                    rigaBegin = ""
                End If

                If lbFolder.Rows(cch).Cells(2).Value.ToString.Count < spaceMiddle Then
                    ' The loop runs from 0 to the difference inclusive, so it adds one space more
                    ' than the difference. With a widest name of "report.txt" (10), spaceMiddle is
                    ' 13 and "a.txt" (5) gets 9 spaces, so every name plus its padding takes 14
                    ' characters.
                    For spaceMiddleCount As Integer = 0 To spaceMiddle - (lbFolder.Rows(cch).Cells(2).Value.ToString.Count)
                        rigaMiddle = rigaMiddle & " "
                    Next spaceMiddleCount
                Else
                End If

                'creo le riga da stampare
                rigaDaStampare = rigaBegin & lbFolder.Rows(cch).Cells(0).Value & " :   " & lbFolder.Rows(cch).Cells(2).Value & rigaMiddle & lbFolder.Rows(cch).Cells(3).Value & "    " & lbFolder.Rows(cch).Cells(4).Value

                PrintLine(1, rigaDaStampare)
            Next cch
            ' firma is written after the last row, and then the file is closed.
            PrintLine(1, firma)
            FileClose(1)
        End If
    End Sub

    ''' <summary>
    ''' Writes a one-level tree: the folder path, two connector lines, then one "|-- name" line per
    ''' grid row in grid order, with folder rows listed like files. Nothing is written when no
    ''' folder is chosen.
    ''' </summary>
    Private Sub TreeStructuredTxtFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeStructuredTxtFileToolStripMenuItem.Click
        If percorsoFolder <> "" Then
            Dim cch As Integer
            Dim rigaDaStampare As String

            ' Because this string contains vbCrLf, a single PrintLine writes two "|" lines.
            Dim rigaDaStampare2 As String = "     |" & vbCrLf & "     |"

            sfDialog.Filter = "File txt (*.txt)|*txt"
            If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".txt"), OpenMode.Output)

                PrintLine(1, percorsoFolder)
                PrintLine(1, rigaDaStampare2)

                For cch = 0 To lbFolder.Rows.Count - 1
                    rigaDaStampare = "     |-- " & lbFolder.Rows(cch).Cells(2).Value
                    PrintLine(1, rigaDaStampare)
                Next cch

                PrintLine(1, firma)
                FileClose(1)
            End If
        Else
            MsgBox("Select a folder")
        End If
    End Sub

    ''' <summary>
    ''' Opens the Fonts folder under the path in the WINDIR environment variable; that variable must
    ''' be set, because ToString is called on its value.
    ''' </summary>
    Private Sub FontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontsToolStripMenuItem.Click
        Dim startPath As String = "WINDIR"
        Dim path As String = Environment.GetEnvironmentVariable(startPath).ToString & "\Fonts"
        Diagnostics.Process.Start(path)
    End Sub

    ''' <summary>
    ''' Each of the following handlers opens one folder from
    ''' My.Computer.FileSystem.SpecialDirectories in the shell, without changing percorsoFolder or
    ''' the grid.
    ''' </summary>
    Private Sub TempToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Temp
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub ProgramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramsToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Programs
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub ProgramFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramFilesToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub MyMusicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMusicToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.MyMusic
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub MyDocumentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyDocumentsToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub DesktopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesktopToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Desktop
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub CurrentUserApplicationDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentUserApplicationDataToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        Diagnostics.Process.Start(startPath)
    End Sub

    Private Sub AllUsersApplicationDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUsersApplicationDataToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData
        Diagnostics.Process.Start(startPath)
    End Sub

    ''' <summary>
    ''' Works like the Fonts handler but opens the WINDIR folder itself.
    ''' </summary>
    Private Sub WindowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsToolStripMenuItem.Click
        Dim startPath As String = "WINDIR"
        Dim path As String = Environment.GetEnvironmentVariable(startPath).ToString
        Diagnostics.Process.Start(path)
    End Sub

#End Region

#Region "codice Cartelle"
    Private Sub SelectedFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectedFolderToolStripMenuItem.Click
        Try
            ' An empty or unusable path makes Process.Start throw, and any such error is shown as
            ' "Select a folder".
            Diagnostics.Process.Start(percorsoFolder)
        Catch ex As Exception
            MsgBox("Select a folder")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the picked folder current: updates the label, empties the grid if it has rows, and
    ''' rebuilds it. An error while loading shows "Error", and percorsoFolder has already been
    ''' changed by then.
    ''' </summary>
    Private Sub SelectFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFolderToolStripMenuItem.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                percorsoFolder = fbDialog.SelectedPath
                lblFolder2.Text = "Folder: " & percorsoFolder
                If lbFolder.Rows.Count <> 0 Then
                    svuotaGriglia()
                End If
                ottieniStruttura()
            Catch
                MsgBox("Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' These shortcuts make a special folder current and call ottieniStruttura directly. Unlike
    ''' SelectFolder, they neither call svuotaGriglia nor update lblFolder2.
    ''' </summary>
    Private Sub DesktopToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesktopToolStripMenuItem1.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Desktop
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub DocumentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub MyPicturesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyPicturesToolStripMenuItem.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.MyPictures
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub MyMusicToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMusicToolStripMenuItem1.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.MyMusic
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub ProgramFilesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramFilesToolStripMenuItem1.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub ProgramsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramsToolStripMenuItem1.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Programs
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    Private Sub TempToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempToolStripMenuItem1.Click
        Dim startPath As String = My.Computer.FileSystem.SpecialDirectories.Temp
        percorsoFolder = startPath
        ottieniStruttura()
    End Sub

    ''' <summary>
    ''' The Fonts and Windows paths come from WINDIR rather than SpecialDirectories, so they need
    ''' that variable to be set.
    ''' </summary>
    Private Sub FontsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontsToolStripMenuItem1.Click
        Dim startPath As String = "WINDIR"
        Dim path As String = Environment.GetEnvironmentVariable(startPath).ToString & "\Fonts"
        percorsoFolder = path
        ottieniStruttura()
    End Sub

    Private Sub WindowsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsToolStripMenuItem1.Click
        Dim startPath As String = "WINDIR"
        Dim path As String = Environment.GetEnvironmentVariable(startPath).ToString
        percorsoFolder = path
        ottieniStruttura()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers in this region, this one only opens My Pictures in the shell and
    ''' leaves percorsoFolder unchanged.
    ''' </summary>
    Private Sub MyPicturesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyPicturesToolStripMenuItem1.Click
        Dim startpath As String = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Diagnostics.Process.Start(startpath)
    End Sub

#End Region

#Region "copiaImmagini"
    ''' <summary>
    ''' Copies images matching five patterns out of percorsoFolder through copiaFile and shows the
    ''' total of the counts it returns. The calls run in turn, so an exception in a later pattern
    ''' keeps the earlier copies and skips the count message. ottieniStruttura runs after the Try in
    ''' either case.
    ''' </summary>
    Private Sub CopyAllImagesToMyPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllImagesToMyPictureToolStripMenuItem.Click
        Try
            Dim nFileCopied As Integer = 0

            nFileCopied = copiaFile("*.jpg", percorsoFolder)
            nFileCopied = nFileCopied + copiaFile("*.gif", percorsoFolder)
            nFileCopied = nFileCopied + copiaFile("*.jpeg", percorsoFolder)
            nFileCopied = nFileCopied + copiaFile("*.png", percorsoFolder)
            nFileCopied = nFileCopied + copiaFile("*.bmp", percorsoFolder)

            MsgBox(nFileCopied & " files copied")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ottieniStruttura()
    End Sub

#End Region

#Region "spostaimmagini"
    ''' <summary>
    ''' Moves images matching the same five patterns into My Pictures through spostaFile and sums
    ''' the counts it returns. An exception stops the remaining patterns while earlier moves stay
    ''' done, and the grid is reloaded afterwards either way.
    ''' </summary>
    Private Sub MoveAllImagesToMyPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveAllImagesToMyPictureToolStripMenuItem.Click
        Try
            Dim nFileMoved As Integer = 0
            nFileMoved = spostaFile("*.jpg", percorsoFolder, My.Computer.FileSystem.SpecialDirectories.MyPictures)
            nFileMoved = nFileMoved + spostaFile("*.gif", percorsoFolder, My.Computer.FileSystem.SpecialDirectories.MyPictures)
            nFileMoved = nFileMoved + spostaFile("*.jpeg", percorsoFolder, My.Computer.FileSystem.SpecialDirectories.MyPictures)
            nFileMoved = nFileMoved + spostaFile("*.png", percorsoFolder, My.Computer.FileSystem.SpecialDirectories.MyPictures)
            nFileMoved = nFileMoved + spostaFile("*.bmp", percorsoFolder, My.Computer.FileSystem.SpecialDirectories.MyPictures)

            MsgBox(nFileMoved & " files moved")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ottieniStruttura()
    End Sub
    ''' <summary>
    ''' Works like the My Pictures move but targets the folder picked in fbDialog. Cancelling the
    ''' dialog does nothing, not even the reload.
    ''' </summary>
    Private Sub MoveAllImagesToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveAllImagesToToolStripMenuItem.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim nFileMoved As Integer = 0
                nFileMoved = spostaFile("*.jpg", percorsoFolder, fbDialog.SelectedPath)
                nFileMoved = nFileMoved + spostaFile("*.gif", percorsoFolder, fbDialog.SelectedPath)
                nFileMoved = nFileMoved + spostaFile("*.jpeg", percorsoFolder, fbDialog.SelectedPath)
                nFileMoved = nFileMoved + spostaFile("*.png", percorsoFolder, fbDialog.SelectedPath)
                nFileMoved = nFileMoved + spostaFile("*.bmp", percorsoFolder, fbDialog.SelectedPath)

                MsgBox(nFileMoved & " files moved")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ottieniStruttura()
        End If
    End Sub
#End Region

End Class
