<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompareFolders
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
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.splitContainerDatagrids = New System.Windows.Forms.SplitContainer()
        Me.btnOpenLeftFolder = New System.Windows.Forms.Button()
        Me.txtLeftFolderPath = New System.Windows.Forms.TextBox()
        Me.dgLeftFolder = New System.Windows.Forms.DataGridView()
        Me.colLeftFileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLeftFileSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLeftFileVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOpenRightFolder = New System.Windows.Forms.Button()
        Me.txtRightFolderPath = New System.Windows.Forms.TextBox()
        Me.dgRightFolder = New System.Windows.Forms.DataGridView()
        Me.colFileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFileSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFileVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSendLeftToRight = New System.Windows.Forms.Button()
        Me.btnSendRightToLeft = New System.Windows.Forms.Button()
        Me.fbDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnExportCsv = New System.Windows.Forms.Button()
        Me.sDialog = New System.Windows.Forms.SaveFileDialog()
        Me.splitContainerDatagrids.Panel1.SuspendLayout()
        Me.splitContainerDatagrids.Panel2.SuspendLayout()
        Me.splitContainerDatagrids.SuspendLayout()
        CType(Me.dgLeftFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRightFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(13, 14)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(100, 28)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'splitContainerDatagrids
        '
        Me.splitContainerDatagrids.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.splitContainerDatagrids.Location = New System.Drawing.Point(16, 50)
        Me.splitContainerDatagrids.Margin = New System.Windows.Forms.Padding(4)
        Me.splitContainerDatagrids.Name = "splitContainerDatagrids"
        '
        'splitContainerDatagrids.Panel1
        '
        Me.splitContainerDatagrids.Panel1.Controls.Add(Me.btnOpenLeftFolder)
        Me.splitContainerDatagrids.Panel1.Controls.Add(Me.txtLeftFolderPath)
        Me.splitContainerDatagrids.Panel1.Controls.Add(Me.dgLeftFolder)
        '
        'splitContainerDatagrids.Panel2
        '
        Me.splitContainerDatagrids.Panel2.Controls.Add(Me.btnOpenRightFolder)
        Me.splitContainerDatagrids.Panel2.Controls.Add(Me.txtRightFolderPath)
        Me.splitContainerDatagrids.Panel2.Controls.Add(Me.dgRightFolder)
        Me.splitContainerDatagrids.Size = New System.Drawing.Size(936, 361)
        Me.splitContainerDatagrids.SplitterDistance = 448
        Me.splitContainerDatagrids.SplitterWidth = 5
        Me.splitContainerDatagrids.TabIndex = 3
        '
        'btnOpenLeftFolder
        '
        Me.btnOpenLeftFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpenLeftFolder.Location = New System.Drawing.Point(372, 7)
        Me.btnOpenLeftFolder.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOpenLeftFolder.Name = "btnOpenLeftFolder"
        Me.btnOpenLeftFolder.Size = New System.Drawing.Size(72, 28)
        Me.btnOpenLeftFolder.TabIndex = 3
        Me.btnOpenLeftFolder.Text = "..."
        Me.btnOpenLeftFolder.UseVisualStyleBackColor = True
        '
        'txtLeftFolderPath
        '
        Me.txtLeftFolderPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLeftFolderPath.Location = New System.Drawing.Point(4, 10)
        Me.txtLeftFolderPath.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLeftFolderPath.Name = "txtLeftFolderPath"
        Me.txtLeftFolderPath.Size = New System.Drawing.Size(359, 22)
        Me.txtLeftFolderPath.TabIndex = 2
        '
        'dgLeftFolder
        '
        Me.dgLeftFolder.AllowUserToAddRows = False
        Me.dgLeftFolder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLeftFolder.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgLeftFolder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLeftFolder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colLeftFileName, Me.colLeftFileSize, Me.colLeftFileVersion})
        Me.dgLeftFolder.Location = New System.Drawing.Point(4, 42)
        Me.dgLeftFolder.Margin = New System.Windows.Forms.Padding(4)
        Me.dgLeftFolder.Name = "dgLeftFolder"
        Me.dgLeftFolder.ReadOnly = True
        Me.dgLeftFolder.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgLeftFolder.Size = New System.Drawing.Size(440, 315)
        Me.dgLeftFolder.TabIndex = 1
        '
        'colLeftFileName
        '
        Me.colLeftFileName.HeaderText = "File"
        Me.colLeftFileName.Name = "colLeftFileName"
        Me.colLeftFileName.ReadOnly = True
        '
        'colLeftFileSize
        '
        Me.colLeftFileSize.HeaderText = "Size"
        Me.colLeftFileSize.Name = "colLeftFileSize"
        Me.colLeftFileSize.ReadOnly = True
        '
        'colLeftFileVersion
        '
        Me.colLeftFileVersion.HeaderText = "Version"
        Me.colLeftFileVersion.Name = "colLeftFileVersion"
        Me.colLeftFileVersion.ReadOnly = True
        '
        'btnOpenRightFolder
        '
        Me.btnOpenRightFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpenRightFolder.Location = New System.Drawing.Point(407, 7)
        Me.btnOpenRightFolder.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOpenRightFolder.Name = "btnOpenRightFolder"
        Me.btnOpenRightFolder.Size = New System.Drawing.Size(72, 28)
        Me.btnOpenRightFolder.TabIndex = 4
        Me.btnOpenRightFolder.Text = "..."
        Me.btnOpenRightFolder.UseVisualStyleBackColor = True
        '
        'txtRightFolderPath
        '
        Me.txtRightFolderPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRightFolderPath.Location = New System.Drawing.Point(4, 10)
        Me.txtRightFolderPath.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRightFolderPath.Name = "txtRightFolderPath"
        Me.txtRightFolderPath.Size = New System.Drawing.Size(393, 22)
        Me.txtRightFolderPath.TabIndex = 3
        '
        'dgRightFolder
        '
        Me.dgRightFolder.AllowUserToAddRows = False
        Me.dgRightFolder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgRightFolder.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgRightFolder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRightFolder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFileName, Me.colFileSize, Me.colFileVersion})
        Me.dgRightFolder.Location = New System.Drawing.Point(4, 42)
        Me.dgRightFolder.Margin = New System.Windows.Forms.Padding(4)
        Me.dgRightFolder.Name = "dgRightFolder"
        Me.dgRightFolder.ReadOnly = True
        Me.dgRightFolder.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRightFolder.Size = New System.Drawing.Size(475, 315)
        Me.dgRightFolder.TabIndex = 2
        '
        'colFileName
        '
        Me.colFileName.HeaderText = "File"
        Me.colFileName.Name = "colFileName"
        Me.colFileName.ReadOnly = True
        '
        'colFileSize
        '
        Me.colFileSize.HeaderText = "Size"
        Me.colFileSize.Name = "colFileSize"
        Me.colFileSize.ReadOnly = True
        '
        'colFileVersion
        '
        Me.colFileVersion.HeaderText = "Version"
        Me.colFileVersion.Name = "colFileVersion"
        Me.colFileVersion.ReadOnly = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(13, 419)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(135, 28)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSendLeftToRight
        '
        Me.btnSendLeftToRight.Location = New System.Drawing.Point(121, 14)
        Me.btnSendLeftToRight.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSendLeftToRight.Name = "btnSendLeftToRight"
        Me.btnSendLeftToRight.Size = New System.Drawing.Size(100, 28)
        Me.btnSendLeftToRight.TabIndex = 5
        Me.btnSendLeftToRight.Text = "->"
        Me.btnSendLeftToRight.UseVisualStyleBackColor = True
        '
        'btnSendRightToLeft
        '
        Me.btnSendRightToLeft.Location = New System.Drawing.Point(229, 14)
        Me.btnSendRightToLeft.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSendRightToLeft.Name = "btnSendRightToLeft"
        Me.btnSendRightToLeft.Size = New System.Drawing.Size(100, 28)
        Me.btnSendRightToLeft.TabIndex = 6
        Me.btnSendRightToLeft.Text = "<-"
        Me.btnSendRightToLeft.UseVisualStyleBackColor = True
        '
        'btnExportCsv
        '
        Me.btnExportCsv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportCsv.Location = New System.Drawing.Point(816, 418)
        Me.btnExportCsv.Name = "btnExportCsv"
        Me.btnExportCsv.Size = New System.Drawing.Size(136, 29)
        Me.btnExportCsv.TabIndex = 7
        Me.btnExportCsv.Text = "Export to CSV"
        Me.btnExportCsv.UseVisualStyleBackColor = True
        '
        'frmCompareFolders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 450)
        Me.Controls.Add(Me.btnExportCsv)
        Me.Controls.Add(Me.btnSendRightToLeft)
        Me.Controls.Add(Me.btnSendLeftToRight)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.splitContainerDatagrids)
        Me.Controls.Add(Me.btnRefresh)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmCompareFolders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compare Folders"
        Me.splitContainerDatagrids.Panel1.ResumeLayout(False)
        Me.splitContainerDatagrids.Panel1.PerformLayout()
        Me.splitContainerDatagrids.Panel2.ResumeLayout(False)
        Me.splitContainerDatagrids.Panel2.PerformLayout()
        Me.splitContainerDatagrids.ResumeLayout(False)
        CType(Me.dgLeftFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRightFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents splitContainerDatagrids As System.Windows.Forms.SplitContainer
    Friend WithEvents dgLeftFolder As System.Windows.Forms.DataGridView
    Friend WithEvents colLeftFileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLeftFileSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLeftFileVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRightFolder As System.Windows.Forms.DataGridView
    Friend WithEvents colFileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFileSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFileVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnOpenLeftFolder As System.Windows.Forms.Button
    Friend WithEvents txtLeftFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenRightFolder As System.Windows.Forms.Button
    Friend WithEvents txtRightFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents btnSendLeftToRight As System.Windows.Forms.Button
    Friend WithEvents btnSendRightToLeft As System.Windows.Forms.Button
    Friend WithEvents fbDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnExportCsv As System.Windows.Forms.Button
    Friend WithEvents sDialog As System.Windows.Forms.SaveFileDialog
End Class
