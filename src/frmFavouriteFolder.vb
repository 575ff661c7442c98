Public Class frmFavouriteFolder

    Private Sub frmFavouriteFolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPath.Text = Form1.percorsoFolder
    End Sub

    Private Sub bBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBrowse.Click
        If fbDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtPath.Text = fbDialog.SelectedPath
        End If
    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the favourite in favNameN and favFolderN, where N is the chosen place, and shows its
    ''' name at index N-1 of both favourites combos of Form1. Returns False when nothing is stored.
    ''' </summary>
    Public Function salvaPreferito() As Boolean
        Dim preferito As New FavouriteFolderObject(txtName.Text, txtPath.Text, "", "", Color.Empty)
        If preferito.getFolderName() = "" Or preferito.getPath() = "" Then
            MsgBox("Write a name and a path")
            Return False
        End If

        Dim posto As Integer = CInt(nPlace.Value)
        My.Settings("favName" & posto) = preferito.getFolderName()
        My.Settings("favFolder" & posto) = preferito.getPath()
        My.Settings.Save()
        Form1.tbCBFavouritesFolder1.Items(posto - 1) = preferito.getFolderName()
        Form1.tbCBFavouritesFolder2.Items(posto - 1) = preferito.getFolderName()
        Return True
    End Function

    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        If salvaPreferito() Then
            Me.Close()
        End If
    End Sub
End Class
