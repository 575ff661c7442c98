Imports System.IO

Public Class frmResizePicture

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes every image of Form1's folder at the chosen width and height, in its own format and
    ''' under its own name, into destinazione. The originals stay as they are.
    ''' </summary>
    Public Function ridimensionaImmagini(ByVal destinazione As String) As Integer
        Dim nImmagini As Integer = 0
        For Each estensione As String In Utils.estensioniImmagini
            For Each singoloFile As String In Directory.GetFiles(Form1.percorsoFolder, estensione)
                Using originale As Image = Image.FromFile(singoloFile), ridotta As New Bitmap(originale, CInt(nWidth.Value), CInt(nHeight.Value))
                    ridotta.Save(Path.Combine(destinazione, Path.GetFileName(singoloFile)), originale.RawFormat)
                End Using
                nImmagini += 1
            Next
        Next
        Return nImmagini
    End Function

    Private Sub bResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bResize.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                MsgBox(ridimensionaImmagini(fbDialog.SelectedPath) & " image(s) resized")
            Catch ex As Exception
                MsgBox("Error")
            End Try
        End If
    End Sub
End Class
