' Shows a table of how much space each drive has and uses, and can save that table as an HTML
' page. The Windows call GetDiskFreeSpaceEx supplies byte counts to GetFreeSpace and
' GetTotalSpace, which turn them into megabytes. getDisk walks the logical drives and fills
' dgvDisk with one row per readable drive, then adds a closing total row, and it colours the usage
' cell of nearly full drives. Loading the form and the refresh button both run getDisk, and the
' export button writes whatever rows the grid holds at that moment.
Imports System.IO
Public Class frmDiskInfo
    ''' <summary>
    ''' The three ByRef Long parameters receive 64-bit byte counts, and a nonzero return means the
    ''' query succeeded.
    ''' </summary>
    Private Declare Function GetDiskFreeSpaceEx Lib "kernel32" Alias "GetDiskFreeSpaceExA" (ByVal lpDirectoryName As String, _
                                               ByRef lpFreeBytesAvailableToCaller As Long, _
                                               ByRef lpTotalNumberOfBytes As Long, _
                                               ByRef lpTotalNumberOfFreeBytes As Long) As Integer


    Public Function GetFreeSpace(ByVal Drive As String) As Long
        Dim rtn As Long, BytesFree As Long
        Dim TotalBytes As Long, TotalFreeBytes As Long
        ' Only the last out-parameter, the disk's total free bytes, is used. A zero return becomes
        ' an exception, which getDisk catches.
        rtn = GetDiskFreeSpaceEx(Drive, TotalFreeBytes, TotalBytes, BytesFree)
        If rtn > 0 Then
            GetFreeSpace = BytesToMegabytes(BytesFree)
        Else
            Throw New Exception("Invalid or unreadable drive")
        End If
    End Function
    Public Function GetTotalSpace(ByVal Drive As String) As String
        Dim rtn As Long, BytesFree As Long
        Dim TotalBytes As Long, TotalFreeBytes As Long
        rtn = GetDiskFreeSpaceEx(Drive, TotalFreeBytes, TotalBytes, BytesFree)
        If rtn > 0 Then
            GetTotalSpace = BytesToMegabytes(TotalBytes)
        Else
            Throw New Exception("Invalid or unreadable drive")
        End If
    End Function
    ''' <summary>
    ''' Divides by 1024 twice, so 5368709120 bytes gives 5120. The two-decimal formatted string is
    ''' then converted back into the Long result.
    ''' </summary>
    Private Function BytesToMegabytes(ByVal Bytes As Long) As Long
        Dim dblBytes As Double
        dblBytes = Bytes / 1024 / 1024
        BytesToMegabytes = Format$(dblBytes, "###,###,##0.00")
    End Function
    ''' <summary>
    ''' Returns the share of a in b as text with a percent sign, so 30 and 120 give "25%". The /
    ''' operator divides as floating point, so fractional results keep their decimals.
    ''' </summary>
    Function percentuale(ByVal a As Integer, ByVal b As Integer)
        Try
            Return (a * 100 / b) & "%"

        Catch ex As Exception

        End Try
    End Function
    Public Function getDisk()
        Try
            Dim drive() As String = Directory.GetLogicalDrives
            Dim t As Integer = 0
            Dim tt As Integer = 0
            Dim uu As Integer = 0
            For Each drv As String In drive
                Try
                    ' Both sizes are read before the row is added. A drive whose query throws
                    ' therefore gets no row and adds nothing to the totals.
                    Dim pp As Integer = GetFreeSpace(drv)
                    Dim dd As Integer = GetTotalSpace(drv)
                    Dim dr As Integer = dgvDisk.Rows.Add
                    dgvDisk.Rows.Item(dr).Cells(0).Value = drv
                    dgvDisk.Rows.Item(dr).Cells(1).Value = percentuale(dd - pp, dd)
                    ' Marks drives that are at least 90% used, and widening to Long keeps the
                    ' products from overflowing Integer. With 100000 MB total and 8000 free,
                    ' 92000*100 = 9200000 is at least 9000000, so the cell turns red.
                    If CLng(dd - pp) * 100 >= CLng(dd) * 90 Then
                        dgvDisk.Rows.Item(dr).Cells(1).Style.BackColor = Color.Red
                        dgvDisk.Rows.Item(dr).Cells(1).Style.ForeColor = Color.Yellow
                    End If
                    dgvDisk.Rows.Item(dr).Cells(2).Value = dd & "MB"
                    dgvDisk.Rows.Item(dr).Cells(3).Value = dd - pp & "MB"
                    dgvDisk.Rows.Item(dr).Cells(4).Value = pp & "MB"
                    dr += 1
                    tt += dd
                    t += pp
                Catch ex As Exception

                End Try
            Next
            ' The total row leaves the percentage cell empty. Its used space is the summed size
            ' minus the summed free space.
            uu = tt - t
            Dim rr As Integer = dgvDisk.Rows.Add
            dgvDisk.Rows.Item(rr).Cells(0).Value = "Total:"
            dgvDisk.Rows.Item(rr).Cells(2).Value = tt & " Mb"
            dgvDisk.Rows.Item(rr).Cells(3).Value = uu & " Mb"
            dgvDisk.Rows.Item(rr).Cells(4).Value = t & " Mb"
        Catch ex As Exception

        End Try
    End Function
  
    Private Sub frmDiskInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            getDisk()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Clearing first keeps the grid from gaining a second set of drive rows and a second total
        ' row.
        dgvDisk.Rows.Clear()
        getDisk()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Dim body = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" + vbNewLine + "<head>" + vbNewLine + "<title>File list - made with getFolder 2.0 by Example Works</title>" + vbNewLine + "   <meta http-equiv=""generator"" content=""getFolder 2.0 - by Example Works (www.exampleworks.example)"" />" + vbNewLine + "</head>" + vbNewLine + "<body>"
        Dim endBody = "</body>" + vbNewLine + "</html>"
        Dim note = "<br><br><p>File list made with Example Works getFolder 2.0<br><a href=http://www.exampleworks.example>Example Works</a> - <a href=mailto:info@exampleworks.example>info@exampleworks.example</a><br>"
        Dim tableTYPE = "<table>"
        Dim tableEND, tableDefine As String
        tableEND = "</table>"
        tableDefine = "<tr>" + vbNewLine + "    <td>Disk</td><td>Disk size</td><td>Used space</td><td>Free space</td>" + vbNewLine + "</tr>" + vbNewLine
        Dim rowType = "    <tr>", rowEnd As String
        rowEnd = "    </tr>"
        sDialog1.Filter = "File html (*.html)|*html"

        If sDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' ".html" is appended when the chosen name lacks it.
            FileOpen(1, Utils.nomeConEstensione(sDialog1.FileName, ".html"), OpenMode.Output)
            PrintLine(1, body)
            PrintLine(1, tableTYPE)
            PrintLine(1, tableDefine)
            ' Writes one table row for each grid row, including the total row, with the disk,
            ' size, used and free cells. The percentage column is not exported.
            For i = 0 To dgvDisk.Rows.Count - 1
                PrintLine(1, rowType)
                Dim col = ""

                With dgvDisk
                    Dim d0 As String = "       <td>" & .Rows.Item(i).Cells(0).Value & "</td>" & vbNewLine
                    Dim d2 As String = "       <td>" & .Rows.Item(i).Cells(2).Value & "</td>" & vbNewLine
                    Dim d3 As String = "       <td>" & .Rows.Item(i).Cells(3).Value & "</td>" & vbNewLine
                    Dim d4 As String = "       <td>" & .Rows.Item(i).Cells(4).Value & "</td>" & vbNewLine
                    col = d0 & d2 & d3 & d4

                End With
                PrintLine(1, col)
                PrintLine(1, rowEnd)
            Next

            PrintLine(1, tableEND)
            PrintLine(1, note)
            PrintLine(1, endBody)

            ' File number 1 is fixed, so it has to be closed here before a later export can open
            ' it again.
            FileClose(1)
        End If


    End Sub

End Class
