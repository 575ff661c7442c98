<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMakeNFolder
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
        Me.nUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtString = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.bCreate = New System.Windows.Forms.Button
        Me.bClose = New System.Windows.Forms.Button
        CType(Me.nUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nUpDown
        '
        Me.nUpDown.Location = New System.Drawing.Point(221, 12)
        Me.nUpDown.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nUpDown.Name = "nUpDown"
        Me.nUpDown.Size = New System.Drawing.Size(64, 20)
        Me.nUpDown.TabIndex = 0
        Me.nUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number of folder to create:"
        '
        'txtString
        '
        Me.txtString.Location = New System.Drawing.Point(15, 155)
        Me.txtString.Name = "txtString"
        Me.txtString.Size = New System.Drawing.Size(270, 20)
        Me.txtString.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 78)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "%i%      =   index" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%d%     =   data        YYYY-MM-DD" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%dd%   =   data        DD-MM-YYYY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%m%     =  data m" & _
            "onth    MM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%y%      =  data year      YYYY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%day%  =  dat" & _
            "a day        DD"
        '
        'bCreate
        '
        Me.bCreate.Location = New System.Drawing.Point(189, 181)
        Me.bCreate.Name = "bCreate"
        Me.bCreate.Size = New System.Drawing.Size(93, 32)
        Me.bCreate.TabIndex = 4
        Me.bCreate.Text = "Create folder"
        Me.bCreate.UseVisualStyleBackColor = True
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(15, 181)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(93, 32)
        Me.bClose.TabIndex = 5
        Me.bClose.Text = "Close"
        Me.bClose.UseVisualStyleBackColor = True
        '
        'frmMakeNFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 229)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.bCreate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtString)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nUpDown)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMakeNFolder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Make n Folder"
        CType(Me.nUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtString As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bCreate As System.Windows.Forms.Button
    Friend WithEvents bClose As System.Windows.Forms.Button
End Class
