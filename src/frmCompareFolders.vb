Public Class frmCompareFolders

    ' Source folder
    Private leftFolderPath As String

    ' Compare folder
    Private rightFolderPath As String

    ' Files list
    Dim leftFolderFilelist As New List(Of FileObject)
    Dim rightFolderFilelist As New List(Of FileObject)

    Dim utils As New Utils

    ' Check sub folder
    Dim checkSubFolder As Boolean = False

    Private Sub frmCompareFolders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load source folder from left panel 
        If Not [String].IsNullOrEmpty(Form1.percorsoFolder) Then
            ' The left folder defaults to the path chosen in Form1. The right folder must be
            ' picked here.
            Me.leftFolderPath = Form1.percorsoFolder
            Me.txtLeftFolderPath.Text = Me.leftFolderPath
        End If
    End Sub


    '****************************************************************************
    '* Function Name: UpdateFolders                                             *
    '* Description: Fill datagrids with new values if new folders are selected  *
    '****************************************************************************
    Function UpdateFolders()
        ' The message appears only when both paths are empty. With one path set, the grids are
        ' cleared but stay empty, because filling needs both lists to have files.
        If [String].IsNullOrEmpty(Me.leftFolderPath) And [String].IsNullOrEmpty(Me.rightFolderPath) Then
            MsgBox("No folder selected")

        Else

            Try

                ' Remove all row before update
                Me.dgLeftFolder.Rows.Clear()
                Me.dgRightFolder.Rows.Clear()

                ' Get all files from left folder
                Me.leftFolderFilelist = Me.GetFilesInFolder(Me.leftFolderPath, Me.checkSubFolder)
                ' Get all files from right folder
                Me.rightFolderFilelist = Me.GetFilesInFolder(Me.rightFolderPath, Me.checkSubFolder)

                ' If filelist is valid
                If Me.leftFolderFilelist.Count > 0 And Me.rightFolderFilelist.Count > 0 Then

                    ' Put files found in left folder in first column ( dgLeftFolder )
                    For x As Integer = 0 To (Me.leftFolderFilelist.Count - 1)
                        ' Find if element exist in right folder
                        Dim fileInLeftFileList As FileObject = Me.leftFolderFilelist(x)
                        ' Files are matched by name only. Nothing is returned when the right
                        ' folder has no file with that name.
                        Dim fileInRightFileList As FileObject = (From rightF In Me.rightFolderFilelist Where rightF.getName() = fileInLeftFileList.getName() Select rightF).FirstOrDefault()
                        Dim leftRow = New DataGridViewRow
                        Dim rightRow = New DataGridViewRow

                        ' Create the cell
                        leftRow.CreateCells(Me.dgLeftFolder, fileInLeftFileList.getName(), fileInLeftFileList.getSize("Kb"), fileInLeftFileList.getFileVersion)
                        ' Empty right row for any missing file
                        rightRow.CreateCells(Me.dgLeftFolder, "", "", "")

                        ' Check if version exist in both folder
                        If fileInRightFileList IsNot Nothing Then

                            ' The comparison uses the same "Kb" value shown in the Size column, so
                            ' highlighting follows what is displayed.
                            If fileInLeftFileList.getSize("Kb") <> fileInRightFileList.getSize("Kb") Then
                                leftRow.Cells(1).Style.BackColor = Color.Yellow
                                rightRow.Cells(1).Style.BackColor = Color.Yellow
                            End If

                            If fileInLeftFileList.getFileVersion <> fileInRightFileList.getFileVersion Then
                                leftRow.Cells(2).Style.BackColor = Color.Yellow
                                rightRow.Cells(2).Style.BackColor = Color.Yellow
                            End If
                            rightRow.SetValues(fileInRightFileList.getName(), fileInRightFileList.getSize("Kb"), fileInRightFileList.getFileVersion())

                        Else
                            ' Missing file in right folder
                            ' Set a different color for missing or different value
                            leftRow.DefaultCellStyle.BackColor = Color.Green
                            rightRow.DefaultCellStyle.BackColor = Color.Red
                            rightRow.SetValues("", "", "")

                        End If

                        ' Each pass adds one row to both grids. Row r of the left grid must always
                        ' pair with row r of the right grid, because the scroll sync and the CSV
                        ' export index both grids with the same r.
                        Me.dgLeftFolder.Rows.Add(leftRow)
                        Me.dgRightFolder.Rows.Add(rightRow)

                    Next

                    ' Put files found in right folder in second column ( dgRightFolder ) only missing files from right
                    Dim fileNames As List(Of String) = New List(Of String)

                    fileNames = (From leftFile In Me.leftFolderFilelist Select leftFile.getName()).ToList
                    Dim rightFiles As List(Of FileObject)
                    ' Right-only files are appended after all left files, so they always appear at
                    ' the bottom, below every left-folder row.
                    rightFiles = (From rightFile In Me.rightFolderFilelist Where Not fileNames.Contains(rightFile.getName()) Select rightFile).ToList

                    For Each rf In rightFiles
                        Dim leftRow = New DataGridViewRow
                        Dim rightRow = New DataGridViewRow
                        ' Set right row with missing file color
                        leftRow.CreateCells(Me.dgLeftFolder, rf.getName(), rf.getSize("Kb"), rf.getFileVersion)
                        leftRow.DefaultCellStyle.BackColor = Color.Green
                        ' Names are swapped here: leftRow holds the right file and goes into
                        ' dgRightFolder, while rightRow is the blank placeholder for dgLeftFolder.
                        ' Green marks the side that has the file and red marks the side that lacks
                        ' it.
                        Me.dgRightFolder.Rows.Add(leftRow)

                        ' create a blank row in left datagrid
                        rightRow.CreateCells(Me.dgLeftFolder, "", "", "")
                        rightRow.DefaultCellStyle.BackColor = Color.Red
                        Me.dgLeftFolder.Rows.Add(rightRow)
                    Next

                End If

            Catch ex As Exception
                ' Errors go only to the console, so the grids may stay partly filled.
                Console.WriteLine(ex.ToString)
            End Try

        End If

    End Function


    ''' <summary>
    ''' This lists only the top-level files of folderPath. It returns an empty list when the folder
    ''' does not exist, and the files read so far, after showing the error, when listing throws.
    ''' </summary>
    Function GetFilesInFolder(folderPath, checkSubFolders)

        Dim filesQueue As New Queue(Of String)
        Dim result As New List(Of FileObject)
        Try
            If IO.Directory.Exists(folderPath) Then

                For Each File As String In IO.Directory.GetFiles(folderPath)
                    Dim info As New FileObject(File)
                    result.Add(info)
                Next

            Else
                Console.WriteLine("Invalid file path")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return result


    End Function


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        UpdateFolders()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnOpenLeftFolder_Click(sender As Object, e As EventArgs) Handles btnOpenLeftFolder.Click
        If Me.fbDialog.ShowDialog() = DialogResult.OK Then
            Me.txtLeftFolderPath.Text = Me.fbDialog.SelectedPath
            Me.leftFolderPath = Me.fbDialog.SelectedPath
        End If
    End Sub

    Private Sub btnSendRightToLeft_Click(sender As Object, e As EventArgs) Handles btnSendRightToLeft.Click
        If Me.dgRightFolder.SelectedRows.Count > 0 Then
            Try
                ' The paths come from the text boxes, not from the folder fields. The copy replaces
                ' a file of that name in the target, so a differing file is synced. An error is
                ' shown, and the grids are refreshed anyway.
                IO.File.Copy(Me.utils.joinDriveAndPath(Me.txtRightFolderPath.Text, Me.dgRightFolder.SelectedRows(0).Cells(0).Value), Me.utils.joinDriveAndPath(Me.txtLeftFolderPath.Text, Me.dgRightFolder.SelectedRows(0).Cells(0).Value), True)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        UpdateFolders()
    End Sub

    Private Sub btnOpenRightFolder_Click(sender As Object, e As EventArgs) Handles btnOpenRightFolder.Click
        If Me.fbDialog.ShowDialog() = DialogResult.OK Then
            Me.txtRightFolderPath.Text = Me.fbDialog.SelectedPath
            Me.rightFolderPath = Me.fbDialog.SelectedPath
        End If
    End Sub

    Private Sub btnSendLeftToRight_Click(sender As Object, e As EventArgs) Handles btnSendLeftToRight.Click
        If Me.dgLeftFolder.SelectedRows.Count > 0 Then
            Try

                ' Same rules as the right-to-left copy, in the other direction.
                IO.File.Copy(Me.utils.joinDriveAndPath(Me.txtLeftFolderPath.Text, Me.dgLeftFolder.SelectedRows(0).Cells(0).Value), Me.utils.joinDriveAndPath(Me.txtRightFolderPath.Text, Me.dgLeftFolder.SelectedRows(0).Cells(0).Value), True)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        UpdateFolders()
    End Sub

    ' Set scrool left datagrid
    Private Sub dgLeftFolder_Scroll(sender As Object, e As ScrollEventArgs) Handles dgLeftFolder.Scroll
        ' Row indices line up only because both grids always hold the same number of rows.
        Me.dgRightFolder.FirstDisplayedScrollingRowIndex = Me.dgLeftFolder.FirstDisplayedScrollingRowIndex
        Me.dgRightFolder.HorizontalScrollingOffset = Me.dgLeftFolder.HorizontalScrollingOffset
    End Sub


    Private Sub dgRightFolder_Scroll(sender As Object, e As ScrollEventArgs) Handles dgRightFolder.Scroll
        Me.dgLeftFolder.FirstDisplayedScrollingRowIndex = Me.dgRightFolder.FirstDisplayedScrollingRowIndex
        Me.dgLeftFolder.HorizontalScrollingOffset = Me.dgRightFolder.HorizontalScrollingOffset
    End Sub

    Private Sub btnExportCsv_Click(sender As Object, e As EventArgs) Handles btnExportCsv.Click
        ' Export to csv the content of datagrids
        If Me.dgLeftFolder.Rows.Count > 0 Then
            Me.sDialog.Filter = "File CSV (*.csv)|*.csv"
            If Me.sDialog.ShowDialog() = DialogResult.OK Then
                Dim leftPath As String = txtLeftFolderPath.Text
                Dim rightPath As String = txtRightFolderPath.Text
                ' The extension is appended when the user leaves it off, so "report" is saved as
                ' "report.csv".
                Dim csvFileName As String = Utils.nomeConEstensione(Me.sDialog.FileName, ".csv")
                FileOpen(1, csvFileName, OpenMode.Output)
                ' The header puts each folder path above its group of three columns. For example,
                ' "C:\A,,,C:\B,," gives six fields.
                Dim rr As String = Utils.campoCsv(leftPath, ",") & ",,," & Utils.campoCsv(rightPath, ",") & ",," & vbNewLine
                rr = rr & "Name,Size,Version,Name,Size,Version" & vbNewLine
                Dim row As String = ""
                Try

                    For r As Integer = 0 To Me.dgLeftFolder.Rows.Count - 1
                        ' if version is empty set as blank
                        Dim leftVersion As String = ""
                        ' A Nothing value counts as empty here, so missing versions are written as
                        ' blank fields.
                        If [String].IsNullOrEmpty(Me.dgLeftFolder.Rows(r).Cells(2).Value) Then
                            leftVersion = ""
                        Else
                            leftVersion = Me.dgLeftFolder.Rows(r).Cells(2).Value.ToString
                        End If

                        Dim rightVersion As String = ""
                        ' This reads the right grid at the same index r, which relies on the
                        ' paired row counts.
                        If [String].IsNullOrEmpty(Me.dgRightFolder.Rows(r).Cells(2).Value) Then
                            rightVersion = ""
                        Else
                            rightVersion = Me.dgRightFolder.Rows(r).Cells(2).Value.ToString
                        End If
                        ' A name or version that holds a comma is written in quotes.
                        Dim leftText = Utils.campoCsv(Me.dgLeftFolder.Rows(r).Cells(0).Value.ToString, ",") + "," + Me.dgLeftFolder.Rows(r).Cells(1).Value.ToString + "," + Utils.campoCsv(leftVersion, ",")
                        Dim rightText = Utils.campoCsv(Me.dgRightFolder.Rows(r).Cells(0).Value.ToString, ",") + "," + Me.dgRightFolder.Rows(r).Cells(1).Value.ToString + "," + Utils.campoCsv(rightVersion, ",")
                        Dim columns = leftText + "," + rightText + vbNewLine
                        row += columns
                    Next

                    ' The whole file is built in memory and written once. PrintLine adds one more
                    ' line break at the end.
                    PrintLine(1, rr + row)

                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try


                ' FileClose sits outside the Try, so file number 1 is released even after a caught
                ' row error.
                FileClose(1)
            End If
        End If
    End Sub
End Class
