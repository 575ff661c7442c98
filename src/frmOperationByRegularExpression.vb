''' <summary>
''' Dialog that deletes or moves files matched by a regular expression in the folder held in
''' Form1.percorsoFolder. Load fills the operation list from the Utils enum; OK checks the pattern
''' and, for a move, the destination, then calls the Utils routine and reports its count; the folder
''' browser fills the destination box.
''' </summary>
Public Class frmOperationByRegularExpression
    Public utils As Utils = New Utils

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmOperationByRegularExpression_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items are the enum names, so the OK handler identifies the operation by comparing
        ' against the same ToString text.
        cbOperations.Items.Add(Utils.OperationOnRegularExpression.delete.ToString())
        cbOperations.Items.Add(Utils.OperationOnRegularExpression.move.ToString())
        cbOperations.SelectedIndex = 0
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click

        ' The pattern is checked first, so an empty pattern is reported even when the destination
        ' is also missing.
        If txtPattern.Text <> "" Then
            If cbOperations.SelectedItem = Utils.OperationOnRegularExpression.delete.ToString() Then
                Try
                    ' The form closes only on success; if the call throws, the message is shown and
                    ' the form stays open for another try.
                    MsgBox(utils.operateOnFileByRegularExpression(Form1.percorsoFolder, txtPattern.Text, "", Utils.OperationOnRegularExpression.delete, False) & " files done")
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf txtDestionationFolder.Text <> "" Then
                Try
                    MsgBox(utils.operateOnFileByRegularExpression(Form1.percorsoFolder, txtPattern.Text, txtDestionationFolder.Text, Utils.OperationOnRegularExpression.move, False) & " files done")
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                MsgBox("No destination folder")
            End If

        Else
            MsgBox("No pattern defined")

        End If
    End Sub

    Private Sub btnSelectDestinationFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectDestinationFolder.Click
        ' The box changes only when the user confirms; cancelling keeps the earlier destination
        ' text.
        If foldBrowserDialog.ShowDialog() = DialogResult.OK Then
            txtDestionationFolder.Text = foldBrowserDialog.SelectedPath

        End If

    End Sub
End Class
