' Handlers on Form1 that fill and change the lbFolder grid and respond to menu items, a link and
' the two favourites combo boxes. The creation-date filter and the first favourites box share
' percorsoFolder: the box sets it from one of ten favFolder settings and then calls
' ottieniStruttura, while the filter lists that folder's files. All of them assume one grid
' layout, with cell 1 holding the check flag that the reverse link flips and cell 2 the file name
' shown in the status text. Several handlers swallow every exception in an empty Catch.
Imports System.IO
Imports System.Drawing.Drawing2D


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'The creation date of each file is split into an array
    'and if the date is greater than the data written in the inputbox... this file is shown with the informations
    Private Sub FilterFilesOncreationTimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FilterFilesOncreationTimeToolStripMenuItem.Click

        Dim datainserita As String = InputBox("Data:")
        svuotaGriglia()
        Dim folder As New DirectoryInfo(percorsoFolder)
        Dim files As FileInfo()
        Dim file As FileInfo
        Dim data(1) As String
        Dim num As Integer
        Dim dimensione As String
        Dim row As Integer
        num = 0
        ' GetFiles with no arguments returns only the folder's top-level files, not files in
        ' subfolders.
        files = folder.GetFiles

        For Each file In files
            ' Only the text before the first space is kept, so the time of day is dropped and the
            ' test compares whole days: for an entered date D, a file created on D at 15:00 fails
            ' the strict greater-than test, while one created on D+1 passes.
            data = file.CreationTime.ToString.Split(" "c)
            ' The dates are compared by value, both read in the current culture's date format. Text
            ' that is no date, as from Cancel, shows every file.
            If Not IsDate(datainserita) OrElse CDate(data(0)) > CDate(datainserita) Then
                ' num counts only the rows shown, so column 0 numbers the filtered files 1, 2, 3
                ' with no gaps.
                num = num + 1
                ' Math.Round rounds halves to even by default, so 1536 bytes (1.5) shows as 2Kb,
                ' 2560 bytes (2.5) also shows as 2Kb, and files under 512 bytes show as 0Kb.
                dimensione = CStr(Math.Round(file.Length / 1024))
                row = lbFolder.Rows.Add
                lbFolder.Rows(row).Cells(0).Value = CStr(num)
                ' Every row the filter adds starts checked.
                lbFolder.Rows(row).Cells(1).Value = True
                lbFolder.Rows(row).Cells(2).Value = file.Name
                lbFolder.Rows(row).Cells(3).Value = dimensione & "Kb"
                lbFolder.Rows(row).Cells(4).Value = file.Extension
                lbFolder.Rows(row).Cells(5).Value = setPictureFile(file.Extension)
                lbFolder.Rows(row).Cells(6).Value = file.LastAccessTime
                lbFolder.Rows(row).Cells(7).Value = file.CreationTime
                lbFolder.Rows(row).Cells(8).Value = file.Attributes

            End If

        Next

    End Sub


    'CLICK IN DATAGRIDVIEW
    Private Sub lbFolder_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles lbFolder.CellContentClick

        Try
            ' If no row is current, the exception is caught and the status text keeps its previous
            ' value.
            tsSelectedObject.Text = "Selected object: " & lbFolder.Rows(lbFolder.CurrentRow.Index).Cells(2).Value
        Catch ex As Exception
        End Try


    End Sub


    Private Sub lbFolder_DragDrop(sender As Object, e As DragEventArgs) Handles lbFolder.DragDrop

    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs)
    End Sub

    Private Sub CompareFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompareFolderToolStripMenuItem.Click
        ' Show opens the form without blocking, so this form stays usable while it is open.
        frmCompareFolders.Show()
    End Sub

    Private Sub SearchAndReplaceInFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchAndReplaceInFilesToolStripMenuItem.Click
        My.Forms.frmSearchReplaceInFile.Show()
    End Sub

    Private Sub btnAddFolder_Click(sender As Object, e As EventArgs) Handles btnAddFolder.Click
        My.Forms.frmFavouriteFolder.Show()
    End Sub
    Private Sub lReverseCheck_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lReverseCheck.LinkClicked

        Dim i As Integer
        ' Every row is visited, so each row's check cell is inverted: checked rows become
        ' unchecked and unchecked rows become checked.
        For i = 0 To lbFolder.RowCount - 1

            If lbFolder.Rows(i).Cells(1).Value = False Then

                lbFolder.Rows(i).Cells(1).Value = True

            Else
                lbFolder.Rows(i).Cells(1).Value = False

            End If
        Next i


    End Sub

    Private Sub tbCBFavouritesFolder1_Click(sender As Object, e As EventArgs) Handles tbCBFavouritesFolder1.Click

    End Sub

    Private Sub tbCBFavouritesFolder2_Click(sender As Object, e As EventArgs) Handles tbCBFavouritesFolder2.Click

    End Sub

    Private Sub tbCBFavouritesFolder1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tbCBFavouritesFolder1.SelectedIndexChanged


        Dim percorso As String

        Try

            ' SelectedIndex 0 to 9 maps to favFolder1 to favFolder10; for any other index, such as
            ' -1 when nothing is selected, no case matches and percorso is left unassigned.
            Select Case tbCBFavouritesFolder1.SelectedIndex

                Case 0
                    percorso = My.Settings.favFolder1
                Case 1
                    percorso = My.Settings.favFolder2
                Case 2
                    percorso = My.Settings.favFolder3
                Case 3
                    percorso = My.Settings.favFolder4
                Case 4
                    percorso = My.Settings.favFolder5
                Case 5
                    percorso = My.Settings.favFolder6
                Case 6
                    percorso = My.Settings.favFolder7
                Case 7
                    percorso = My.Settings.favFolder8
                Case 8
                    percorso = My.Settings.favFolder9
                Case 9
                    percorso = My.Settings.favFolder10
            End Select

            percorsoFolder = percorso
            lblFolder2.Text = "Folder: " & percorsoFolder


            ' Rows are cleared only when the grid already holds some, before ottieniStruttura is
            ' called for the new folder.
            If lbFolder.Rows.Count <> 0 Then
                svuotaGriglia()
            End If

            ottieniStruttura()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub tbCBFavouritesFolder2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tbCBFavouritesFolder2.SelectedIndexChanged

        Dim percorso As String

        Try

            Select Case tbCBFavouritesFolder2.SelectedIndex

                Case 0
                    percorso = My.Settings.favFolder1
                Case 1
                    percorso = My.Settings.favFolder2
                Case 2
                    percorso = My.Settings.favFolder3
                Case 3
                    percorso = My.Settings.favFolder4
                Case 4
                    percorso = My.Settings.favFolder5
                Case 5
                    percorso = My.Settings.favFolder6
                Case 6
                    percorso = My.Settings.favFolder7
                Case 7
                    percorso = My.Settings.favFolder8
                Case 8
                    percorso = My.Settings.favFolder9
                Case 9
                    percorso = My.Settings.favFolder10
            End Select

            ' Process.Start is given the folder path and hands it to the shell rather than loading
            ' it into the grid, which is how this box differs from the first one; any failure to
            ' start is caught and ignored.
            Process.Start(percorso)

        Catch ex As Exception

        End Try
    End Sub

End Class
