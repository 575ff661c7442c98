Imports System.IO

Public Class frmRename

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Renames every checked file row of Form1's grid to the new name, with %i% replaced by a
    ''' running number from 1, plus the file's own extension (column 4). Folder rows are left alone.
    ''' Returns the number of renamed files.
    ''' </summary>
    Public Function rinominaFile() As Integer
        Dim nFile As Integer = 0
        For r As Integer = 0 To Form1.lbFolder.Rows.Count - 1
            If Form1.lbFolder.Rows(r).Cells(1).Value = True And Form1.lbFolder.Rows(r).Cells(4).Value <> "Folder" Then
                nFile += 1
                Dim nuovoNome As String = txtName.Text.Replace("%i%", CType(nFile, String)) & Form1.lbFolder.Rows(r).Cells(4).Value
                File.Move(Path.Combine(Form1.percorsoFolder, Form1.lbFolder.Rows(r).Cells(2).Value), Path.Combine(Form1.percorsoFolder, nuovoNome))
            End If
        Next r
        Form1.ottieniStruttura()
        Return nFile
    End Function

    Private Sub bRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRename.Click
        If txtName.Text = "" Then
            MsgBox("Write a new name")
            Exit Sub
        End If
        Try
            MsgBox(rinominaFile() & " file(s) renamed")
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub
End Class
