<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reviewer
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
        Dim MySettings1 As My.MySettings = New My.MySettings()
        Dim MySettings2 As My.MySettings = New My.MySettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reviewer))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim MySettings3 As My.MySettings = New My.MySettings()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TreeViewOutline = New System.Windows.Forms.TreeView()
        Me.LabelQuestionsMessage = New System.Windows.Forms.Label()
        Me.DataGridViewQuestions = New System.Windows.Forms.DataGridView()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonClearMarks = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelPosition = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelLevel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonReview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNext = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.QuestionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnswerFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageLevels = New System.Windows.Forms.TabPage()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButtonOrder = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SortByLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RandomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelCount = New System.Windows.Forms.ToolStripLabel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPageTests = New System.Windows.Forms.TabPage()
        Me.DataGridViewTests = New System.Windows.Forms.DataGridView()
        Me.QuestionForm1 = New LorsaVia.QuestionForm()
        Me.AnswerForm1 = New LorsaVia.AnswerForm()
        Me.Helper1 = New LorsaVia.Helper()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageLevels.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTests.SuspendLayout()
        CType(Me.DataGridViewTests, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.QuestionForm1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewQuestions)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AnswerForm1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Helper1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ToolStrip2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1073, 504)
        Me.SplitContainer1.SplitterDistance = 357
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer2.Size = New System.Drawing.Size(357, 504)
        Me.SplitContainer2.SplitterDistance = 241
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TreeViewOutline, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelQuestionsMessage, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(357, 241)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'TreeViewOutline
        '
        Me.TreeViewOutline.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewOutline.Location = New System.Drawing.Point(3, 23)
        Me.TreeViewOutline.Name = "TreeViewOutline"
        Me.TreeViewOutline.Size = New System.Drawing.Size(351, 180)
        Me.TreeViewOutline.TabIndex = 0
        '
        'LabelQuestionsMessage
        '
        Me.LabelQuestionsMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelQuestionsMessage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQuestionsMessage.Location = New System.Drawing.Point(3, 206)
        Me.LabelQuestionsMessage.Name = "LabelQuestionsMessage"
        Me.LabelQuestionsMessage.Size = New System.Drawing.Size(351, 35)
        Me.LabelQuestionsMessage.TabIndex = 2
        Me.LabelQuestionsMessage.Text = "No Questions Available For This Topic"
        Me.LabelQuestionsMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewQuestions
        '
        Me.DataGridViewQuestions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewQuestions.Location = New System.Drawing.Point(233, 206)
        Me.DataGridViewQuestions.Name = "DataGridViewQuestions"
        Me.DataGridViewQuestions.Size = New System.Drawing.Size(198, 141)
        Me.DataGridViewQuestions.TabIndex = 6
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonClearMarks, Me.ToolStripSeparator5, Me.ToolStripLabel3, Me.ToolStripLabelPosition, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripLabelLevel, Me.ToolStripSeparator3, Me.ToolStripButtonReview, Me.ToolStripSeparator4, Me.ToolStripButtonNext})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 465)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(712, 39)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButtonClearMarks
        '
        Me.ToolStripButtonClearMarks.Image = CType(resources.GetObject("ToolStripButtonClearMarks.Image"), System.Drawing.Image)
        Me.ToolStripButtonClearMarks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClearMarks.Name = "ToolStripButtonClearMarks"
        Me.ToolStripButtonClearMarks.Size = New System.Drawing.Size(105, 36)
        Me.ToolStripButtonClearMarks.Text = "Clear Marks"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(58, 36)
        Me.ToolStripLabel3.Text = "Question:"
        '
        'ToolStripLabelPosition
        '
        Me.ToolStripLabelPosition.AutoSize = False
        Me.ToolStripLabelPosition.Name = "ToolStripLabelPosition"
        Me.ToolStripLabelPosition.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripLabelPosition.Text = "0"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 36)
        Me.ToolStripLabel1.Text = "Level:"
        '
        'ToolStripLabelLevel
        '
        Me.ToolStripLabelLevel.AutoSize = False
        Me.ToolStripLabelLevel.Name = "ToolStripLabelLevel"
        Me.ToolStripLabelLevel.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripLabelLevel.Text = "0"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButtonReview
        '
        Me.ToolStripButtonReview.Image = CType(resources.GetObject("ToolStripButtonReview.Image"), System.Drawing.Image)
        Me.ToolStripButtonReview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReview.Name = "ToolStripButtonReview"
        Me.ToolStripButtonReview.Size = New System.Drawing.Size(80, 36)
        Me.ToolStripButtonReview.Text = "Review"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButtonNext
        '
        Me.ToolStripButtonNext.Image = CType(resources.GetObject("ToolStripButtonNext.Image"), System.Drawing.Image)
        Me.ToolStripButtonNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNext.Name = "ToolStripButtonNext"
        Me.ToolStripButtonNext.Size = New System.Drawing.Size(119, 36)
        Me.ToolStripButtonNext.Text = "Next Question"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuestionToolStripMenuItem, Me.AnswerFormToolStripMenuItem, Me.BrowserToolStripMenuItem, Me.TableToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(123, 92)
        '
        'QuestionToolStripMenuItem
        '
        Me.QuestionToolStripMenuItem.Name = "QuestionToolStripMenuItem"
        Me.QuestionToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.QuestionToolStripMenuItem.Text = "Question"
        '
        'AnswerFormToolStripMenuItem
        '
        Me.AnswerFormToolStripMenuItem.Name = "AnswerFormToolStripMenuItem"
        Me.AnswerFormToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AnswerFormToolStripMenuItem.Text = "Answer"
        '
        'BrowserToolStripMenuItem
        '
        Me.BrowserToolStripMenuItem.Name = "BrowserToolStripMenuItem"
        Me.BrowserToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.BrowserToolStripMenuItem.Text = "Browser"
        '
        'TableToolStripMenuItem
        '
        Me.TableToolStripMenuItem.Name = "TableToolStripMenuItem"
        Me.TableToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.TableToolStripMenuItem.Text = "Table"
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
        MySettings1.SplitContainerPanelBackColor = System.Drawing.Color.SkyBlue
        MySettings1.TableFont = New System.Drawing.Font("Verdana", 8.25!)
        MySettings1.XMLImportFolder = ""
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings1, "FormLabels", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = MySettings1.FormLabels
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(351, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Subject Outlines"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageLevels)
        Me.TabControl1.Controls.Add(Me.TabPageTests)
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
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings2, "FormLabels", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = MySettings2.FormLabels
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(357, 259)
        Me.TabControl1.TabIndex = 4
        '
        'TabPageLevels
        '
        Me.TabPageLevels.Controls.Add(Me.ToolStrip1)
        Me.TabPageLevels.Controls.Add(Me.Chart1)
        Me.TabPageLevels.Location = New System.Drawing.Point(4, 25)
        Me.TabPageLevels.Name = "TabPageLevels"
        Me.TabPageLevels.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLevels.Size = New System.Drawing.Size(349, 230)
        Me.TabPageLevels.TabIndex = 1
        Me.TabPageLevels.Text = "Mastery"
        Me.TabPageLevels.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButtonOrder, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripLabelCount})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 188)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(343, 39)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButtonOrder
        '
        Me.ToolStripDropDownButtonOrder.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SortByLevelToolStripMenuItem, Me.RandomizeToolStripMenuItem, Me.SortByTestToolStripMenuItem})
        Me.ToolStripDropDownButtonOrder.Image = CType(resources.GetObject("ToolStripDropDownButtonOrder.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonOrder.Name = "ToolStripDropDownButtonOrder"
        Me.ToolStripDropDownButtonOrder.Size = New System.Drawing.Size(119, 36)
        Me.ToolStripDropDownButtonOrder.Tag = ""
        Me.ToolStripDropDownButtonOrder.Text = "Sort by Level"
        '
        'SortByLevelToolStripMenuItem
        '
        Me.SortByLevelToolStripMenuItem.Image = CType(resources.GetObject("SortByLevelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SortByLevelToolStripMenuItem.Name = "SortByLevelToolStripMenuItem"
        Me.SortByLevelToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.SortByLevelToolStripMenuItem.Tag = "Level"
        Me.SortByLevelToolStripMenuItem.Text = "Sort by Level"
        '
        'RandomizeToolStripMenuItem
        '
        Me.RandomizeToolStripMenuItem.Image = CType(resources.GetObject("RandomizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RandomizeToolStripMenuItem.Name = "RandomizeToolStripMenuItem"
        Me.RandomizeToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.RandomizeToolStripMenuItem.Tag = "Random"
        Me.RandomizeToolStripMenuItem.Text = "Randomize"
        '
        'SortByTestToolStripMenuItem
        '
        Me.SortByTestToolStripMenuItem.Image = CType(resources.GetObject("SortByTestToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SortByTestToolStripMenuItem.Name = "SortByTestToolStripMenuItem"
        Me.SortByTestToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.SortByTestToolStripMenuItem.Tag = "Test"
        Me.SortByTestToolStripMenuItem.Text = "Sort by Test"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(49, 36)
        Me.ToolStripLabel2.Text = "Count:"
        '
        'ToolStripLabelCount
        '
        Me.ToolStripLabelCount.AutoSize = False
        Me.ToolStripLabelCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripLabelCount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabelCount.Name = "ToolStripLabelCount"
        Me.ToolStripLabelCount.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripLabelCount.Text = "0"
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(3, 3)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Series1.YValuesPerPoint = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(343, 182)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'TabPageTests
        '
        Me.TabPageTests.Controls.Add(Me.DataGridViewTests)
        Me.TabPageTests.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTests.Name = "TabPageTests"
        Me.TabPageTests.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTests.Size = New System.Drawing.Size(331, 335)
        Me.TabPageTests.TabIndex = 0
        Me.TabPageTests.Text = "Contents"
        Me.TabPageTests.UseVisualStyleBackColor = True
        '
        'DataGridViewTests
        '
        Me.DataGridViewTests.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewTests.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewTests.Margin = New System.Windows.Forms.Padding(10)
        Me.DataGridViewTests.Name = "DataGridViewTests"
        Me.DataGridViewTests.Size = New System.Drawing.Size(325, 329)
        Me.DataGridViewTests.TabIndex = 1
        '
        'QuestionForm1
        '
        Me.QuestionForm1.AnswersCol = Nothing
        Me.QuestionForm1.DefaultPicturePath = Nothing
        Me.QuestionForm1.Location = New System.Drawing.Point(34, 23)
        Me.QuestionForm1.Name = "QuestionForm1"
        Me.QuestionForm1.Outlines = Nothing
        Me.QuestionForm1.PoolQues = Nothing
        Me.QuestionForm1.QuesItem = Nothing
        Me.QuestionForm1.QuestionPath = Nothing
        Me.QuestionForm1.ResultItem = Nothing
        Me.QuestionForm1.SelectedChoice = 0
        Me.QuestionForm1.Size = New System.Drawing.Size(153, 164)
        Me.QuestionForm1.Subject = Nothing
        Me.QuestionForm1.TabIndex = 7
        Me.QuestionForm1.WindowColor = System.Drawing.Color.White
        '
        'AnswerForm1
        '
        Me.AnswerForm1.AnswerGuide = Nothing
        MySettings3.BlockHeaderForeColor = System.Drawing.Color.Navy
        MySettings3.BlockHeaders = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        MySettings3.ContentConnStr = ""
        MySettings3.CurrentStudentID = 0
        MySettings3.FormLabels = New System.Drawing.Font("Century", 9.0!, System.Drawing.FontStyle.Italic)
        MySettings3.HelpRoot = ""
        MySettings3.ListViewTestsView = System.Windows.Forms.View.LargeIcon
        MySettings3.ResultsConnStr = ""
        MySettings3.ReviewMode = ""
        MySettings3.SettingsKey = ""
        MySettings3.SplitContainerBackColor = System.Drawing.Color.Navy
        MySettings3.SplitContainerPanelBackColor = System.Drawing.Color.SkyBlue
        MySettings3.TableFont = New System.Drawing.Font("Verdana", 8.25!)
        MySettings3.XMLImportFolder = ""
        Me.AnswerForm1.BackColor = MySettings3.SplitContainerPanelBackColor
        Me.AnswerForm1.ContentBackColor = System.Drawing.Color.White
        Me.AnswerForm1.ContentFont = New System.Drawing.Font("Arial", 14.0!)
        Me.AnswerForm1.CorrectAnswer = Nothing
        Me.AnswerForm1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", MySettings3, "SplitContainerPanelBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AnswerForm1.HeaderFont = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AnswerForm1.IsCorrect = False
        Me.AnswerForm1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic)
        Me.AnswerForm1.Location = New System.Drawing.Point(233, 3)
        Me.AnswerForm1.Name = "AnswerForm1"
        Me.AnswerForm1.Question = Nothing
        Me.AnswerForm1.QuestionInfo = Nothing
        Me.AnswerForm1.Response = Nothing
        Me.AnswerForm1.Size = New System.Drawing.Size(188, 166)
        Me.AnswerForm1.TabIndex = 5
        Me.AnswerForm1.TestInfo = Nothing
        '
        'Helper1
        '
        Me.Helper1.Location = New System.Drawing.Point(14, 206)
        Me.Helper1.Name = "Helper1"
        Me.Helper1.Size = New System.Drawing.Size(201, 141)
        Me.Helper1.TabIndex = 4
        Me.Helper1.URLPath = ""
        '
        'Reviewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1073, 504)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Reviewer"
        Me.Text = "Reviewer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridViewQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageLevels.ResumeLayout(False)
        Me.TabPageLevels.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTests.ResumeLayout(False)
        CType(Me.DataGridViewTests, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeViewOutline As System.Windows.Forms.TreeView
    Friend WithEvents LabelQuestionsMessage As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageLevels As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButtonOrder As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SortByLevelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RandomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPageTests As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTests As System.Windows.Forms.DataGridView
    Friend WithEvents QuestionForm1 As QuestionForm
    Friend WithEvents DataGridViewQuestions As System.Windows.Forms.DataGridView
    Friend WithEvents AnswerForm1 As AnswerForm
    Friend WithEvents Helper1 As Helper
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonClearMarks As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelPosition As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelLevel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonReview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents QuestionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnswerFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
