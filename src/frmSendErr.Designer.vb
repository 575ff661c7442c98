<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendErr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnSendErr = New System.Windows.Forms.Button
        Me.btnCloseErr = New System.Windows.Forms.Button
        Me.txtErr = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnSendErr
        '
        Me.btnSendErr.Location = New System.Drawing.Point(271, 145)
        Me.btnSendErr.Name = "btnSendErr"
        Me.btnSendErr.Size = New System.Drawing.Size(75, 23)
        Me.btnSendErr.TabIndex = 0
        Me.btnSendErr.Text = "Send Error"
        Me.btnSendErr.UseVisualStyleBackColor = True
        '
        'btnCloseErr
        '
        Me.btnCloseErr.Location = New System.Drawing.Point(186, 145)
        Me.btnCloseErr.Name = "btnCloseErr"
        Me.btnCloseErr.Size = New System.Drawing.Size(75, 23)
        Me.btnCloseErr.TabIndex = 1
        Me.btnCloseErr.Text = "Close"
        Me.btnCloseErr.UseVisualStyleBackColor = True
        '
        'txtErr
        '
        Me.txtErr.Location = New System.Drawing.Point(12, 29)
        Me.txtErr.Multiline = True
        Me.txtErr.Name = "txtErr"
        Me.txtErr.ReadOnly = True
        Me.txtErr.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtErr.Size = New System.Drawing.Size(333, 110)
        Me.txtErr.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Help us to improve this software signaling bugs..."
        '
        'frmSendErr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 178)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtErr)
        Me.Controls.Add(Me.btnCloseErr)
        Me.Controls.Add(Me.btnSendErr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSendErr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Send Error"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSendErr As System.Windows.Forms.Button
    Friend WithEvents btnCloseErr As System.Windows.Forms.Button
    Friend WithEvents txtErr As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
