Imports System.IO

Public Class frmSearchInFile

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists in lbResult the files at the top level of Form1's folder whose content holds the text.
    ''' </summary>
    Public Sub cercaNeiFile()
        ' Clearing comes before the empty check, so an empty search text leaves the list empty
        ' while lblCount keeps its old count.
        lbResult.Items.Clear()
        If txtSearch.Text = "" Then
            MsgBox("Write a text to search")
            Exit Sub
        End If

        For Each singoloFile As String In Directory.GetFiles(Form1.percorsoFolder)
            ' Contains is an ordinal, case-sensitive match; a file that cannot be read throws,
            ' which ends the search in bSearch_Click with the rows found so far kept and lblCount
            ' not updated.
            If File.ReadAllText(singoloFile).Contains(txtSearch.Text) Then
                lbResult.Items.Add(Path.GetFileName(singoloFile))
            End If
        Next
        lblCount.Text = lbResult.Items.Count & " file(s) found"
    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click
        Try
            cercaNeiFile()
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub
End Class
