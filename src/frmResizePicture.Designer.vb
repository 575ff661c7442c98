<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResizePicture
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
        Me.nWidth = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.nHeight = New System.Windows.Forms.NumericUpDown
        Me.bClose = New System.Windows.Forms.Button
        Me.bResize = New System.Windows.Forms.Button
        Me.fbDialog = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.nWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Text = "Width (px):"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'nWidth
        '
        Me.nWidth.Location = New System.Drawing.Point(100, 12)
        Me.nWidth.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nWidth.Size = New System.Drawing.Size(64, 20)
        Me.nWidth.Value = New Decimal(New Integer() {640, 0, 0, 0})
        Me.nWidth.Name = "nWidth"
        Me.nWidth.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Text = "Height (px):"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'nHeight
        '
        Me.nHeight.Location = New System.Drawing.Point(100, 42)
        Me.nHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nHeight.Size = New System.Drawing.Size(64, 20)
        Me.nHeight.Value = New Decimal(New Integer() {480, 0, 0, 0})
        Me.nHeight.Name = "nHeight"
        Me.nHeight.TabIndex = 3
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(15, 86)
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.Text = "Close"
        Me.bClose.Name = "bClose"
        Me.bClose.TabIndex = 4
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bResize
        '
        Me.bResize.Location = New System.Drawing.Point(189, 86)
        Me.bResize.Size = New System.Drawing.Size(93, 32)
        Me.bResize.Text = "Resize"
        Me.bResize.Name = "bResize"
        Me.bResize.TabIndex = 5
        Me.bResize.UseVisualStyleBackColor = True
        '
        'fbDialog
        '
        '
        'frmResizePicture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 130)
        Me.Controls.Add(Me.bResize)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.nHeight)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nWidth)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmResizePicture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Resize images"
        CType(Me.nWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bResize As System.Windows.Forms.Button
    Friend WithEvents fbDialog As System.Windows.Forms.FolderBrowserDialog
End Class
