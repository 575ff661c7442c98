<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOperationByRegularExpression
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPattern = New System.Windows.Forms.TextBox()
        Me.lblDestionationPath = New System.Windows.Forms.Label()
        Me.txtDestionationFolder = New System.Windows.Forms.TextBox()
        Me.btnSelectDestinationFolder = New System.Windows.Forms.Button()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.cbOperations = New System.Windows.Forms.ComboBox()
        Me.foldBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(289, 205)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(136, 43)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(139, 205)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(136, 43)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Regular Expression:"
        '
        'txtPattern
        '
        Me.txtPattern.Location = New System.Drawing.Point(153, 21)
        Me.txtPattern.Name = "txtPattern"
        Me.txtPattern.Size = New System.Drawing.Size(272, 22)
        Me.txtPattern.TabIndex = 3
        '
        'lblDestionationPath
        '
        Me.lblDestionationPath.AutoSize = True
        Me.lblDestionationPath.Location = New System.Drawing.Point(12, 84)
        Me.lblDestionationPath.Name = "lblDestionationPath"
        Me.lblDestionationPath.Size = New System.Drawing.Size(123, 17)
        Me.lblDestionationPath.TabIndex = 4
        Me.lblDestionationPath.Text = "Destination Folder"
        '
        'txtDestionationFolder
        '
        Me.txtDestionationFolder.Location = New System.Drawing.Point(153, 81)
        Me.txtDestionationFolder.Name = "txtDestionationFolder"
        Me.txtDestionationFolder.Size = New System.Drawing.Size(218, 22)
        Me.txtDestionationFolder.TabIndex = 5
        '
        'btnSelectDestinationFolder
        '
        Me.btnSelectDestinationFolder.Location = New System.Drawing.Point(377, 78)
        Me.btnSelectDestinationFolder.Name = "btnSelectDestinationFolder"
        Me.btnSelectDestinationFolder.Size = New System.Drawing.Size(48, 25)
        Me.btnSelectDestinationFolder.TabIndex = 6
        Me.btnSelectDestinationFolder.Text = "..."
        Me.btnSelectDestinationFolder.UseVisualStyleBackColor = True
        '
        'lblOperation
        '
        Me.lblOperation.AutoSize = True
        Me.lblOperation.Location = New System.Drawing.Point(12, 143)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(75, 17)
        Me.lblOperation.TabIndex = 7
        Me.lblOperation.Text = "Operation:"
        '
        'cbOperations
        '
        Me.cbOperations.FormattingEnabled = True
        Me.cbOperations.Location = New System.Drawing.Point(153, 140)
        Me.cbOperations.Name = "cbOperations"
        Me.cbOperations.Size = New System.Drawing.Size(272, 24)
        Me.cbOperations.Sorted = True
        Me.cbOperations.TabIndex = 8
        '
        'frmOperationByRegularExpression
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 263)
        Me.Controls.Add(Me.cbOperations)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.btnSelectDestinationFolder)
        Me.Controls.Add(Me.txtDestionationFolder)
        Me.Controls.Add(Me.lblDestionationPath)
        Me.Controls.Add(Me.txtPattern)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmOperationByRegularExpression"
        Me.Text = "Operation by Regular Expression"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPattern As System.Windows.Forms.TextBox
    Friend WithEvents lblDestionationPath As System.Windows.Forms.Label
    Friend WithEvents txtDestionationFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectDestinationFolder As System.Windows.Forms.Button
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents cbOperations As System.Windows.Forms.ComboBox
    Friend WithEvents foldBrowserDialog As System.Windows.Forms.FolderBrowserDialog
End Class
