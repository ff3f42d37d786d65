<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Flashcards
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Flashcards))
        Dim MySettings1 As My.MySettings = New My.MySettings()
        Dim MySettings2 As My.MySettings = New My.MySettings()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ContextMenuStripView = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.QuestionGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageListTypesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStripTypes = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LargeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageListTypesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TreeViewOutline = New System.Windows.Forms.TreeView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelTotalCards = New System.Windows.Forms.ToolStripLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListViewTypes = New System.Windows.Forms.ListView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Helper1 = New LorsaVia.Helper()
        Me.TableLayoutPanelCards = New System.Windows.Forms.TableLayoutPanel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ButtonNeedsWork = New System.Windows.Forms.Button()
        Me.ButtonMastered = New System.Windows.Forms.Button()
        Me.PanelCard = New System.Windows.Forms.Panel()
        Me.BindingNavigatorCards = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButtonClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonStart = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelStatus = New System.Windows.Forms.ToolStripLabel()
        Me.ContextMenuStripView.SuspendLayout()
        Me.ContextMenuStripTypes.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelCards.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorCards, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorCards.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStripView
        '
        Me.ContextMenuStripView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuestionGridToolStripMenuItem, Me.HelpToolStripMenuItem, Me.CardsToolStripMenuItem})
        Me.ContextMenuStripView.Name = "ContextMenuStripView"
        Me.ContextMenuStripView.Size = New System.Drawing.Size(148, 70)
        '
        'QuestionGridToolStripMenuItem
        '
        Me.QuestionGridToolStripMenuItem.Name = "QuestionGridToolStripMenuItem"
        Me.QuestionGridToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.QuestionGridToolStripMenuItem.Text = "Question Grid"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CardsToolStripMenuItem
        '
        Me.CardsToolStripMenuItem.Name = "CardsToolStripMenuItem"
        Me.CardsToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CardsToolStripMenuItem.Text = "Cards"
        '
        'ImageListTypesSmall
        '
        Me.ImageListTypesSmall.ImageStream = CType(resources.GetObject("ImageListTypesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTypesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTypesSmall.Images.SetKeyName(0, "card")
        Me.ImageListTypesSmall.Images.SetKeyName(1, "subject")
        '
        'ContextMenuStripTypes
        '
        Me.ContextMenuStripTypes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LargeIconsToolStripMenuItem, Me.SmallIconsToolStripMenuItem, Me.ListToolStripMenuItem, Me.DetailsToolStripMenuItem})
        Me.ContextMenuStripTypes.Name = "ContextMenuStripTypes"
        Me.ContextMenuStripTypes.Size = New System.Drawing.Size(135, 92)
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
        'ImageListTypesLarge
        '
        Me.ImageListTypesLarge.ImageStream = CType(resources.GetObject("ImageListTypesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTypesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTypesLarge.Images.SetKeyName(0, "card")
        Me.ImageListTypesLarge.Images.SetKeyName(1, "subject")
        '
        'SplitContainer1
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
        Me.SplitContainer1.BackColor = MySettings1.SplitContainerBackColor
        Me.SplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings1, "SplitContainerBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Helper1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanelCards)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BindingNavigatorCards)
        Me.SplitContainer1.Size = New System.Drawing.Size(1106, 597)
        Me.SplitContainer1.SplitterDistance = 339
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.BackColor = MySettings1.SplitContainerBackColor
        Me.SplitContainer2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings1, "SplitContainerBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = MySettings1.SplitContainerPanelBackColor
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TreeViewOutline)
        Me.SplitContainer2.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings1, "SplitContainerPanelBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = MySettings1.SplitContainerPanelBackColor
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStrip1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ListViewTypes)
        Me.SplitContainer2.Panel2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings1, "SplitContainerPanelBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer2.Size = New System.Drawing.Size(333, 591)
        Me.SplitContainer2.SplitterDistance = 217
        Me.SplitContainer2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Cards by Subject Outline"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TreeViewOutline
        '
        Me.TreeViewOutline.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        MySettings2.SplitContainerPanelBackColor = System.Drawing.Color.SkyBlue
        MySettings2.TableFont = New System.Drawing.Font("Verdana", 8.25!)
        MySettings2.XMLImportFolder = ""
        Me.TreeViewOutline.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings2, "TableFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TreeViewOutline.HideSelection = False
        Me.TreeViewOutline.Location = New System.Drawing.Point(0, 20)
        Me.TreeViewOutline.Name = "TreeViewOutline"
        Me.TreeViewOutline.Size = New System.Drawing.Size(327, 193)
        Me.TreeViewOutline.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripLabelTotalCards})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 331)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(333, 39)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(89, 36)
        Me.ToolStripButton1.Text = "All Types"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(68, 36)
        Me.ToolStripLabel1.Text = "Total Cards:"
        '
        'ToolStripLabelTotalCards
        '
        Me.ToolStripLabelTotalCards.AutoSize = False
        Me.ToolStripLabelTotalCards.Name = "ToolStripLabelTotalCards"
        Me.ToolStripLabelTotalCards.Size = New System.Drawing.Size(40, 36)
        Me.ToolStripLabelTotalCards.Text = "0"
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(333, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Select Cards by Card Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListViewTypes
        '
        Me.ListViewTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewTypes.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings2, "TableFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ListViewTypes.HideSelection = False
        Me.ListViewTypes.Location = New System.Drawing.Point(0, 20)
        Me.ListViewTypes.Name = "ListViewTypes"
        Me.ListViewTypes.Size = New System.Drawing.Size(330, 308)
        Me.ListViewTypes.TabIndex = 3
        Me.ListViewTypes.UseCompatibleStateImageBehavior = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(37, 26)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(292, 217)
        Me.DataGridView1.TabIndex = 7
        '
        'Helper1
        '
        Me.Helper1.Location = New System.Drawing.Point(355, 23)
        Me.Helper1.Name = "Helper1"
        Me.Helper1.Size = New System.Drawing.Size(317, 220)
        Me.Helper1.TabIndex = 6
        Me.Helper1.URLPath = ""
        '
        'TableLayoutPanelCards
        '
        Me.TableLayoutPanelCards.ColumnCount = 2
        Me.TableLayoutPanelCards.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanelCards.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanelCards.Controls.Add(Me.Chart1, 1, 2)
        Me.TableLayoutPanelCards.Controls.Add(Me.ButtonNeedsWork, 1, 1)
        Me.TableLayoutPanelCards.Controls.Add(Me.ButtonMastered, 1, 0)
        Me.TableLayoutPanelCards.Controls.Add(Me.PanelCard, 0, 0)
        Me.TableLayoutPanelCards.Location = New System.Drawing.Point(38, 271)
        Me.TableLayoutPanelCards.Name = "TableLayoutPanelCards"
        Me.TableLayoutPanelCards.RowCount = 3
        Me.TableLayoutPanelCards.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelCards.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelCards.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelCards.Size = New System.Drawing.Size(291, 223)
        Me.TableLayoutPanelCards.TabIndex = 5
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ContextMenuStrip = Me.ContextMenuStripView
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Location = New System.Drawing.Point(206, 151)
        Me.Chart1.Name = "Chart1"
        Series2.ChartArea = "ChartArea1"
        Series2.Name = "Series1"
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(82, 69)
        Me.Chart1.TabIndex = 8
        Me.Chart1.Text = "Chart1"
        '
        'ButtonNeedsWork
        '
        Me.ButtonNeedsWork.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNeedsWork.BackColor = System.Drawing.Color.Red
        Me.ButtonNeedsWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNeedsWork.Image = CType(resources.GetObject("ButtonNeedsWork.Image"), System.Drawing.Image)
        Me.ButtonNeedsWork.Location = New System.Drawing.Point(206, 77)
        Me.ButtonNeedsWork.Name = "ButtonNeedsWork"
        Me.ButtonNeedsWork.Size = New System.Drawing.Size(82, 68)
        Me.ButtonNeedsWork.TabIndex = 6
        Me.ButtonNeedsWork.Tag = "Needs Work"
        Me.ButtonNeedsWork.Text = "This One Needs More Work."
        Me.ButtonNeedsWork.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonNeedsWork.UseVisualStyleBackColor = False
        '
        'ButtonMastered
        '
        Me.ButtonMastered.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMastered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMastered.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMastered.Image = CType(resources.GetObject("ButtonMastered.Image"), System.Drawing.Image)
        Me.ButtonMastered.Location = New System.Drawing.Point(206, 3)
        Me.ButtonMastered.Name = "ButtonMastered"
        Me.ButtonMastered.Size = New System.Drawing.Size(82, 68)
        Me.ButtonMastered.TabIndex = 5
        Me.ButtonMastered.Tag = "Mastered"
        Me.ButtonMastered.Text = "I Know This One!"
        Me.ButtonMastered.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMastered.UseVisualStyleBackColor = False
        '
        'PanelCard
        '
        Me.PanelCard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelCard.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCard.Location = New System.Drawing.Point(0, 0)
        Me.PanelCard.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCard.Name = "PanelCard"
        Me.TableLayoutPanelCards.SetRowSpan(Me.PanelCard, 3)
        Me.PanelCard.Size = New System.Drawing.Size(203, 223)
        Me.PanelCard.TabIndex = 4
        '
        'BindingNavigatorCards
        '
        Me.BindingNavigatorCards.AddNewItem = Nothing
        Me.BindingNavigatorCards.CountItem = Nothing
        Me.BindingNavigatorCards.DeleteItem = Nothing
        Me.BindingNavigatorCards.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorCards.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigatorCards.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonClear, Me.ToolStripSeparator3, Me.ToolStripButtonStart, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripLabelStatus})
        Me.BindingNavigatorCards.Location = New System.Drawing.Point(0, 558)
        Me.BindingNavigatorCards.MoveFirstItem = Nothing
        Me.BindingNavigatorCards.MoveLastItem = Nothing
        Me.BindingNavigatorCards.MoveNextItem = Nothing
        Me.BindingNavigatorCards.MovePreviousItem = Nothing
        Me.BindingNavigatorCards.Name = "BindingNavigatorCards"
        Me.BindingNavigatorCards.PositionItem = Nothing
        Me.BindingNavigatorCards.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BindingNavigatorCards.Size = New System.Drawing.Size(763, 39)
        Me.BindingNavigatorCards.TabIndex = 3
        Me.BindingNavigatorCards.Text = "BindingNavigator1"
        '
        'ToolStripButtonClear
        '
        Me.ToolStripButtonClear.Image = CType(resources.GetObject("ToolStripButtonClear.Image"), System.Drawing.Image)
        Me.ToolStripButtonClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClear.Name = "ToolStripButtonClear"
        Me.ToolStripButtonClear.Size = New System.Drawing.Size(105, 36)
        Me.ToolStripButtonClear.Text = "Clear Marks"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButtonStart
        '
        Me.ToolStripButtonStart.Image = CType(resources.GetObject("ToolStripButtonStart.Image"), System.Drawing.Image)
        Me.ToolStripButtonStart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStart.Name = "ToolStripButtonStart"
        Me.ToolStripButtonStart.Size = New System.Drawing.Size(73, 36)
        Me.ToolStripButtonStart.Text = "Begin"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(42, 36)
        Me.ToolStripLabel2.Text = "Status:"
        '
        'ToolStripLabelStatus
        '
        Me.ToolStripLabelStatus.AutoSize = False
        Me.ToolStripLabelStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripLabelStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabelStatus.Name = "ToolStripLabelStatus"
        Me.ToolStripLabelStatus.Size = New System.Drawing.Size(89, 36)
        Me.ToolStripLabelStatus.Text = "Unviewed"
        '
        'Flashcards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 597)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Flashcards"
        Me.Text = "Flashcards"
        Me.ContextMenuStripView.ResumeLayout(False)
        Me.ContextMenuStripTypes.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelCards.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorCards, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorCards.ResumeLayout(False)
        Me.BindingNavigatorCards.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelTotalCards As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeViewOutline As System.Windows.Forms.TreeView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListViewTypes As System.Windows.Forms.ListView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Helper1 As LorsaVia.Helper
    Friend WithEvents TableLayoutPanelCards As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonNeedsWork As System.Windows.Forms.Button
    Friend WithEvents ButtonMastered As System.Windows.Forms.Button
    Friend WithEvents PanelCard As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigatorCards As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButtonClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonStart As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ContextMenuStripView As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents QuestionGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageListTypesSmall As System.Windows.Forms.ImageList
    Friend WithEvents ContextMenuStripTypes As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LargeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageListTypesLarge As System.Windows.Forms.ImageList
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
