Imports System.IO
Imports System.Drawing.Imaging

Public Class frmImageConverter

    Private formati As New Dictionary(Of String, ImageFormat) From {{"jpg", ImageFormat.Jpeg}, {"png", ImageFormat.Png}, {"bmp", ImageFormat.Bmp}, {"gif", ImageFormat.Gif}, {"tiff", ImageFormat.Tiff}}

    Private Sub frmImageConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbFormat.SelectedIndex = 0
    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves each image of Form1's folder that is not already in the chosen format beside it, under
    ''' the same name with the new extension, and reloads Form1's grid.
    ''' </summary>
    Public Function convertiImmagini() As Integer
        Dim nImmagini As Integer = 0
        Dim formato As ImageFormat = formati(cbFormat.Text)
        For Each estensione As String In Utils.estensioniImmagini
            For Each singoloFile As String In Directory.GetFiles(Form1.percorsoFolder, estensione)
                Using originale As Image = Image.FromFile(singoloFile)
                    If Not originale.RawFormat.Equals(formato) Then
                        ' A full-colour copy, since libgdiplus cannot write a palette image as TIFF.
                        Using copia As New Bitmap(originale)
                            copia.Save(Path.ChangeExtension(singoloFile, cbFormat.Text), formato)
                        End Using
                        nImmagini += 1
                    End If
                End Using
            Next
        Next
        Form1.ottieniStruttura()
        Return nImmagini
    End Function

    Private Sub bConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bConvert.Click
        Try
            MsgBox(convertiImmagini() & " image(s) converted")
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub
End Class
