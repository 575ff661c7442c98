' Captures one file's metadata once, at construction, and serves it through read-only getters, so
' later changes to the file are not reflected. Times and attributes are kept as text, the icon is
' chosen from the extension through a Utils helper, and the size stays in bytes until getSize
' scales it.
Imports System.IO

Public Class FileObject
    Private path As String = ""
    Private size As Long = 0
    Private name As String = ""
    Private extension As String = ""
    Private icon As Drawing.Bitmap
    Private lastAccessTime As String = ""
    Private lastWriteTime As String = ""
    Private creationTime As String = ""
    Private attributes As String = ""
    Private fileVersion As String = ""
    Private fileDescription As String = ""
    Private fileUtils As New Utils()

    ''' <summary>
    ''' FileInfo.Length and GetVersionInfo both need an existing file, so a missing path makes
    ''' construction throw.
    ''' </summary>
    Public Sub New(filePath As String)
        Dim file As New FileInfo(filePath)
        Dim fileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(filePath)
        Me.path = filePath
        Me.size = file.Length
        ' Name and Extension resolve to the private fields because Visual Basic names are
        ' case-insensitive.
        Name = file.Name
        Me.Extension = file.Extension
        Me.icon = fileUtils.setPictureFile(Me.Extension)
        ' Date values become text here, formatted by the current culture.
        Me.lastAccessTime = file.LastAccessTime
        Me.creationTime = file.CreationTime
        Me.lastWriteTime = file.LastWriteTime
        Me.attributes = file.Attributes
        Me.fileVersion = fileVersionInfo.FileVersion
        Me.fileDescription = fileVersionInfo.FileDescription

    End Sub


    Public Function getPath() As String
        Return Me.path
    End Function
    ''' <summary>
    ''' Divides the byte count by the unit's power of 1024, and the Integer result rounds with ties
    ''' to even: 1536 bytes as "Kb" is 1.5, stored as 2, while 2560 bytes is 2.5, also stored as 2.
    ''' Unit names match case-sensitively, so "kb" returns raw bytes.
    ''' </summary>
    Public Function getSize(Optional ByVal format As String = "Kb") As Integer
        Dim dimension As Integer

        Select Case format
            Case "Kb"

                dimension = (Me.size / 1024)
            Case "Mb"

                dimension = (Me.size / (1024 * 1024))
            Case "Gb"

                dimension = (Me.size / (1024 * 1024 * 1024))
            Case "Tb"

                dimension = (Me.size / (1024 ^ 4))
            Case "Pb"

                dimension = (Me.size / (1024 ^ 5))
            Case "Eb"

                dimension = (Me.size / (1024 ^ 6))

            Case Else
                dimension = Me.size

        End Select
        Return dimension
    End Function
    Public Function getName() As String
        Return name
    End Function
    Public Function getExtension() As String
        Return extension
    End Function
    Public Function getIcon() As Drawing.Bitmap
        Return icon
    End Function
    Public Function getLastAccessTime() As String
        Return lastAccessTime
    End Function
    Public Function getLastWriteTime() As String
        Return lastWriteTime
    End Function
    Public Function getCreationTime() As String
        Return creationTime
    End Function
    Public Function getAttributes() As String
        Return attributes
    End Function
    Public Function getFileVersion() As String
        Return fileVersion
    End Function
    Public Function getFileDescription() As String
        Return fileDescription
    End Function
    ''' <summary>
    ''' "C:\Temp\a.txt" gives "a.txt"; a path with no backslash, such as "C:", gets two literal
    ''' backslashes appended, "C:\\".
    ''' </summary>
    Public Function getFileFolderName()

        Dim path_lst() = getPath().Split("\")
        If path_lst.Length > 1 Then
            Return path_lst(path_lst.Length - 1)
        Else
            Return path_lst(0) + "\\"

        End If


    End Function

    ''' <summary>
    ''' Size is reported in raw bytes here, not through getSize.
    ''' </summary>
    Public Function GetInfoFileToString() As String
        Return String.Format("FileName: {0}, FilePath: {1}, FileSize: {2}, FileVersion: {3}, CreationTime: {4}, LastAccessTime: {5}", Name, Me.path, Me.size, Me.fileVersion, Me.creationTime, Me.lastAccessTime)
    End Function
End Class
