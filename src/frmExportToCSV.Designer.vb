<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportToCSV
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
        Me.cb1 = New System.Windows.Forms.CheckBox
        Me.cb2 = New System.Windows.Forms.CheckBox
        Me.cb3 = New System.Windows.Forms.CheckBox
        Me.cb4 = New System.Windows.Forms.CheckBox
        Me.cb5 = New System.Windows.Forms.CheckBox
        Me.cb6 = New System.Windows.Forms.CheckBox
        Me.cb7 = New System.Windows.Forms.CheckBox
        Me.cbPath = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.sfDialog = New System.Windows.Forms.SaveFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtChar = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.Location = New System.Drawing.Point(7, 51)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(34, 17)
        Me.cb1.TabIndex = 0
        Me.cb1.Text = "id"
        Me.cb1.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.AutoSize = True
        Me.cb2.Location = New System.Drawing.Point(7, 74)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(42, 17)
        Me.cb2.TabIndex = 1
        Me.cb2.Text = "File"
        Me.cb2.UseVisualStyleBackColor = True
        '
        'cb3
        '
        Me.cb3.AutoSize = True
        Me.cb3.Location = New System.Drawing.Point(7, 97)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(46, 17)
        Me.cb3.TabIndex = 2
        Me.cb3.Text = "Size"
        Me.cb3.UseVisualStyleBackColor = True
        '
        'cb4
        '
        Me.cb4.AutoSize = True
        Me.cb4.Location = New System.Drawing.Point(7, 120)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(72, 17)
        Me.cb4.TabIndex = 3
        Me.cb4.Text = "Extension"
        Me.cb4.UseVisualStyleBackColor = True
        '
        'cb5
        '
        Me.cb5.AutoSize = True
        Me.cb5.Location = New System.Drawing.Point(188, 51)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(83, 17)
        Me.cb5.TabIndex = 4
        Me.cb5.Text = "Last access"
        Me.cb5.UseVisualStyleBackColor = True
        '
        'cb6
        '
        Me.cb6.AutoSize = True
        Me.cb6.Location = New System.Drawing.Point(188, 74)
        Me.cb6.Name = "cb6"
        Me.cb6.Size = New System.Drawing.Size(87, 17)
        Me.cb6.TabIndex = 5
        Me.cb6.Text = "Creation time"
        Me.cb6.UseVisualStyleBackColor = True
        '
        'cb7
        '
        Me.cb7.AutoSize = True
        Me.cb7.Location = New System.Drawing.Point(188, 97)
        Me.cb7.Name = "cb7"
        Me.cb7.Size = New System.Drawing.Size(70, 17)
        Me.cb7.TabIndex = 6
        Me.cb7.Text = "Attributes"
        Me.cb7.UseVisualStyleBackColor = True
        '
        'cbPath
        '
        Me.cbPath.AutoSize = True
        Me.cbPath.Location = New System.Drawing.Point(7, 161)
        Me.cbPath.Name = "cbPath"
        Me.cbPath.Size = New System.Drawing.Size(93, 17)
        Me.cbPath.TabIndex = 7
        Me.cbPath.Text = "Write path too"
        Me.cbPath.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(77, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 29)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(188, 198)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 29)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Separator char"
        '
        'txtChar
        '
        Me.txtChar.Location = New System.Drawing.Point(109, 10)
        Me.txtChar.Name = "txtChar"
        Me.txtChar.Size = New System.Drawing.Size(100, 20)
        Me.txtChar.TabIndex = 11
        Me.txtChar.Text = ";"
        '
        'frmExportToCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 239)
        Me.Controls.Add(Me.txtChar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbPath)
        Me.Controls.Add(Me.cb7)
        Me.Controls.Add(Me.cb6)
        Me.Controls.Add(Me.cb5)
        Me.Controls.Add(Me.cb4)
        Me.Controls.Add(Me.cb3)
        Me.Controls.Add(Me.cb2)
        Me.Controls.Add(Me.cb1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmExportToCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export list to CSV"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbPath As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents sfDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtChar As System.Windows.Forms.TextBox
End Class
