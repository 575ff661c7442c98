''' <summary>
''' Keeps a favourite folder's name, path, parent group, icon text and color together; the
''' constructor sets them once and getter functions read them back, with no way to change them
''' afterwards.
''' </summary>
Public Class FavouriteFolderObject

    Private folderName, path, parentGroup, icon As String
    Private colorValue As Drawing.Color
    ''' <summary>
    ''' Arguments are stored without checks, so Nothing or empty strings reach the getters
    ''' unchanged.
    ''' </summary>
    Public Sub New(foldName As String, pathStr As String, parentGroupStr As String, iconValue As String, colorElem As Drawing.Color)

        folderName = foldName
        path = pathStr
        parentGroup = parentGroupStr
        icon = iconValue
        colorValue = colorElem

    End Sub

    Public Function getFolderName() As String
        Return folderName
    End Function

    Public Function getPath() As String
        Return path
    End Function

    Public Function getParentGroup() As String
        Return parentGroup
    End Function

    Public Function getIcon() As String
        Return icon
    End Function

    Public Function getColor() As Drawing.Color
        Return colorValue
    End Function

End Class
