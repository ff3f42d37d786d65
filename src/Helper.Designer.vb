<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Helper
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Helper))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonGoBack = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonGoForward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHome = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBoxUrl = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 28)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(811, 610)
        Me.WebBrowser1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonGoBack, Me.ToolStripButtonGoForward, Me.ToolStripButtonHome, Me.ToolStripSeparator1, Me.ToolStripTextBoxUrl, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(814, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonGoBack
        '
        Me.ToolStripButtonGoBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonGoBack.Image = CType(resources.GetObject("ToolStripButtonGoBack.Image"), System.Drawing.Image)
        Me.ToolStripButtonGoBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGoBack.Name = "ToolStripButtonGoBack"
        Me.ToolStripButtonGoBack.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonGoBack.Text = "ToolStripButton1"
        '
        'ToolStripButtonGoForward
        '
        Me.ToolStripButtonGoForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonGoForward.Image = CType(resources.GetObject("ToolStripButtonGoForward.Image"), System.Drawing.Image)
        Me.ToolStripButtonGoForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGoForward.Name = "ToolStripButtonGoForward"
        Me.ToolStripButtonGoForward.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonGoForward.Text = "ToolStripButton2"
        '
        'ToolStripButtonHome
        '
        Me.ToolStripButtonHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonHome.Image = CType(resources.GetObject("ToolStripButtonHome.Image"), System.Drawing.Image)
        Me.ToolStripButtonHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHome.Name = "ToolStripButtonHome"
        Me.ToolStripButtonHome.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonHome.Text = "Home"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBoxUrl
        '
        Me.ToolStripTextBoxUrl.Name = "ToolStripTextBoxUrl"
        Me.ToolStripTextBoxUrl.Size = New System.Drawing.Size(400, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'Helper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "Helper"
        Me.Size = New System.Drawing.Size(814, 641)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonGoBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonGoForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBoxUrl As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton

End Class
