''' <summary>
''' Lets the user edit the persisted export options in My.Settings. On load, the five boolean export
''' flags and the filter extension are copied into checkboxes cb1 to cb5 and txtExtension. Button1
''' copies them back, saves and closes, while Button2 closes without writing anything. Both handlers
''' rely on the same pairing (cb1 exportId, cb2 exportFile, cb3 exportSize, cb4 exportExtension, cb5
''' exportLastAcc), so a change to one mapping must be mirrored in the other.
''' </summary>
Public Class frmSettings

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Nothing is written to My.Settings here, so any edits made in the form are discarded.
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every flag is assigned from its checkbox in both branches, so each setting always ends
        ' up matching what the user sees.
        With My.Settings

            ' --- setting what to export --- '
            If cb1.Checked = True Then
                .exportId = True
            Else
                .exportId = False
            End If

            If cb2.Checked = True Then
                .exportFile = True
            Else
                .exportFile = False
            End If

            If cb3.Checked = True Then
                .exportSize = True
            Else
                .exportSize = False
            End If

            If cb4.Checked = True Then
                .exportExtension = True
            Else
                .exportExtension = False
            End If

            If cb5.Checked = True Then
                .exportLastAcc = True
            Else
                .exportLastAcc = False
            End If

            ' --- setting extension to export --- '
            .filterExtension = txtExtension.Text

            ' Save persists the values so they are still there after a restart. Without it the
            ' changes would last only for the current session.
            .Save()
        End With

        ' The form closes only after saving, so the values are already stored when the caller
        ' regains control.
        Close()
    End Sub

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This mirrors Button1_Click in reverse, so reopening the form shows the last saved
        ' choices.
        With My.Settings

            ' --- setting what to export --- '
            If .exportId = True Then
                cb1.Checked = True
            Else
                cb1.Checked = False
            End If

            If .exportFile = True Then
                cb2.Checked = True
            Else
                cb2.Checked = False
            End If

            If .exportSize = True Then
                cb3.Checked = True
            Else
                cb3.Checked = False
            End If

            If .exportExtension = True Then
                cb4.Checked = True
            Else
                cb4.Checked = False
            End If

            If .exportLastAcc = True Then
                cb5.Checked = True
            Else
                cb5.Checked = False
            End If

            ' --- setting extension to export --- '
            txtExtension.Text = .filterExtension
        End With
    End Sub

    Private Sub txtExtension_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExtension.TextChanged

    End Sub
End Class
