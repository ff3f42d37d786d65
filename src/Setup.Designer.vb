<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setup))
        Dim MySettings2 As My.MySettings = New My.MySettings
        Dim MySettings1 As My.MySettings = New My.MySettings
        Me.ContextMenuStripTests = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LargeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmallIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageListLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListTree = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListTabs = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageResults = New System.Windows.Forms.TabPage
        Me.LabelResults = New System.Windows.Forms.Label
        Me.LabelContents = New System.Windows.Forms.Label
        Me.ConLabel = New System.Windows.Forms.Label
        Me.ResLabel = New System.Windows.Forms.Label
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonCreateContent = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSelectContent = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonNewResults = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSelectResults = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabelPrompt = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBoxFilename = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButtonCreate = New System.Windows.Forms.ToolStripButton
        Me.FolderViewConn = New FolderView
        Me.TabPageImport = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelTests = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListViewTests = New System.Windows.Forms.ListView
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.FolderViewImport = New FolderView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonImportContent = New System.Windows.Forms.ToolStripButton
        Me.Helper1 = New Helper
        Me.ContextMenuStripTests.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageResults.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPageImport.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStripTests
        '
        Me.ContextMenuStripTests.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LargeIconsToolStripMenuItem, Me.SmallIconsToolStripMenuItem, Me.ListToolStripMenuItem, Me.DetailsToolStripMenuItem})
        Me.ContextMenuStripTests.Name = "ContextMenuStripTests"
        Me.ContextMenuStripTests.Size = New System.Drawing.Size(135, 92)
        '
        'LargeIconsToolStripMenuItem
        '
        Me.LargeIconsToolStripMenuItem.Name = "LargeIconsToolStripMenuItem"
        Me.LargeIconsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.LargeIconsToolStripMenuItem.Tag = "0"
        Me.LargeIconsToolStripMenuItem.Text = "Large Icons"
        '
        'SmallIconsToolStripMenuItem
        '
        Me.SmallIconsToolStripMenuItem.Name = "SmallIconsToolStripMenuItem"
        Me.SmallIconsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SmallIconsToolStripMenuItem.Tag = "2"
        Me.SmallIconsToolStripMenuItem.Text = "Small Icons"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ListToolStripMenuItem.Tag = "3"
        Me.ListToolStripMenuItem.Text = "List"
        '
        'DetailsToolStripMenuItem
        '
        Me.DetailsToolStripMenuItem.Name = "DetailsToolStripMenuItem"
        Me.DetailsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DetailsToolStripMenuItem.Tag = "1"
        Me.DetailsToolStripMenuItem.Text = "Details"
        '
        'ImageListLarge
        '
        Me.ImageListLarge.ImageStream = CType(resources.GetObject("ImageListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLarge.Images.SetKeyName(0, "document")
        '
        'ImageListSmall
        '
        Me.ImageListSmall.ImageStream = CType(resources.GetObject("ImageListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSmall.Images.SetKeyName(0, "document")
        '
        'ImageListTree
        '
        Me.ImageListTree.ImageStream = CType(resources.GetObject("ImageListTree.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTree.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTree.Images.SetKeyName(0, "exam")
        Me.ImageListTree.Images.SetKeyName(1, "folder")
        '
        'ImageListTabs
        '
        Me.ImageListTabs.ImageStream = CType(resources.GetObject("ImageListTabs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTabs.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTabs.Images.SetKeyName(0, "Import")
        Me.ImageListTabs.Images.SetKeyName(1, "Content")
        Me.ImageListTabs.Images.SetKeyName(2, "Students")
        '
        'SplitContainer1
        '
        MySettings2.BlockHeaderForeColor = System.Drawing.Color.Navy
        MySettings2.BlockHeaders = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        MySettings2.ContentConnStr = ""
        MySettings2.CurrentStudentID = 0
        MySettings2.FormLabels = New System.Drawing.Font("Century", 9.0!, System.Drawing.FontStyle.Italic)
        MySettings2.HelpRoot = ""
        MySettings2.ListViewTestsView = System.Windows.Forms.View.LargeIcon
        MySettings2.ResultsConnStr = ""
        MySettings2.ReviewMode = ""
        MySettings2.SettingsKey = ""
        MySettings2.SplitContainerBackColor = System.Drawing.Color.Navy
        MySettings2.SplitContainerPanelBackColor = System.Drawing.SystemColors.Control
        MySettings2.TableFont = New System.Drawing.Font("Verdana", 8.25!)
        MySettings2.XMLImportFolder = ""
        Me.SplitContainer1.BackColor = MySettings2.SplitContainerBackColor
        Me.SplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings2, "SplitContainerBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = MySettings2.SplitContainerPanelBackColor
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings2, "SplitContainerPanelBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Panel1.Margin = New System.Windows.Forms.Padding(5)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = MySettings2.SplitContainerPanelBackColor
        Me.SplitContainer1.Panel2.Controls.Add(Me.Helper1)
        Me.SplitContainer1.Panel2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings2, "SplitContainerPanelBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.SplitContainer1.Size = New System.Drawing.Size(1321, 672)
        Me.SplitContainer1.SplitterDistance = 620
        Me.SplitContainer1.TabIndex = 14
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageResults)
        Me.TabControl1.Controls.Add(Me.TabPageImport)
        Me.TabControl1.ImageList = Me.ImageListTabs
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(614, 666)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageResults
        '
        Me.TabPageResults.BackColor = System.Drawing.Color.SkyBlue
        Me.TabPageResults.Controls.Add(Me.LabelResults)
        Me.TabPageResults.Controls.Add(Me.LabelContents)
        Me.TabPageResults.Controls.Add(Me.ConLabel)
        Me.TabPageResults.Controls.Add(Me.ResLabel)
        Me.TabPageResults.Controls.Add(Me.ToolStrip2)
        Me.TabPageResults.Controls.Add(Me.FolderViewConn)
        Me.TabPageResults.ImageKey = "Students"
        Me.TabPageResults.Location = New System.Drawing.Point(4, 39)
        Me.TabPageResults.Name = "TabPageResults"
        Me.TabPageResults.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageResults.Size = New System.Drawing.Size(606, 623)
        Me.TabPageResults.TabIndex = 0
        Me.TabPageResults.Text = "Connect to Data"
        '
        'LabelResults
        '
        Me.LabelResults.AutoSize = True
        Me.LabelResults.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResults.Location = New System.Drawing.Point(163, 39)
        Me.LabelResults.Name = "LabelResults"
        Me.LabelResults.Size = New System.Drawing.Size(49, 17)
        Me.LabelResults.TabIndex = 32
        Me.LabelResults.Text = "Results"
        '
        'LabelContents
        '
        Me.LabelContents.AutoSize = True
        Me.LabelContents.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelContents.Location = New System.Drawing.Point(163, 10)
        Me.LabelContents.Name = "LabelContents"
        Me.LabelContents.Size = New System.Drawing.Size(59, 17)
        Me.LabelContents.TabIndex = 31
        Me.LabelContents.Text = "Contents"
        '
        'ConLabel
        '
        Me.ConLabel.AutoSize = True
        Me.ConLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConLabel.Location = New System.Drawing.Point(13, 10)
        Me.ConLabel.Name = "ConLabel"
        Me.ConLabel.Size = New System.Drawing.Size(140, 17)
        Me.ConLabel.TabIndex = 30
        Me.ConLabel.Text = "Current Contents File:"
        '
        'ResLabel
        '
        Me.ResLabel.AutoSize = True
        Me.ResLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResLabel.Location = New System.Drawing.Point(25, 39)
        Me.ResLabel.Name = "ResLabel"
        Me.ResLabel.Size = New System.Drawing.Size(128, 17)
        Me.ResLabel.TabIndex = 29
        Me.ResLabel.Text = "Current Results File:"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonCreateContent, Me.ToolStripButtonSelectContent, Me.ToolStripButtonNewResults, Me.ToolStripButtonSelectResults, Me.ToolStripSeparator1, Me.ToolStripLabelPrompt, Me.ToolStripTextBoxFilename, Me.ToolStripButtonCreate})
        Me.ToolStrip2.Location = New System.Drawing.Point(13, 70)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(577, 55)
        Me.ToolStrip2.TabIndex = 15
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButtonCreateContent
        '
        Me.ToolStripButtonCreateContent.Image = CType(resources.GetObject("ToolStripButtonCreateContent.Image"), System.Drawing.Image)
        Me.ToolStripButtonCreateContent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCreateContent.Name = "ToolStripButtonCreateContent"
        Me.ToolStripButtonCreateContent.Size = New System.Drawing.Size(81, 52)
        Me.ToolStripButtonCreateContent.Text = "New Content"
        Me.ToolStripButtonCreateContent.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonCreateContent.ToolTipText = "Create a New Content " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Database File in the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Currently Shown " & _
            "Folder"
        '
        'ToolStripButtonSelectContent
        '
        Me.ToolStripButtonSelectContent.Enabled = False
        Me.ToolStripButtonSelectContent.Image = CType(resources.GetObject("ToolStripButtonSelectContent.Image"), System.Drawing.Image)
        Me.ToolStripButtonSelectContent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSelectContent.Name = "ToolStripButtonSelectContent"
        Me.ToolStripButtonSelectContent.Size = New System.Drawing.Size(54, 52)
        Me.ToolStripButtonSelectContent.Text = "Content"
        Me.ToolStripButtonSelectContent.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonSelectContent.ToolTipText = "Connect to an Existing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Content File"
        '
        'ToolStripButtonNewResults
        '
        Me.ToolStripButtonNewResults.Image = CType(resources.GetObject("ToolStripButtonNewResults.Image"), System.Drawing.Image)
        Me.ToolStripButtonNewResults.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewResults.Name = "ToolStripButtonNewResults"
        Me.ToolStripButtonNewResults.Size = New System.Drawing.Size(75, 52)
        Me.ToolStripButtonNewResults.Text = "New Results"
        Me.ToolStripButtonNewResults.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonNewResults.ToolTipText = "Create a New Results " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Database File in the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Currently Shown " & _
            "Folder"
        '
        'ToolStripButtonSelectResults
        '
        Me.ToolStripButtonSelectResults.Enabled = False
        Me.ToolStripButtonSelectResults.Image = CType(resources.GetObject("ToolStripButtonSelectResults.Image"), System.Drawing.Image)
        Me.ToolStripButtonSelectResults.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSelectResults.Name = "ToolStripButtonSelectResults"
        Me.ToolStripButtonSelectResults.Size = New System.Drawing.Size(48, 52)
        Me.ToolStripButtonSelectResults.Text = "Results"
        Me.ToolStripButtonSelectResults.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonSelectResults.ToolTipText = "Connect to an Existing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Results File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripLabelPrompt
        '
        Me.ToolStripLabelPrompt.Name = "ToolStripLabelPrompt"
        Me.ToolStripLabelPrompt.Size = New System.Drawing.Size(50, 52)
        Me.ToolStripLabelPrompt.Text = "Prompt:"
        '
        'ToolStripTextBoxFilename
        '
        Me.ToolStripTextBoxFilename.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripTextBoxFilename.Name = "ToolStripTextBoxFilename"
        Me.ToolStripTextBoxFilename.Size = New System.Drawing.Size(100, 55)
        '
        'ToolStripButtonCreate
        '
        Me.ToolStripButtonCreate.BackColor = System.Drawing.Color.Green
        Me.ToolStripButtonCreate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCreate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonCreate.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripButtonCreate.Image = CType(resources.GetObject("ToolStripButtonCreate.Image"), System.Drawing.Image)
        Me.ToolStripButtonCreate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCreate.Margin = New System.Windows.Forms.Padding(5, 8, 5, 8)
        Me.ToolStripButtonCreate.Name = "ToolStripButtonCreate"
        Me.ToolStripButtonCreate.Size = New System.Drawing.Size(48, 39)
        Me.ToolStripButtonCreate.Text = "Create"
        Me.ToolStripButtonCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FolderViewConn
        '
        Me.FolderViewConn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FolderViewConn.AutoFilterOn = False
        Me.FolderViewConn.FavFilter = Nothing
        Me.FolderViewConn.Filter = ""
        Me.FolderViewConn.Filters = "*.sdf"
        Me.FolderViewConn.FirstDate = New Date(CType(0, Long))
        Me.FolderViewConn.Folder = Nothing
        Me.FolderViewConn.LastDate = New Date(9999, 12, 31, 23, 59, 59, 999)
        Me.FolderViewConn.Location = New System.Drawing.Point(12, 128)
        Me.FolderViewConn.Name = "FolderViewConn"
        Me.FolderViewConn.Path = "E:\jsmith\Documents"
        Me.FolderViewConn.ShowCurrentUserData = True
        Me.FolderViewConn.ShowDownloads = True
        Me.FolderViewConn.ShowDropbox = False
        Me.FolderViewConn.ShowMyDocuments = True
        Me.FolderViewConn.Size = New System.Drawing.Size(578, 478)
        Me.FolderViewConn.TabIndex = 28
        Me.FolderViewConn.View = System.Windows.Forms.View.Details
        '
        'TabPageImport
        '
        Me.TabPageImport.Controls.Add(Me.SplitContainer2)
        Me.TabPageImport.ImageKey = "Import"
        Me.TabPageImport.Location = New System.Drawing.Point(4, 39)
        Me.TabPageImport.Name = "TabPageImport"
        Me.TabPageImport.Size = New System.Drawing.Size(606, 623)
        Me.TabPageImport.TabIndex = 2
        Me.TabPageImport.Text = "Import Content"
        Me.TabPageImport.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.BackColor = System.Drawing.Color.SkyBlue
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.FolderViewImport)
        Me.SplitContainer2.Panel1.Padding = New System.Windows.Forms.Padding(10)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStrip1)
        Me.SplitContainer2.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.SplitContainer2.Size = New System.Drawing.Size(600, 617)
        Me.SplitContainer2.SplitterDistance = 254
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelTests, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ListViewTests, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TreeView1, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(578, 295)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'LabelTests
        '
        Me.LabelTests.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings2, "BlockHeaders", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTests.Location = New System.Drawing.Point(193, 0)
        Me.LabelTests.Name = "LabelTests"
        Me.LabelTests.Size = New System.Drawing.Size(382, 25)
        Me.LabelTests.TabIndex = 12
        Me.LabelTests.Text = "Tests"
        Me.LabelTests.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        MySettings1.BlockHeaderForeColor = System.Drawing.Color.Navy
        MySettings1.BlockHeaders = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        MySettings1.ContentConnStr = ""
        MySettings1.CurrentStudentID = 0
        MySettings1.FormLabels = New System.Drawing.Font("Century", 9.0!, System.Drawing.FontStyle.Italic)
        MySettings1.HelpRoot = ""
        MySettings1.ListViewTestsView = System.Windows.Forms.View.LargeIcon
        MySettings1.ResultsConnStr = ""
        MySettings1.ReviewMode = ""
        MySettings1.SettingsKey = ""
        MySettings1.SplitContainerBackColor = System.Drawing.Color.Navy
        MySettings1.SplitContainerPanelBackColor = System.Drawing.SystemColors.Control
        MySettings1.TableFont = New System.Drawing.Font("Verdana", 8.25!)
        MySettings1.XMLImportFolder = ""
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", MySettings1, "BlockHeaderForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings2, "BlockHeaders", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 25)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Installed Test Sets"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListViewTests
        '
        Me.ListViewTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewTests.LargeImageList = Me.ImageListLarge
        Me.ListViewTests.Location = New System.Drawing.Point(193, 28)
        Me.ListViewTests.Name = "ListViewTests"
        Me.ListViewTests.Size = New System.Drawing.Size(382, 264)
        Me.ListViewTests.SmallImageList = Me.ImageListSmall
        Me.ListViewTests.TabIndex = 13
        Me.ListViewTests.UseCompatibleStateImageBehavior = False
        Me.ListViewTests.View = System.Windows.Forms.View.Details
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageListTree
        Me.TreeView1.Location = New System.Drawing.Point(3, 28)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(184, 264)
        Me.TreeView1.TabIndex = 9
        '
        'FolderViewImport
        '
        Me.FolderViewImport.AutoFilterOn = True
        Me.FolderViewImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FolderViewImport.FavFilter = Nothing
        Me.FolderViewImport.Filter = ""
        Me.FolderViewImport.Filters = "*.*"
        Me.FolderViewImport.FirstDate = New Date(CType(0, Long))
        Me.FolderViewImport.Folder = Nothing
        Me.FolderViewImport.LastDate = New Date(9999, 12, 31, 23, 59, 59, 999)
        Me.FolderViewImport.Location = New System.Drawing.Point(10, 10)
        Me.FolderViewImport.Name = "FolderViewImport"
        Me.FolderViewImport.Path = "E:\jsmith\Documents"
        Me.FolderViewImport.ShowCurrentUserData = True
        Me.FolderViewImport.ShowDownloads = True
        Me.FolderViewImport.ShowDropbox = True
        Me.FolderViewImport.ShowMyDocuments = True
        Me.FolderViewImport.Size = New System.Drawing.Size(580, 234)
        Me.FolderViewImport.TabIndex = 6
        Me.FolderViewImport.View = System.Windows.Forms.View.Details
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonImportContent})
        Me.ToolStrip1.Location = New System.Drawing.Point(10, 312)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(10)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(580, 37)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonImportContent
        '
        Me.ToolStripButtonImportContent.Image = CType(resources.GetObject("ToolStripButtonImportContent.Image"), System.Drawing.Image)
        Me.ToolStripButtonImportContent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonImportContent.Name = "ToolStripButtonImportContent"
        Me.ToolStripButtonImportContent.Size = New System.Drawing.Size(152, 34)
        Me.ToolStripButtonImportContent.Text = "Import Selected Files"
        '
        'Helper1
        '
        Me.Helper1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Helper1.Location = New System.Drawing.Point(10, 10)
        Me.Helper1.Name = "Helper1"
        Me.Helper1.Size = New System.Drawing.Size(677, 652)
        Me.Helper1.TabIndex = 0
        Me.Helper1.URLPath = ""
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1321, 672)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Setup"
        Me.Text = "Setup"
        Me.ContextMenuStripTests.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageResults.ResumeLayout(False)
        Me.TabPageResults.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPageImport.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageResults As System.Windows.Forms.TabPage
    Friend WithEvents TabPageImport As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents LabelTests As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonImportContent As System.Windows.Forms.ToolStripButton
    Friend WithEvents Helper1 As Helper
    Friend WithEvents ImageListLarge As System.Windows.Forms.ImageList
    Friend WithEvents ImageListSmall As System.Windows.Forms.ImageList
    Friend WithEvents ImageListTree As System.Windows.Forms.ImageList
    Friend WithEvents ImageListTabs As System.Windows.Forms.ImageList
    Friend WithEvents ContextMenuStripTests As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LargeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListViewTests As System.Windows.Forms.ListView
    Friend WithEvents FolderViewConn As FolderView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonCreateContent As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSelectContent As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNewResults As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSelectResults As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabelPrompt As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBoxFilename As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelResults As System.Windows.Forms.Label
    Friend WithEvents LabelContents As System.Windows.Forms.Label
    Friend WithEvents ConLabel As System.Windows.Forms.Label
    Friend WithEvents ResLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FolderViewImport As FolderView
End Class
