' Writes the folder tree under Form1.percorsoFolder into the rtfTree rich text box and lets the
' user save it as an RTF file. Button1 clears the box, writes the root path and starts
' PrintDirTree at level 0. PrintDirTree then recurses into each subfolder until it reaches
' maxLevel. The trackbar handlers keep the shared maxLevel field in step with the slider, so the
' depth is read when the tree is built, not when the slider moves.
Imports System.IO

Public Class frmShowTree

    ' Set our variable.
    Dim maxLevel As Integer = 0

    ''' <summary>
    ''' Each call lists the files in dir and then its subfolders, indented by level*2+1 tabs (level
    ''' 0 gives 1 tab, level 1 gives 3).
    ''' </summary>
    Public Sub PrintDirTree(ByVal dir As String, ByVal showfiles As Boolean, ByVal level As Integer)
        Dim d As New DirectoryInfo(dir)
        Dim file As FileInfo
        Dim strTabs As String = ""
        Dim m, s As String

        ' Handle no permissions
        Try
            '' Add files if showfiles is True
            If showfiles = True Then
                ' An empty folder still produces one placeholder line, so the indentation shows
                ' the folder was visited.
                If d.GetFiles("*.*").Length = 0 Then      '--- checks if there are NO files ---'
                    rtfTree.AppendText(New String(ControlChars.Tab, level * 2 + 1) _
                      & "*** No files in folder ***" & vbCrLf)
                Else
                    'add files for this parent node. '--- checks if there ARE files ---'
                    For Each file In d.GetFiles()

                        strTabs = New String(ControlChars.Tab, level * 2 + 1)
                        strTabs = strTabs & file.Name
                        rtfTree.AppendText(strTabs & vbCrLf)
                    Next
                End If
            End If

            '' Add folders.
            For Each m In Directory.GetDirectories(dir)

                ' The folder is written as its full path, not relative to the root.
                rtfTree.AppendText(New String(ControlChars.Tab, level * 2 + 1) & m & vbCrLf)
                ' At maxLevel a folder is listed but not entered. For example, maxLevel 0 shows
                ' only the root's files and its immediate subfolders.
                If level = maxLevel Then
                    Continue For
                End If

                s = m
                m = m.Remove(0, dir.Length)

                ' Subfolders always list their files because True is passed here. Each call has
                ' its own Try, so a failure inside a child folder does not stop its siblings.
                PrintDirTree(s, True, level + 1)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmShowTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        maxLevel = TrackBar1.Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        rtfTree.Clear()
        rtfTree.AppendText(Form1.percorsoFolder & vbCrLf)
        PrintDirTree(Form1.percorsoFolder, True, 0)
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        maxLevel = TrackBar1.Value
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSaveTree.Click
        sDialog.Filter = "Rich Text File (*.rtf)|*.rtf"
        If sDialog.ShowDialog = Windows.Forms.DialogResult.OK Then ' Here we open the save dialog
            ' SaveFile with only a path writes rich text format, which matches the .rtf filter.
            rtfTree.SaveFile(sDialog.FileName) ' We just save the file into whatever place he selected
        End If
    End Sub
End Class
