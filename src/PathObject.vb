' Holds a current path plus back and forward navigation stacks, and derives other forms of the
' path by splitting on backslashes. Callers push to the stacks themselves and should check the
' counts before popping, since popping an empty Stack throws.
Imports System.Windows.Forms


Public Class PathObject
    Dim path As String
    Dim historyPath As New Stack
    Dim forwardPath As New Stack


    Sub New(s As String)
        path = s
    End Sub

#Region "getter and setter"
    Public Function getPath()

        If IsNothing(path) = False Then
            ' Doubled backslashes collapse to one, except the two that begin a network share path. A
            ' path that was never set returns Nothing.
            Dim s = path.Replace("\\", "\")
            ' "\\srv\\dir" becomes "\srv\dir" after Replace, and this prefix restores "\\srv\dir".
            If path.StartsWith("\\") Then s = "\" & s
            Return s
        End If

    End Function

    Public Function setPath(s As String)
        path = s
    End Function
    Public Function copyFullPath()
        ' Copies the stored text without the getPath normalisation.
        Clipboard.SetDataObject(path)
    End Function
    Public Function copyFileName()

    End Function
    Public Function copyFilenameAndDimension()

    End Function
    Public Function copyFullpathAndDimension()

    End Function
    ''' <summary>
    ''' Swaps separators only: "C:\a\b" becomes "C:/a/b"; an empty path returns Nothing.
    ''' </summary>
    Public Function copyUnixPathFormat()
        If path <> "" Then
            Dim arrayPath As String() = path.Split("\")
            Return String.Join("/", arrayPath)
        End If
    End Function

#End Region


#Region "Functions"
    ''' <summary>
    ''' Returns the last segment: "C:\a\b" gives "b"; a path with no backslash gives an empty
    ''' string.
    ''' </summary>
    Public Function getParent()
        Dim parent As String = ""
        Dim arrayPath As String() = path.Split("\")
        If arrayPath.Length > 1 Then
            parent = arrayPath(arrayPath.Length - 1)

        End If
        Return parent
    End Function

    ''' <summary>
    ''' Drops the last segment: "C:\a\b" gives "C:\a", and "C:\a\" also gives "C:\a" because the
    ''' trailing separator leaves an empty last element. Errors are written to the console and
    ''' Nothing is returned.
    ''' </summary>
    Public Function getParentPath()
        Try
            Dim parentPath As String = ""
            Dim arrayPath As String() = path.Split("\")
            If arrayPath.Length > 1 Then
                Dim temp(arrayPath.Length - 2) As String
                Array.Copy(arrayPath, temp, arrayPath.Length - 1)
                parentPath = String.Join("\", temp)
            End If
            Return parentPath
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

    End Function
#End Region

#Region "History and Forward path"
    Public Function getHistoryPath() As String
        Return CStr(historyPath.Pop())

    End Function
    Public Function setHistoryPath(ByVal path As String)
        historyPath.Push(path)
    End Function
    Public Function getHistoryPathCount() As Integer
        Return historyPath.Count()
    End Function

    Public Function getForwardPath() As String
        Return CStr(forwardPath.Pop())
    End Function

    Public Function setForwardPath(ByVal path As String)
        forwardPath.Push(path)
    End Function
    Public Function getForwardPathCount() As Integer
        Return forwardPath.Count()
    End Function

#End Region

#Region "Info Path"
    Public Function getPathElementsCount() As Integer
        ' "C:\a\b" gives 3; an empty or unset path equals "" in this comparison, so the function
        ' returns 0.
        If path <> "" Then Return path.Split("\").Count
    End Function
#End Region

End Class
