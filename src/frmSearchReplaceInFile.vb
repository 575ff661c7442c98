Imports System.IO

Public Class frmSearchReplaceInFile

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rewrites each top-level file of Form1's folder that holds the search text, with every
    ''' occurrence replaced. Returns the number of changed files.
    ''' </summary>
    Public Function sostituisciNeiFile() As Integer
        Dim nFile As Integer = 0
        For Each singoloFile As String In Directory.GetFiles(Form1.percorsoFolder)
            Dim testo As String = File.ReadAllText(singoloFile)
            If testo.Contains(txtSearch.Text) Then
                File.WriteAllText(singoloFile, testo.Replace(txtSearch.Text, txtReplace.Text))
                nFile += 1
            End If
        Next
        Return nFile
    End Function

    Private Sub bReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReplace.Click
        If txtSearch.Text = "" Then
            MsgBox("Write a text to search")
            Exit Sub
        End If
        Try
            MsgBox(sostituisciNeiFile() & " file(s) changed")
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub
End Class
