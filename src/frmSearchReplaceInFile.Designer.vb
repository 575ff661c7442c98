<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchReplaceInFile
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtReplace = New System.Windows.Forms.TextBox
        Me.bClose = New System.Windows.Forms.Button
        Me.bReplace = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Text = "Text to search:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(15, 32)
        Me.txtSearch.Size = New System.Drawing.Size(333, 20)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 62)
        Me.Label2.Text = "Replace with:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtReplace
        '
        Me.txtReplace.Location = New System.Drawing.Point(15, 80)
        Me.txtReplace.Size = New System.Drawing.Size(333, 20)
        Me.txtReplace.Name = "txtReplace"
        Me.txtReplace.TabIndex = 3
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(15, 116)
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.Text = "Close"
        Me.bClose.Name = "bClose"
        Me.bClose.TabIndex = 4
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bReplace
        '
        Me.bReplace.Location = New System.Drawing.Point(255, 116)
        Me.bReplace.Size = New System.Drawing.Size(93, 32)
        Me.bReplace.Text = "Replace"
        Me.bReplace.Name = "bReplace"
        Me.bReplace.TabIndex = 5
        Me.bReplace.UseVisualStyleBackColor = True
        '
        'frmSearchReplaceInFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.bReplace)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.txtReplace)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSearchReplaceInFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Search and replace in files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtReplace As System.Windows.Forms.TextBox
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bReplace As System.Windows.Forms.Button
End Class
