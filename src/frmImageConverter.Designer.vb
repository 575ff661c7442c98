<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImageConverter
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
        Me.cbFormat = New System.Windows.Forms.ComboBox
        Me.bClose = New System.Windows.Forms.Button
        Me.bConvert = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Convert to:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'cbFormat
        '
        Me.cbFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormat.Items.AddRange(New Object() {"jpg", "png", "bmp", "gif", "tiff"})
        Me.cbFormat.Location = New System.Drawing.Point(100, 12)
        Me.cbFormat.Size = New System.Drawing.Size(100, 21)
        Me.cbFormat.Name = "cbFormat"
        Me.cbFormat.TabIndex = 1
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(15, 56)
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.Text = "Close"
        Me.bClose.Name = "bClose"
        Me.bClose.TabIndex = 2
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bConvert
        '
        Me.bConvert.Location = New System.Drawing.Point(189, 56)
        Me.bConvert.Size = New System.Drawing.Size(93, 32)
        Me.bConvert.Text = "Convert"
        Me.bConvert.Name = "bConvert"
        Me.bConvert.TabIndex = 3
        Me.bConvert.UseVisualStyleBackColor = True
        '
        'frmImageConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 100)
        Me.Controls.Add(Me.bConvert)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.cbFormat)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmImageConverter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Convert images"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbFormat As System.Windows.Forms.ComboBox
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bConvert As System.Windows.Forms.Button
End Class
