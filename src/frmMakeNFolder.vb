''' <summary>
''' Creates a batch of folders under the path held in Form1.percorsoFolder. Each folder's name comes
''' from the txtString template, with its tokens replaced by the counter and parts of today's date.
''' After the loop, Form1.ottieniStruttura is asked to refresh the structure. Any exception opens
''' frmSendErr with the exception text for reporting.
''' </summary>
Public Class frmMakeNFolder

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    Private Sub bCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCreate.Click
        Dim percorso As String = Form1.percorsoFolder
        Dim i As Integer = 1
        ' Date parts are not zero-padded, so month 3 yields "3" rather than "03" in both the %d%
        ' and %dd% forms.
        Dim sData As String = Date.Now.Year.ToString() + "-" + Date.Now.Month.ToString() + "-" + Date.Now.Day.ToString()
        Dim sdData As String = Date.Now.Day.ToString() + "-" + Date.Now.Month.ToString() + "-" + Date.Now.Year.ToString()
        Dim nomeCartella As String
        Try


            ' The counter runs from 1 to nUpDown.Value inclusive, so a value of 3 makes folders
            ' for %i% = 1, 2 and 3.
            While (i <= nUpDown.Value)
                nomeCartella = txtString.Text
                nomeCartella = nomeCartella.Replace("%i%", CType(i, String))
                nomeCartella = nomeCartella.Replace("%d%", sData)
                nomeCartella = nomeCartella.Replace("%dd%", sdData)
                nomeCartella = nomeCartella.Replace("%m%", Date.Now.Month.ToString())
                nomeCartella = nomeCartella.Replace("%y%", Date.Now.Year.ToString())
                nomeCartella = nomeCartella.Replace("%day%", Date.Now.Day.ToString())
                ' Adds a backslash only when the path lacks one, so the name never follows a
                ' doubled separator.
                If (percorso.Last() = "\") Then
                    ' If MkDir throws partway, the loop stops and the folders already made stay on
                    ' disk.
                    MkDir(percorso & nomeCartella)
                Else
                    MkDir(percorso & "\" & nomeCartella)
                End If

                i = i + 1
            End While
            Form1.ottieniStruttura()


        Catch ex As Exception
            frmSendErr.Show()
            frmSendErr.txtErr.Text = ex.ToString()
        End Try


    End Sub
End Class
