' Lists the files of the folder in percorsoFolder that match a wildcard pattern and appends one
' grid row per file to lbFolder. Each row holds a running number, a ticked check value, the name,
' the size in KB, the extension, the picture from setPictureFile, the access and creation times,
' and the attributes. Existing rows are not cleared.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Devices
Imports System.Drawing

Imports getFolder.fileHelper
Imports System.ComponentModel.DefaultValueAttribute
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function filtraEstensioni(estensione As String)

        ' Any exception stops the listing with its message shown, and the rows added before it stay
        ' in the grid.
        Try

            Dim fi As FileInfo()
            Dim indiceFirst As Integer
            Dim di As DirectoryInfo
            Dim strFiles As String()

            strFiles = Directory.GetFiles(percorsoFolder)
            di = New DirectoryInfo(percorsoFolder)

            ' An empty pattern, or Nothing, which VB compares as equal to "", becomes "*.*", so
            ' every file is listed.
            If estensione = "" Then
                estensione = "*.*"
            End If

            ' Only the folder itself is searched, not its subfolders.
            fi = di.GetFiles(estensione)
            indiceFirst = 0

            Dim tf As String
            tf = ""

            For Each singoloFile In fi
                ' Numbering restarts at 1 on each call, whatever rows the grid already has.
                indiceFirst += 1

                ' Math.Round rounds halves to even, so 1536 bytes gives "2", 2560 bytes gives "2",
                ' and files up to 512 bytes show "0".
                tf = Convert.ToString(Math.Round(singoloFile.Length / 1024))

                ' Cells are set by position, so the grid's columns must be in this order.
                Dim rowIndex As Integer = lbFolder.Rows.Add()

                lbFolder.Rows(rowIndex).Cells(0).Value = indiceFirst.ToString
                lbFolder.Rows(rowIndex).Cells(1).Value = True
                lbFolder.Rows(rowIndex).Cells(2).Value = singoloFile.Name
                lbFolder.Rows(rowIndex).Cells(3).Value = tf & "Kb"
                lbFolder.Rows(rowIndex).Cells(4).Value = singoloFile.Extension
                lbFolder.Rows(rowIndex).Cells(5).Value = setPictureFile(singoloFile.Extension)
                lbFolder.Rows(rowIndex).Cells(6).Value = singoloFile.LastAccessTime
                lbFolder.Rows(rowIndex).Cells(7).Value = singoloFile.CreationTime
                lbFolder.Rows(rowIndex).Cells(8).Value = singoloFile.Attributes

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The function always returns Nothing, so callers get no result from it.
        Return Nothing
    End Function

End Class
