<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FolderView
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonUp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonMyDocuments = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUserData = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDownloads = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDropbox = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabelFilter = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBoxFilter = New System.Windows.Forms.ToolStripComboBox()
        Me.ListViewFiles = New System.Windows.Forms.ListView()
        Me.ColumnHeaderName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderModified = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderSize = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonUp, Me.ToolStripSeparator1, Me.ToolStripButtonMyDocuments, Me.ToolStripButtonUserData, Me.ToolStripButtonDownloads, Me.ToolStripButtonDropbox, Me.ToolStripSeparator2, Me.ToolStripLabelFilter, Me.ToolStripComboBoxFilter})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(480, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonUp
        '
        Me.ToolStripButtonUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonUp.Name = "ToolStripButtonUp"
        Me.ToolStripButtonUp.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripButtonUp.Text = "Up"
        Me.ToolStripButtonUp.ToolTipText = "Go to the parent folder"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonMyDocuments
        '
        Me.ToolStripButtonMyDocuments.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonMyDocuments.Name = "ToolStripButtonMyDocuments"
        Me.ToolStripButtonMyDocuments.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripButtonMyDocuments.Text = "Documents"
        Me.ToolStripButtonMyDocuments.ToolTipText = "My Documents"
        '
        'ToolStripButtonUserData
        '
        Me.ToolStripButtonUserData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonUserData.Name = "ToolStripButtonUserData"
        Me.ToolStripButtonUserData.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripButtonUserData.Text = "Data"
        Me.ToolStripButtonUserData.ToolTipText = "The user's application data folder, where the databases are kept"
        '
        'ToolStripButtonDownloads
        '
        Me.ToolStripButtonDownloads.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDownloads.Name = "ToolStripButtonDownloads"
        Me.ToolStripButtonDownloads.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButtonDownloads.Text = "Downloads"
        '
        'ToolStripButtonDropbox
        '
        Me.ToolStripButtonDropbox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDropbox.Name = "ToolStripButtonDropbox"
        Me.ToolStripButtonDropbox.Size = New System.Drawing.Size(55, 22)
        Me.ToolStripButtonDropbox.Text = "Dropbox"
        Me.ToolStripButtonDropbox.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabelFilter
        '
        Me.ToolStripLabelFilter.Name = "ToolStripLabelFilter"
        Me.ToolStripLabelFilter.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabelFilter.Text = "Filter:"
        '
        'ToolStripComboBoxFilter
        '
        Me.ToolStripComboBoxFilter.Name = "ToolStripComboBoxFilter"
        Me.ToolStripComboBoxFilter.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBoxFilter.ToolTipText = "Show only the files whose name contains this text"
        '
        'ListViewFiles
        '
        Me.ListViewFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderName, Me.ColumnHeaderModified, Me.ColumnHeaderSize})
        Me.ListViewFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewFiles.FullRowSelect = True
        Me.ListViewFiles.HideSelection = False
        Me.ListViewFiles.Location = New System.Drawing.Point(0, 25)
        Me.ListViewFiles.Name = "ListViewFiles"
        Me.ListViewFiles.Size = New System.Drawing.Size(480, 255)
        Me.ListViewFiles.TabIndex = 1
        Me.ListViewFiles.UseCompatibleStateImageBehavior = False
        Me.ListViewFiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderName
        '
        Me.ColumnHeaderName.Text = "Name"
        Me.ColumnHeaderName.Width = 240
        '
        'ColumnHeaderModified
        '
        Me.ColumnHeaderModified.Text = "Modified"
        Me.ColumnHeaderModified.Width = 130
        '
        'ColumnHeaderSize
        '
        Me.ColumnHeaderSize.Text = "Size"
        Me.ColumnHeaderSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeaderSize.Width = 90
        '
        'FolderView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ListViewFiles)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FolderView"
        Me.Size = New System.Drawing.Size(480, 300)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonUp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonMyDocuments As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUserData As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDownloads As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDropbox As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabelFilter As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBoxFilter As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ListViewFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderModified As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSize As System.Windows.Forms.ColumnHeader

End Class
