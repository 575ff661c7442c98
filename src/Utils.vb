' Helpers for a file-handling user interface: converting a kilobyte count to larger units, joining
' path pieces, adding an extension to a saved file name, quoting CSV fields, moving or deleting
' the files of one directory whose names match a regular expression, and picking an icon bitmap
' from a file extension. The only shared state is the read-only list of image patterns. The bulk
' move builds each destination path through joinDriveAndPath. The instance methods need a Utils
' object, while the Shared ones are called on the class.
Imports System.IO
Imports System.Drawing
Imports System.Text.RegularExpressions

Public Class Utils
    ''' <summary>
    ''' Chooses what operateOnFileByRegularExpression does with each matching file.
    ''' </summary>
    Public Enum OperationOnRegularExpression
        move
        delete
    End Enum

    ''' <summary>
    ''' The image patterns that the image jobs work on.
    ''' </summary>
    Public Shared ReadOnly estensioniImmagini As String() = {"*.jpg", "*.gif", "*.jpeg", "*.png", "*.bmp"}

    ''' <summary>
    ''' There is no declared return type, so the Int32 result comes back as an Object.
    ''' </summary>
    Public Function convertiBytes(ByVal kbytes As Int32, ByVal formatOfConversion As String)
        Dim result As Int32
        ' The unit names are compared case-sensitively, so "MB" or any other text leaves result at
        ' 0.
        Select Case formatOfConversion
            Case "Kb"
                result = kbytes
            Case "Mb"
                ' Math.Round rounds halves to the even neighbour: 3072 gives 3, 1536 (1.5) gives
                ' 2, and 2560 (2.5) also gives 2.
                result = Math.Round((kbytes / 1024))
            Case "Gb"
                ' Dividing twice turns kilobytes into gigabytes, so 1048576 gives 1.
                result = Math.Round((kbytes / 1024 / 1024))
        End Select
        Return result
    End Function
    Public Function joinDriveAndPath(ByVal drive As String, ByVal path As String) As String
        ' A backslash is always placed between the parts and every doubled backslash is then
        ' collapsed. For example, "C:\" and "dir" join to "C:\\dir", which becomes "C:\dir".
        Return String.Join("\", New String() {drive, path}).Replace("\\", "\")
    End Function
    ''' <summary>
    ''' The name chosen in a save dialog, with the extension (such as ".txt") added only when the
    ''' name does not already end with it.
    ''' </summary>
    Public Shared Function nomeConEstensione(ByVal nome As String, ByVal estensione As String) As String
        ' The match ignores case, so "report.TXT" with ".txt" is returned unchanged, while
        ' "report" becomes "report.txt".
        If nome.EndsWith(estensione, StringComparison.OrdinalIgnoreCase) Then Return nome
        Return nome & estensione
    End Function
    ''' <summary>
    ''' One CSV field: a value that holds the separator or a quote is put in quotes, with its own
    ''' quotes doubled, so it stays one column.
    ''' </summary>
    Public Shared Function campoCsv(ByVal valore As Object, ByVal separatore As String) As String
        ' Concatenating with "" turns Nothing into an empty string and any other value into its
        ' text.
        Dim testo As String = valore & ""
        ' An empty separator skips the separator test, so only an embedded quote can force
        ' quoting.
        If (separatore <> "" AndAlso testo.Contains(separatore)) Or testo.Contains("""") Then
            ' With separator ";", the value a;b becomes "a;b", and the value 5"x becomes "5""x".
            Return """" & testo.Replace("""", """""") & """"
        End If
        Return testo
    End Function
    ''' <summary>
    ''' it performs various processes on files that are matching a regular expression
    ''' </summary>
    ''' <param name="sourcePath">path where files are collapsed</param>
    ''' <param name="pattern">regular expression</param>
    ''' <param name="destinationPath">only for move operation</param>
    ''' <param name="operation">choices: move and delete</param>
    ''' <param name="removeSourceFiles">if operation is move and the source have to be deleted</param>
    ''' <returns>number of files matching regular expression, or failure value -1</returns>
    Public Function operateOnFileByRegularExpression(ByVal sourcePath As String, _
                                      ByVal pattern As String, _
                                      Optional ByVal destinationPath As String = "", _
                                      Optional ByVal operation As OperationOnRegularExpression = OperationOnRegularExpression.move, _
                                      Optional ByVal removeSourceFiles As Boolean = False) As Int32
        Try
            ' A missing source directory or an empty pattern returns -1 without touching any file.
            If (Directory.Exists(sourcePath) And pattern <> "") Then
                Dim numberOfFiles As Int32 = 0
                ' Only files directly inside sourcePath are listed, and subfolders are not
                ' searched.
                Dim files() As String = Directory.GetFiles(sourcePath)
                ' An invalid pattern throws here, and the Catch turns that into -1.
                Dim rg As New Regex(pattern)
                'loop through all files
                For Each s As String In files
                    Dim fileName As String = New FileInfo(s).Name
                    ' The regex is tested against the bare file name, not the full path, and
                    ' IsMatch succeeds on a match anywhere in the name.
                    If rg.IsMatch(fileName) Then
                        ' When destinationPath does not exist, a move silently skips the file and
                        ' it is not counted, so the result can be 0 even when names match.
                        If (operation = OperationOnRegularExpression.move And Directory.Exists(destinationPath)) Then
                            ' File.Copy is called without overwrite, so an existing file of the
                            ' same name at the destination throws. The Catch then returns -1, even
                            ' though earlier files may already have been copied or deleted.
                            File.Copy(s, joinDriveAndPath(destinationPath, fileName))
                            If removeSourceFiles Then
                                ' The source is removed only after its copy has succeeded, which
                                ' makes the operation a real move.
                                File.Delete(s)
                            End If
                            numberOfFiles += 1
                        End If
                        If operation = OperationOnRegularExpression.delete Then
                            File.Delete(s)
                            numberOfFiles += 1
                        End If
                    End If
                Next
                ' The count covers only the files actually copied or deleted.
                Return numberOfFiles
            Else
                Console.WriteLine("Verificare se le directory per copiare i file esistono")
                Return -1
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        Return -1
    End Function
    ''' <summary>
    ''' verifica l'estensione di un file
    ''' </summary>
    ''' <param name="estensione"> stringa che indica l'estensione</param>
    ''' <returns>la bitmap da assegnare ad un gridviewrow</returns>
    Public Function setPictureFile(ByVal estensione As String)
        ' Lowercasing makes ".JPG" and ".jpg" give the same icon. The extension must include its
        ' leading dot.
        Select Case estensione.ToLower
            Case ".jpg"
                Return My.Resources.picture
            Case ".gif"
                Return My.Resources.picture
            Case ".bmp"
                Return My.Resources.picture
            Case ".png"
                Return My.Resources.picture
            Case ".tiff"
                Return My.Resources.picture
            Case ".svg"
                Return My.Resources.page_white_vector
            Case ".eps"
                Return My.Resources.page_white_vector
            Case ".ai"
                Return My.Resources.page_white_vector

            Case ".mp3"
                Return My.Resources.music
            Case ".wav"
                Return My.Resources.music
            Case ".wma"
                Return My.Resources.music
            Case ".ogg"
                Return My.Resources.music
            Case ".mp4"
                Return My.Resources.music


            Case ".avi"
                Return My.Resources.film
            Case ".mpg"
                Return My.Resources.film
            Case ".mpeg"
                Return My.Resources.film
            Case ".mkv"
                Return My.Resources.film

            Case ".doc"
                Return My.Resources.page_word
            Case ".xls"
                Return My.Resources.page_white_excel
            Case ".dba"
                Return My.Resources.page_white_database
            Case ".pdf"
                Return My.Resources.page_white_acrobat
            Case ".txt"
                Return My.Resources.page_white_text
            Case ".rtf"
                Return My.Resources.page_white_text

            Case ".zip"
                Return My.Resources.compress
            Case ".rar"
                Return My.Resources.compress
            Case ".7zp"
                Return My.Resources.compress
            Case ".ace"
                Return My.Resources.compress

            Case ".iso"
                Return My.Resources.page_white_cd
            Case ".nrg"
                Return My.Resources.page_white_cd
            Case ".cue"
                Return My.Resources.page_white_cd

            Case ".exe"
                Return My.Resources.application_xp
            Case ".lnk"
                Return My.Resources.link
            Case ".bat"
                Return My.Resources.application_xp_terminal
            Case ".deb"
                Return My.Resources.page_white_tux

            Case ".swf"
                Return My.Resources.page_white_flash
            Case ".as"
                Return My.Resources.page_white_actionscript
            Case ".cpp"
                Return My.Resources.page_white_cplusplus
            Case ".c"
                Return My.Resources.page_white_c
            Case ".php"
                Return My.Resources.page_white_php
            Case ".html"
                Return My.Resources.page_white_code
            Case ".htm"
                Return My.Resources.page_white_code
            Case ".css"
                Return My.Resources.page_white_code
            Case ".xhtml"
                Return My.Resources.page_white_code
            Case ".xml"
                Return My.Resources.page_white_code
            Case ".asp"
                Return My.Resources.page_white_code
            Case ".aspx"
                Return My.Resources.page_white_code

            Case ".java"
                Return My.Resources.page_white_cup
            Case ".jar"
                Return My.Resources.page_white_cup
            Case ".jj"
                Return My.Resources.page_white_cup
            ' Any extension not listed, including an empty one, gets the generic page_white_wrench
            ' icon.
            Case Else
                Return My.Resources.page_white_wrench

        End Select
    End Function

End Class
