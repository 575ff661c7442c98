<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFavouriteFolder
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
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.bBrowse = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.nPlace = New System.Windows.Forms.NumericUpDown
        Me.bClose = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.fbDialog = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.nPlace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Name:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(60, 12)
        Me.txtName.Size = New System.Drawing.Size(288, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Text = "Path:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(60, 42)
        Me.txtPath.Size = New System.Drawing.Size(240, 20)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.TabIndex = 3
        '
        'bBrowse
        '
        Me.bBrowse.Location = New System.Drawing.Point(306, 40)
        Me.bBrowse.Size = New System.Drawing.Size(42, 23)
        Me.bBrowse.Text = "..."
        Me.bBrowse.Name = "bBrowse"
        Me.bBrowse.TabIndex = 4
        Me.bBrowse.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Text = "Place (1 - 10):"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        '
        'nPlace
        '
        Me.nPlace.Location = New System.Drawing.Point(100, 73)
        Me.nPlace.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nPlace.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nPlace.Size = New System.Drawing.Size(64, 20)
        Me.nPlace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nPlace.Name = "nPlace"
        Me.nPlace.TabIndex = 6
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(12, 122)
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.Text = "Close"
        Me.bClose.Name = "bClose"
        Me.bClose.TabIndex = 7
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Location = New System.Drawing.Point(255, 122)
        Me.bSave.Size = New System.Drawing.Size(93, 32)
        Me.bSave.Text = "Save"
        Me.bSave.Name = "bSave"
        Me.bSave.TabIndex = 8
        Me.bSave.UseVisualStyleBackColor = True
        '
        'fbDialog
        '
        '
        'frmFavouriteFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.nPlace)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bBrowse)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFavouriteFolder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Add favourite folder"
        CType(Me.nPlace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents bBrowse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nPlace As System.Windows.Forms.NumericUpDown
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents fbDialog As System.Windows.Forms.FolderBrowserDialog
End Class
