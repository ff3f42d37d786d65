<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tester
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
        Dim MySettings1 As My.MySettings = New My.MySettings
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tester))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridViewTests = New System.Windows.Forms.DataGridView
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStripSimulate = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonSimulate = New System.Windows.Forms.ToolStripButton
        Me.AnswerForm1 = New LorsaVia.AnswerForm
        Me.QuestionForm1 = New LorsaVia.QuestionForm
        Me.Helper1 = New LorsaVia.Helper
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonStart = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabelTargetScore = New System.Windows.Forms.ToolStripLabel
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridViewTests, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripSimulate.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.AnswerForm1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.QuestionForm1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Helper1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1024, 605)
        Me.SplitContainer1.SplitterDistance = 340
        Me.SplitContainer1.SplitterWidth = 5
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridViewTests)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStripSimulate)
        Me.SplitContainer2.Size = New System.Drawing.Size(340, 605)
        Me.SplitContainer2.SplitterDistance = 285
        Me.SplitContainer2.SplitterWidth = 5
        Me.SplitContainer2.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.Location = New System.Drawing.Point(0, 38)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(335, 243)
        Me.TreeView1.TabIndex = 3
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
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings1, "FormLabels", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 35)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "PriveDex Materials"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridViewTests
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTests.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTests.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewTests.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewTests.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTests.Location = New System.Drawing.Point(0, 35)
        Me.DataGridViewTests.MultiSelect = False
        Me.DataGridViewTests.Name = "DataGridViewTests"
        Me.DataGridViewTests.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTests.Size = New System.Drawing.Size(336, 233)
        Me.DataGridViewTests.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Font", MySettings1, "FormLabels", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 31)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Test Sets"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSimulate
        '
        Me.ToolStripSimulate.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripSimulate.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStripSimulate.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSimulate})
        Me.ToolStripSimulate.Location = New System.Drawing.Point(0, 276)
        Me.ToolStripSimulate.Name = "ToolStripSimulate"
        Me.ToolStripSimulate.Size = New System.Drawing.Size(340, 39)
        Me.ToolStripSimulate.TabIndex = 3
        Me.ToolStripSimulate.Text = "ToolStrip1"
        '
        'ToolStripButtonSimulate
        '
        Me.ToolStripButtonSimulate.Image = CType(resources.GetObject("ToolStripButtonSimulate.Image"), System.Drawing.Image)
        Me.ToolStripButtonSimulate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSimulate.Name = "ToolStripButtonSimulate"
        Me.ToolStripButtonSimulate.Size = New System.Drawing.Size(89, 36)
        Me.ToolStripButtonSimulate.Text = "Simulate"
        '
        'AnswerForm1
        '
        Me.AnswerForm1.AnswerGuide = Nothing
        Me.AnswerForm1.ContentBackColor = System.Drawing.Color.White
        Me.AnswerForm1.ContentFont = New System.Drawing.Font("Arial", 14.0!)
        Me.AnswerForm1.CorrectAnswer = Nothing
        Me.AnswerForm1.HeaderFont = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AnswerForm1.IsCorrect = False
        Me.AnswerForm1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic)
        Me.AnswerForm1.Location = New System.Drawing.Point(298, 48)
        Me.AnswerForm1.Name = "AnswerForm1"
        Me.AnswerForm1.Question = Nothing
        Me.AnswerForm1.QuestionInfo = Nothing
        Me.AnswerForm1.Response = Nothing
        Me.AnswerForm1.Size = New System.Drawing.Size(351, 455)
        Me.AnswerForm1.TabIndex = 7
        Me.AnswerForm1.TestInfo = Nothing
        '
        'QuestionForm1
        '
        Me.QuestionForm1.AnswersCol = Nothing
        Me.QuestionForm1.DefaultPicturePath = Nothing
        Me.QuestionForm1.Location = New System.Drawing.Point(43, 24)
        Me.QuestionForm1.Name = "QuestionForm1"
        Me.QuestionForm1.Outlines = Nothing
        Me.QuestionForm1.PoolQues = Nothing
        Me.QuestionForm1.QuesItem = Nothing
        Me.QuestionForm1.QuestionPath = Nothing
        Me.QuestionForm1.ResultItem = Nothing
        Me.QuestionForm1.SelectedChoice = 0
        Me.QuestionForm1.Size = New System.Drawing.Size(191, 162)
        Me.QuestionForm1.Subject = Nothing
        Me.QuestionForm1.TabIndex = 6
        Me.QuestionForm1.WindowColor = System.Drawing.Color.White
        '
        'Helper1
        '
        Me.Helper1.Location = New System.Drawing.Point(23, 203)
        Me.Helper1.Name = "Helper1"
        Me.Helper1.Size = New System.Drawing.Size(241, 227)
        Me.Helper1.TabIndex = 5
        Me.Helper1.URLPath = ""
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButtonStart, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripLabelTargetScore})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 566)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(679, 39)
        Me.BindingNavigator1.TabIndex = 4
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButtonStart
        '
        Me.ToolStripButtonStart.Image = CType(resources.GetObject("ToolStripButtonStart.Image"), System.Drawing.Image)
        Me.ToolStripButtonStart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStart.Name = "ToolStripButtonStart"
        Me.ToolStripButtonStart.Size = New System.Drawing.Size(73, 36)
        Me.ToolStripButtonStart.Text = "Begin"
        Me.ToolStripButtonStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButtonStart.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(39, 36)
        Me.ToolStripLabel1.Text = "Score:"
        '
        'ToolStripLabelTargetScore
        '
        Me.ToolStripLabelTargetScore.AutoSize = False
        Me.ToolStripLabelTargetScore.BackColor = System.Drawing.Color.Blue
        Me.ToolStripLabelTargetScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabelTargetScore.Name = "ToolStripLabelTargetScore"
        Me.ToolStripLabelTargetScore.Size = New System.Drawing.Size(75, 36)
        Me.ToolStripLabelTargetScore.Text = "0 of 0"
        '
        'Tester
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 605)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Tester"
        Me.Text = "Tester"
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
        CType(Me.DataGridViewTests, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripSimulate.ResumeLayout(False)
        Me.ToolStripSimulate.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTests As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSimulate As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonSimulate As System.Windows.Forms.ToolStripButton
    Friend WithEvents Helper1 As LorsaVia.Helper
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonStart As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabelTargetScore As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuestionForm1 As LorsaVia.QuestionForm
    Friend WithEvents AnswerForm1 As LorsaVia.AnswerForm
End Class
