Public Class frmExportToCSV



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Dim sChar As String
        Dim tempStr As String
        Dim pathStr As String
        sfDialog.Filter = "File csv (*.csv)|*csv"

        If sfDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            sChar = txtChar.Text
            pathStr = ""
            FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".csv"), OpenMode.Output)

            tempStr = ""
            ' Writes one line per grid row. Checkbox order sets column order, and each checkbox
            ' reads a fixed grid cell index. A value that holds the separator is written in quotes.
            For i = 0 To Form1.lbFolder.Rows.Count - 1
                tempStr = ""
                ' The id column comes first, so it starts the line instead of appending.
                If cb1.Checked Then tempStr = Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(0).Value, sChar) & sChar
                If cb2.Checked Then
                    If cbPath.Checked = True Then
                        ' Avoids a doubled separator when the folder path already ends with one.
                        If Form1.percorsoFolder.EndsWith(IO.Path.DirectorySeparatorChar) Then
                            pathStr = Utils.campoCsv(Form1.percorsoFolder & Form1.lbFolder.Rows(i).Cells(2).Value, sChar) & sChar
                        Else
                            pathStr = Utils.campoCsv(Form1.percorsoFolder & IO.Path.DirectorySeparatorChar & Form1.lbFolder.Rows(i).Cells(2).Value, sChar) & sChar
                        End If
                    Else
                        pathStr = Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(2).Value, sChar) & sChar
                    End If
                    tempStr = tempStr & pathStr

                End If
                If cb3.Checked Then tempStr = tempStr & Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(3).Value, sChar) & sChar
                If cb4.Checked Then tempStr = tempStr & Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(4).Value, sChar) & sChar
                If cb5.Checked Then tempStr = tempStr & Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(6).Value, sChar) & sChar
                If cb6.Checked Then tempStr = tempStr & Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(7).Value, sChar) & sChar
                If cb7.Checked Then tempStr = tempStr & Utils.campoCsv(Form1.lbFolder.Rows(i).Cells(8).Value, sChar) & sChar

                ' Drops the trailing separator, so with ";" the line "12;a.txt;" becomes
                ' "12;a.txt". An empty separator leaves the line as it is.
                If sChar <> "" AndAlso tempStr.EndsWith(sChar) Then tempStr = tempStr.Remove(tempStr.Length - sChar.Length, sChar.Length)

                PrintLine(1, tempStr)
            Next i

            ' File number 1 must match FileOpen above.
            FileClose(1)
        End If


    End Sub
End Class
