Imports System.IO

Partial Public Class Form1
    Inherits Form

    'funzione principale. Estrae la struttura dell'indirizzo indicato
    Public Function ottieniStruttura()
        Try
            Dim fileSubFolder() As String
            Dim fileFiltri As String

            Dim i As Integer
            Dim dirInfo As DirectoryInfo
            Dim results As String = ""
            Dim posizione As Integer

            'elimina tutte le righe della griglia prima di visualizzare la struttura della folder
            svuotaGriglia()

            fileSubFolder = Directory.GetFiles(percorsoFolder)
            dirInfo = New DirectoryInfo(percorsoFolder)

            Dim file As FileInfo
            'combobox file filter
            fileFiltri = "*.*"
            If cbFilter.Checked = True Then
                ' The combo text is used as the GetFiles search pattern, so it must be a wildcard
                ' pattern such as "*.txt".
                fileFiltri = txtFilter.Text
            Else
                fileFiltri = "*.*"
            End If

            For Each file In dirInfo.GetFiles(fileFiltri)

                ' The counter continues into the folder rows, so the id in column 0 is unique
                ' across the whole grid.
                i += 1
                'recupero le informazioni sul file corrente
                results = Math.Round(file.Length / 1024).ToString

                'popola la griglia file
                posizione = lbFolder.Rows.Add
                lbFolder.Rows(posizione).Cells(0).Value = i.ToString
                ' Every row starts with column 1 set to True.
                lbFolder.Rows(posizione).Cells(1).Value = True
                lbFolder.Rows(posizione).Cells(2).Value = file.Name
                'se la dimensione è >= 1 Gb viene colorata di giallo
                If results >= 1048576 Then
                    lbFolder.Rows(posizione).Cells(3).Style.BackColor = Color.Yellow
                End If
                lbFolder.Rows(posizione).Cells(3).Value = convertiBytes(results)
                lbFolder.Rows(posizione).Cells(4).Value = file.Extension
                lbFolder.Rows(posizione).Cells(5).Value = setPictureFile(file.Extension)
                lbFolder.Rows(posizione).Cells(6).Value = file.LastAccessTime
                lbFolder.Rows(posizione).Cells(7).Value = file.CreationTime
                lbFolder.Rows(posizione).Cells(8).Value = file.Attributes


            Next
            Dim subFolder As String
            fileSubFolder = Directory.GetDirectories(percorsoFolder)

            'aggiunge la subfolder esistente al momento dell'apertura del componente
            If cbShowFolder.Checked = True Then
                For Each subFolder In fileSubFolder
                    posizione = lbFolder.Rows.Add
                    i += 1
                    lbFolder.Rows(posizione).Cells(0).Value = i.ToString
                    lbFolder.Rows(posizione).Cells(1).Value = True
                    lbFolder.Rows(posizione).Cells(2).Value = getFolderName(subFolder)
                    ' The False argument counts only the files directly inside the subfolder, not
                    ' nested ones. Here the KB value is truncated with \, unlike the rounding used
                    ' for files. Each of the two calls rescans the folder.
                    If GetFolderSize(subFolder, False) \ 1024 >= 1048576 Then
                        lbFolder.Rows(posizione).Cells(3).Style.BackColor = Color.Yellow
                    End If
                    lbFolder.Rows(posizione).Cells(3).Value = convertiBytes(GetFolderSize(subFolder, False) \ 1024)
                    lbFolder.Rows(posizione).Cells(4).Value = "Folder"
                    ' Folder rows leave columns 6 to 8 empty, so the XML export writes empty dates
                    ' and attributes for them.
                    lbFolder.Rows(posizione).Cells(5).Value = My.Resources.small_folder
                Next
            End If
            'aggiunge la scritta su quanti file ci sono
            tsLabel.Text = "Northwind Labs - www.northwindlabs.example --- Item(s) in folder: " & i
        Catch ex As Exception
        End Try

        'svuota la combobox delle favorites folder
        lblFolder2.Items.Clear()
        lblFolder2.Text = percorsoFolder
        'crea la combobox del percorso parent della folder corrente
        For p As Integer = percorsoFolder.Length - 1 To Path.GetPathRoot(percorsoFolder).Length + 1 Step -1
            If percorsoFolder(p) = "\" Or percorsoFolder(p) = Path.DirectorySeparatorChar Then
                lblFolder2.Items.Add(percorsoFolder.Substring(0, p))
            End If
        Next

        'aggiunge gli elementi alla combobox. Se c'è una "\" esce dal
        'ciclo della for. Altrimenti esce senza considerare la "\" e 
        'aggiunge gli ultimi caratteri
        lblFolder2.Items.Add(percorsoFolder.Substring(0, Path.GetPathRoot(percorsoFolder).Length))

        ' A root such as "C:\" already ends in a backslash, so only longer paths get one appended.
        ' This keeps pFolder usable as a prefix for a child name.
        If percorsoFolder.Length > 3 Then
            pFolder = percorsoFolder & "\"
        Else
            pFolder = percorsoFolder
        End If

        Return Nothing

    End Function

    'calcola la dimensione di una cartella
    Public Function GetFolderSize(ByVal DirPath As String, Optional ByVal IncludeSubFolders As Boolean = True) As Long

        Dim TotalSize As Long = 0

        Dim dir_info As New DirectoryInfo(DirPath)

        Dim fi As FileInfo
        Dim di As DirectoryInfo
        Try
            For Each fi In dir_info.GetFiles()
                TotalSize += fi.Length
            Next

            If IncludeSubFolders Then
                For Each di In dir_info.GetDirectories()
                    ' A failure inside a subfolder is caught in that nested call, which returns
                    ' its partial sum, so sibling folders are still counted. The total is in
                    ' bytes.
                    TotalSize += GetFolderSize(di.FullName, True)
                Next
            End If
        Catch ex As Exception
        End Try
        Return TotalSize

    End Function

    'svuota la datagrid prima di aggiungere nuovi
    'record
    Public Function svuotaGriglia()
        lbFolder.Rows.Clear()
        ' The cleared grid is repainted now, before the folder scan that may take time.
        lbFolder.Update()
        Return Nothing
    End Function

    'estrae il nome della folder a partire dal percorso
    Public Function getFolderName(ByVal percorso As String)

        Dim pos As Integer
        Dim result As String = ""

        Try
            ' The scan starts at Length-2, so a trailing separator is never chosen. "\" and the
            ' system's own separator both count. "C:\Users\docs" gives "docs" and "/bin" gives
            ' "bin". Nothing is returned when the path holds no separator.
            For pos = percorso.Length - 2 To 0 Step -1
                If percorso(pos) = "\" Or percorso(pos) = Path.DirectorySeparatorChar Then
                    result = percorso.Substring(pos + 1, percorso.Length - pos - 1)
                    Return result
                End If
            Next

        Catch ex As Exception
        End Try

        Return Nothing
    End Function

    'funzione che copia i file con una determinata estensione
    'dalla cartella mostrata nella griglia verso la cartella di destinazione (My_pictures se non indicata)
    Public Function copiaFile(ByVal estensione As String, ByVal percorso As String, Optional ByVal folder As String = Nothing)

        Try
            If folder Is Nothing Then folder = My.Computer.FileSystem.SpecialDirectories.MyPictures
            'popola la lista filtrandola con l'estensione scelta
            Dim listaFile As String() = Directory.GetFiles(percorso, estensione)

            Dim item As Integer = 0
            Dim strItem As String

            For Each strItem In listaFile
                ' File.Copy does not overwrite here. A name already in the destination raises an error,
                ' which goes on to the caller. Files copied before the error stay copied.
                System.IO.File.Copy(strItem, folder + "\" + Path.GetFileName(strItem))
                item += 1
            Next

            Return item
        Catch ex As Exception
            Throw
        End Try
    End Function

    'uguale al metodo precedente, anche se
    'in questo caso il file viene tagliato, non copiato.
    Public Function spostaFile(ByVal estensione As String, ByVal percorsoOrigine As String, ByVal percorsoDestinazione As String)
        Dim strItem As String
        Dim listaFile As String()
        Dim item As Integer

        Try
            listaFile = Directory.GetFiles(percorsoOrigine, estensione)
            item = 0
            For Each strItem In listaFile
                ' A move stops at the first failure, which goes on to the caller, and the earlier
                ' moves stand. estensione is a search pattern such as "*.jpg".
                System.IO.File.Move(strItem, percorsoDestinazione & "\" & Path.GetFileName(strItem))
                item += 1
            Next

            Return item
        Catch ex As Exception
            Throw
        End Try
    End Function

    'memorizzo in memoriaDurataria le estensioni che possono ricorrere all'interno della folder
    Public Function parseExtension(ByVal estensioni As String)
        Dim i As Integer
        Dim indice As Integer = estensioni.Length - 1
        Dim strParse As String
        Dim listaEstensioni(10) As String
        Dim p As Integer
        i = 0
        strParse = ""
        While indice > 0
            For p = 0 To estensioni.Length - 1
                If estensioni(p) = ";" Then
                    strParse = estensioni.Substring(0, p)
                    estensioni.Remove(0, p)
                    listaEstensioni(i) = strParse
                    i += 1
                    strParse = ""
                End If
            Next

        End While

        Return Nothing
    End Function

    'metodo che a seconda dell'estensione ritorna la giusta immagine per visualizzare il tipo di file
    Public Function setPictureFile(ByVal estensione As String)

        Dim objBitmap As Bitmap

        ' A name with no matching case gets the generic icon. ".mp4" is grouped with audio.
        Select Case estensione
            'immagini
            Case ".jpg"
                objBitmap = My.Resources.picture
            Case ".gif"
                objBitmap = My.Resources.picture
            Case ".bmp"
                objBitmap = My.Resources.picture
            Case ".png"
                objBitmap = My.Resources.picture
            Case ".tiff"
                objBitmap = My.Resources.picture

                'vector
            Case ".svg"
                objBitmap = My.Resources.page_white_vector
            Case ".eps"
                objBitmap = My.Resources.page_white_vector
            Case ".ai"
                objBitmap = My.Resources.page_white_vector

                'music
            Case ".mp3"
                objBitmap = My.Resources.music
            Case ".wav"
                objBitmap = My.Resources.music
            Case ".wma"
                objBitmap = My.Resources.music
            Case ".ogg"
                objBitmap = My.Resources.music
            Case ".mp4"
                objBitmap = My.Resources.music

                'video
            Case ".avi"
                objBitmap = My.Resources.film
            Case ".mpg"
                objBitmap = My.Resources.film
            Case ".mpeg"
                objBitmap = My.Resources.film

                'document
            Case ".doc"
                objBitmap = My.Resources.page_word
            Case ".xls"
                objBitmap = My.Resources.page_white_excel
            Case ".dba"
                objBitmap = My.Resources.page_white_database
            Case ".pdf"
                objBitmap = My.Resources.page_white_acrobat
            Case ".txt"
                objBitmap = My.Resources.page_white_text
            Case ".rtf"
                objBitmap = My.Resources.page_white_text

                'compress
            Case ".zip"
                objBitmap = My.Resources.compress
            Case ".rar"
                objBitmap = My.Resources.compress
            Case ".7zp"
                objBitmap = My.Resources.compress
            Case ".ace"
                objBitmap = My.Resources.compress

                'dvd - cd
            Case ".iso"
                objBitmap = My.Resources.page_white_cd
            Case ".nrg"
                objBitmap = My.Resources.page_white_cd
            Case ".cue"
                objBitmap = My.Resources.page_white_cd

                'custom
            Case ".exe"
                objBitmap = My.Resources.application_xp
            Case ".lnk"
                objBitmap = My.Resources.link
            Case ".bat"
                objBitmap = My.Resources.application_xp_terminal
            Case ".deb"
                objBitmap = My.Resources.page_white_tux

                'source file
            Case ".swf"
                objBitmap = My.Resources.page_white_flash
            Case ".as"
                objBitmap = My.Resources.page_white_actionscript
            Case ".cpp"
                objBitmap = My.Resources.page_white_cplusplus
            Case ".c"
                objBitmap = My.Resources.page_white_c
            Case ".php"
                objBitmap = My.Resources.page_white_php
            Case ".html"
                objBitmap = My.Resources.page_white_code
            Case ".htm"
                objBitmap = My.Resources.page_white_code
            Case ".css"
                objBitmap = My.Resources.page_white_code
            Case ".xhtml"
                objBitmap = My.Resources.page_white_code
            Case ".xml"
                objBitmap = My.Resources.page_white_code
            Case ".asp"
                objBitmap = My.Resources.page_white_code
            Case ".aspx"
                objBitmap = My.Resources.page_white_code

                'java
            Case ".java"
                objBitmap = My.Resources.page_white_cup
            Case ".jar"
                objBitmap = My.Resources.page_white_cup
            Case ".jj"
                objBitmap = My.Resources.page_white_cup

            Case Else
                objBitmap = My.Resources.page_white_wrench
        End Select

        Return objBitmap
    End Function

    'torna alla cartella genitore
    Public Function gotoParentFolder(ByVal percorso As String)
        Dim result As String
        Dim indice As Integer
        Try
            ' The root test (index 2 for a drive root) comes before the separator test, so the
            ' root keeps its trailing separator. "C:\a\b" gives "C:\a", "C:\a" gives "C:\", and
            ' "C:\" returns itself; "/a" gives "/".
            For indice = percorso.Length - 1 To 0 Step -1
                If indice = Path.GetPathRoot(percorso).Length - 1 Then
                    result = percorso.Substring(0, indice + 1)
                    Return result
                End If
                If percorso(indice) = "\" Or percorso(indice) = Path.DirectorySeparatorChar Then
                    result = percorso.Substring(0, indice)
                    Return result
                End If
            Next


        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    'mette in forma leggibile i byte in formato Kb - Mb - Gb
    Public Function convertiBytes(ByVal kbytes As Integer)

        Dim result As String = ""
        If kbytes >= 1048576 Then
            result = Math.Round(kbytes / 1048576) & " Gb"
        Else
            If kbytes >= 1024 Then
                result = Math.Round(kbytes / 1024) & " Mb"
            Else
                result = Math.Round(kbytes) & " Kb"
            End If
        End If

        Return result
    End Function

    'in base al carattere d'inizio crea le cartelle e ci sposta il file
    Public Function alfabeticOrganization()
        Dim nomeNuovaCartella As String = ""
        Dim pathSorgente As String

        Dim j As Integer = 0
        Dim nomeFile As String = ""
        Dim pathDestinazione As String

        'individua ed esegue l'operazione di spostamento dal sorgente al percorso desiderato
        Dim i As Integer
        ' The rows come from the grid, not from the disk. A row's first character names its target
        ' folder, so "apple.txt" goes into "a\apple.txt". Folder rows pass the File.Exists test
        ' and are not moved. The return value counts rows, not moved files.
        For i = 0 To lbFolder.Rows.Count - 1
            nomeFile = lbFolder.Rows(i).Cells(2).Value.ToString
            nomeNuovaCartella = nomeFile.Chars(0)
            Dim di As New DirectoryInfo(percorsoFolder & "\" & nomeNuovaCartella)
            If di.Exists Then
                pathSorgente = percorsoFolder & "\" & nomeFile
                pathDestinazione = percorsoFolder & "\" & nomeNuovaCartella & "\" & nomeFile

                If File.Exists(pathSorgente) Then
                    File.Move(pathSorgente, pathDestinazione)
                End If
            Else
                'crea la nuova cartella perchè non esiste
                MkDir(percorsoFolder & "\" & nomeNuovaCartella)
                pathSorgente = percorsoFolder & "\" & nomeFile
                pathDestinazione = percorsoFolder & "\" & nomeNuovaCartella & "\" & nomeFile

                If File.Exists(pathSorgente) Then
                    File.Move(pathSorgente, pathDestinazione)
                End If
            End If
            j += 1
        Next
        ' The grid is rebuilt because the files it listed have been moved.
        ottieniStruttura()
        Return j
    End Function

    'funzioni allo startup del programma
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'load size data
        Me.Size = My.Settings.formSize
        Me.Text = "getFolder v2.5 by Northwind Labs"
        If My.Settings.showSubFolder Then
            cbShowFolder.Checked = True
        Else
            cbShowFolder.Checked = False
        End If

        'popola la combo dei filtri. Il Text è stato scelto dalla combo dei settings che 
        'definisce quali estensioni mostrare
        txtFilter.Enabled = False
        bApplyFilter.Enabled = False
        Dim filtriCompositi As String = My.Settings.filterExtension
        Dim filtriElementari() As String
        ' The setting holds one pattern per line, and each line becomes a filter choice. An empty
        ' line becomes an empty entry.
        filtriElementari = filtriCompositi.Split(New String() {vbNewLine, vbLf}, StringSplitOptions.None)
        Dim item As String
        For Each item In filtriElementari
            txtFilter.Items.Add(item)
        Next

        'popola la combobox dei drive
        Dim drives As String() = IO.Directory.GetLogicalDrives()
        Dim d As String
        For Each d In drives
            cbSelectDriver.Items.Add(d)
            cbOpenDriver.Items.Add(d)
        Next
        ' Selecting index 0 assumes GetLogicalDrives returned at least one drive.
        cbSelectDriver.SelectedIndex = 0
        cbOpenDriver.SelectedIndex = 0
        'aggiunge le cartelle ai preferiti dai settings
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName1)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName2)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName3)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName4)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName5)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName6)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName7)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName8)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName9)
        tbCBFavouritesFolder1.Items.Add(My.Settings.favName10)

        tbCBFavouritesFolder2.Items.Add(My.Settings.favName1)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName2)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName3)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName4)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName5)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName6)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName7)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName8)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName9)
        tbCBFavouritesFolder2.Items.Add(My.Settings.favName10)

        svuotaGriglia()

    End Sub

    'chiudi l'applicazione
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    'bottone chiudi
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

    'scrive il pratho nella clipboard
    Private Sub CopyPathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyPathToolStripMenuItem.Click
        ' Without the copy flag, the path is removed from the clipboard when the application
        ' exits.
        Clipboard.SetDataObject(percorsoFolder)
    End Sub

    Private Sub CSVFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSVFileToolStripMenuItem.Click
        frmExportToCSV.Show()
    End Sub

    Private Sub cbFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFilter.CheckedChanged
        ' The filter combo and its button are active only while the filter is checked, the same
        ' condition ottieniStruttura tests before using the pattern.
        If cbFilter.Checked = True Then
            txtFilter.Enabled = True
            bApplyFilter.Enabled = True

        Else
            txtFilter.Enabled = False
            bApplyFilter.Enabled = False
        End If
    End Sub

    Private Sub XMLFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XMLFileToolStripMenuItem.Click
        sfDialog.Filter = "File xml (*.xml)|*xml"
        Dim header As String = "<?xml version='1.0' encoding='UTF-8'?>" & ControlChars.NewLine & "<!-- " & " made with getFolder v1.1 by Northwind Labs " & " -->" & ControlChars.NewLine & "<!-- " & " www.northwindlabs.example info@northwindlabs.example " & "--> "
        Dim startFolder As String = "<folder path=" & Chr(34) & percorsoFolder & Chr(34) & ">"
        Dim endFolder As String = "</folder>"
        If sfDialog.ShowDialog() = DialogResult.OK Then
            ' ".xml" is appended when the chosen name lacks it. File number 1 must not be in use by
            ' another FileOpen while this runs.
            FileOpen(1, Utils.nomeConEstensione(sfDialog.FileName, ".xml"), OpenMode.Output)
            PrintLine(1, header)
            PrintLine(1, startFolder)
            For i As Integer = 0 To lbFolder.Rows.Count - 1
                Dim line As String = ""
                ' The size is the formatted grid text, such as "2 Mb", not a byte count. The dates
                ' use the grid's string conversion.
                line = line & "<file id=" & Chr(34) & lbFolder.Rows(i).Cells(0).Value & Chr(34) & ">" & ControlChars.NewLine & _
                "  <name>" & lbFolder.Rows(i).Cells(2).Value & "</name>" & ControlChars.NewLine & _
                "  <size>" & lbFolder.Rows(i).Cells(3).Value & "</size>" & ControlChars.NewLine & _
                "  <extension>" & lbFolder.Rows(i).Cells(4).Value & "</extension>" & ControlChars.NewLine & _
                "  <last_acc>" & lbFolder.Rows(i).Cells(6).Value & "</last_acc>" & ControlChars.NewLine & _
                "  <creation_time>" & lbFolder.Rows(i).Cells(7).Value & "</creation_time>" & ControlChars.NewLine & _
                "  <attributes>" & lbFolder.Rows(i).Cells(8).Value & "</attributes>" & ControlChars.NewLine & _
                "</file>"
                PrintLine(1, line)
            Next
            PrintLine(1, endFolder)
            FileClose(1)
        End If
    End Sub

End Class
