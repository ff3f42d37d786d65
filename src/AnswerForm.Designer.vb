<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnswerForm
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelTestInfo = New System.Windows.Forms.Label()
        Me.WelvevioBoxAnswerGuide = New LorsaVia.WelvevioBox()
        Me.LabelAnswerGuide = New System.Windows.Forms.Label()
        Me.LabelQuestion = New System.Windows.Forms.Label()
        Me.WelvevioBoxResponse = New LorsaVia.WelvevioBox()
        Me.WelvevioBoxQuestion = New LorsaVia.WelvevioBox()
        Me.LabelCorAns = New System.Windows.Forms.Label()
        Me.LabelResponse = New System.Windows.Forms.Label()
        Me.WelvevioBoxCorrectAnswer = New LorsaVia.WelvevioBox()
        Me.LabelFeedback = New System.Windows.Forms.Label()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelTestInfo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WelvevioBoxAnswerGuide, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelAnswerGuide, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelQuestion, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.WelvevioBoxResponse, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.WelvevioBoxQuestion, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCorAns, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelResponse, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.WelvevioBoxCorrectAnswer, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFeedback, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLogo, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.166667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.166667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.166667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.41667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.166667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.16667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(522, 394)
        Me.TableLayoutPanel1.TabIndex = 15
        '
        'LabelTestInfo
        '
        Me.LabelTestInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTestInfo.Location = New System.Drawing.Point(10, 3)
        Me.LabelTestInfo.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.LabelTestInfo.Name = "LabelTestInfo"
        Me.LabelTestInfo.Size = New System.Drawing.Size(371, 43)
        Me.LabelTestInfo.TabIndex = 8
        Me.LabelTestInfo.Text = "Test:"
        Me.LabelTestInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WelvevioBoxAnswerGuide
        '
        Me.WelvevioBoxAnswerGuide.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.WelvevioBoxAnswerGuide.BoxBorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.WelvevioBoxAnswerGuide, 2)
        Me.WelvevioBoxAnswerGuide.WelvevioColor = System.Drawing.SystemColors.Control
        Me.WelvevioBoxAnswerGuide.WelvevioText = ""
        Me.WelvevioBoxAnswerGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WelvevioBoxAnswerGuide.LeftMargin = 10.0!
        Me.WelvevioBoxAnswerGuide.Location = New System.Drawing.Point(10, 286)
        Me.WelvevioBoxAnswerGuide.Margin = New System.Windows.Forms.Padding(10)
        Me.WelvevioBoxAnswerGuide.Name = "WelvevioBoxAnswerGuide"
        Me.WelvevioBoxAnswerGuide.RightMargin = 10.0!
        Me.WelvevioBoxAnswerGuide.Size = New System.Drawing.Size(502, 98)
        Me.WelvevioBoxAnswerGuide.TabIndex = 13
        '
        'LabelAnswerGuide
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelAnswerGuide, 2)
        Me.LabelAnswerGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAnswerGuide.Location = New System.Drawing.Point(10, 263)
        Me.LabelAnswerGuide.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.LabelAnswerGuide.Name = "LabelAnswerGuide"
        Me.LabelAnswerGuide.Size = New System.Drawing.Size(502, 10)
        Me.LabelAnswerGuide.TabIndex = 12
        Me.LabelAnswerGuide.Text = "Explanation"
        Me.LabelAnswerGuide.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelQuestion
        '
        Me.LabelQuestion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelQuestion.Location = New System.Drawing.Point(10, 52)
        Me.LabelQuestion.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.LabelQuestion.Name = "LabelQuestion"
        Me.LabelQuestion.Size = New System.Drawing.Size(371, 10)
        Me.LabelQuestion.TabIndex = 10
        Me.LabelQuestion.Text = "The Question"
        Me.LabelQuestion.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'WelvevioBoxResponse
        '
        Me.WelvevioBoxResponse.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.WelvevioBoxResponse.BoxBorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.WelvevioBoxResponse, 2)
        Me.WelvevioBoxResponse.WelvevioColor = System.Drawing.SystemColors.Control
        Me.WelvevioBoxResponse.WelvevioText = ""
        Me.WelvevioBoxResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WelvevioBoxResponse.LeftMargin = 10.0!
        Me.WelvevioBoxResponse.Location = New System.Drawing.Point(10, 164)
        Me.WelvevioBoxResponse.Margin = New System.Windows.Forms.Padding(10)
        Me.WelvevioBoxResponse.Name = "WelvevioBoxResponse"
        Me.WelvevioBoxResponse.RightMargin = 10.0!
        Me.WelvevioBoxResponse.Size = New System.Drawing.Size(502, 29)
        Me.WelvevioBoxResponse.TabIndex = 7
        '
        'WelvevioBoxQuestion
        '
        Me.WelvevioBoxQuestion.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.WelvevioBoxQuestion.BoxBorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.WelvevioBoxQuestion, 2)
        Me.WelvevioBoxQuestion.WelvevioColor = System.Drawing.SystemColors.Control
        Me.WelvevioBoxQuestion.WelvevioText = ""
        Me.WelvevioBoxQuestion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WelvevioBoxQuestion.LeftMargin = 10.0!
        Me.WelvevioBoxQuestion.Location = New System.Drawing.Point(10, 75)
        Me.WelvevioBoxQuestion.Margin = New System.Windows.Forms.Padding(10)
        Me.WelvevioBoxQuestion.Name = "WelvevioBoxQuestion"
        Me.WelvevioBoxQuestion.RightMargin = 10.0!
        Me.WelvevioBoxQuestion.Size = New System.Drawing.Size(502, 53)
        Me.WelvevioBoxQuestion.TabIndex = 11
        '
        'LabelCorAns
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelCorAns, 2)
        Me.LabelCorAns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCorAns.Location = New System.Drawing.Point(10, 206)
        Me.LabelCorAns.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.LabelCorAns.Name = "LabelCorAns"
        Me.LabelCorAns.Size = New System.Drawing.Size(502, 10)
        Me.LabelCorAns.TabIndex = 3
        Me.LabelCorAns.Text = "The correct answer is"
        Me.LabelCorAns.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelResponse
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelResponse, 2)
        Me.LabelResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelResponse.Location = New System.Drawing.Point(10, 141)
        Me.LabelResponse.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.LabelResponse.Name = "LabelResponse"
        Me.LabelResponse.Size = New System.Drawing.Size(502, 10)
        Me.LabelResponse.TabIndex = 6
        Me.LabelResponse.Text = "Your response was"
        Me.LabelResponse.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'WelvevioBoxCorrectAnswer
        '
        Me.WelvevioBoxCorrectAnswer.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.WelvevioBoxCorrectAnswer.BoxBorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.WelvevioBoxCorrectAnswer, 2)
        Me.WelvevioBoxCorrectAnswer.WelvevioColor = System.Drawing.SystemColors.Control
        Me.WelvevioBoxCorrectAnswer.WelvevioText = ""
        Me.WelvevioBoxCorrectAnswer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WelvevioBoxCorrectAnswer.LeftMargin = 10.0!
        Me.WelvevioBoxCorrectAnswer.Location = New System.Drawing.Point(10, 229)
        Me.WelvevioBoxCorrectAnswer.Margin = New System.Windows.Forms.Padding(10)
        Me.WelvevioBoxCorrectAnswer.Name = "WelvevioBoxCorrectAnswer"
        Me.WelvevioBoxCorrectAnswer.RightMargin = 10.0!
        Me.WelvevioBoxCorrectAnswer.Size = New System.Drawing.Size(502, 21)
        Me.WelvevioBoxCorrectAnswer.TabIndex = 4
        '
        'LabelFeedback
        '
        Me.LabelFeedback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFeedback.Location = New System.Drawing.Point(394, 49)
        Me.LabelFeedback.Name = "LabelFeedback"
        Me.LabelFeedback.Size = New System.Drawing.Size(125, 16)
        Me.LabelFeedback.TabIndex = 5
        Me.LabelFeedback.Text = "Feedback"
        Me.LabelFeedback.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxLogo.Location = New System.Drawing.Point(394, 3)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(125, 43)
        Me.PictureBoxLogo.TabIndex = 1
        Me.PictureBoxLogo.TabStop = False
        '
        'AnswerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "AnswerForm"
        Me.Size = New System.Drawing.Size(522, 394)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelTestInfo As System.Windows.Forms.Label
    Friend WithEvents WelvevioBoxAnswerGuide As LorsaVia.WelvevioBox
    Friend WithEvents LabelAnswerGuide As System.Windows.Forms.Label
    Friend WithEvents LabelQuestion As System.Windows.Forms.Label
    Friend WithEvents WelvevioBoxResponse As LorsaVia.WelvevioBox
    Friend WithEvents WelvevioBoxQuestion As LorsaVia.WelvevioBox
    Friend WithEvents LabelCorAns As System.Windows.Forms.Label
    Friend WithEvents LabelResponse As System.Windows.Forms.Label
    Friend WithEvents WelvevioBoxCorrectAnswer As LorsaVia.WelvevioBox
    Friend WithEvents LabelFeedback As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
End Class
