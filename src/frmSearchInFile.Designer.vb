<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchInFile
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
        Me.lbResult = New System.Windows.Forms.ListBox
        Me.lblCount = New System.Windows.Forms.Label
        Me.bClose = New System.Windows.Forms.Button
        Me.bSearch = New System.Windows.Forms.Button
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
        'lbResult
        '
        Me.lbResult.Location = New System.Drawing.Point(15, 62)
        Me.lbResult.Size = New System.Drawing.Size(333, 160)
        Me.lbResult.Name = "lbResult"
        Me.lbResult.TabIndex = 2
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(12, 230)
        Me.lblCount.Text = ""
        Me.lblCount.Name = "lblCount"
        Me.lblCount.TabIndex = 3
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(15, 256)
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.Text = "Close"
        Me.bClose.Name = "bClose"
        Me.bClose.TabIndex = 4
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bSearch
        '
        Me.bSearch.Location = New System.Drawing.Point(255, 256)
        Me.bSearch.Size = New System.Drawing.Size(93, 32)
        Me.bSearch.Text = "Search"
        Me.bSearch.Name = "bSearch"
        Me.bSearch.TabIndex = 5
        Me.bSearch.UseVisualStyleBackColor = True
        '
        'frmSearchInFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 300)
        Me.Controls.Add(Me.bSearch)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lbResult)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSearchInFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Search in files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lbResult As System.Windows.Forms.ListBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bSearch As System.Windows.Forms.Button
End Class
