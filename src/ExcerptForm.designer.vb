<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcerptForm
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
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.WelvevioBox1 = New LorsaVia.WelvevioBox()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Location = New System.Drawing.Point(13, 16)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(39, 13)
        Me.LabelTitle.TabIndex = 3
        Me.LabelTitle.Text = "Label1"
        '
        'WelvevioBox1
        '
        Me.WelvevioBox1.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.WelvevioBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WelvevioBox1.BackColor = System.Drawing.Color.White
        Me.WelvevioBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WelvevioBox1.BoxBorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WelvevioBox1.WelvevioColor = System.Drawing.SystemColors.Control
        Me.WelvevioBox1.WelvevioText = ""
        Me.WelvevioBox1.LeftMargin = 10.0!
        Me.WelvevioBox1.Location = New System.Drawing.Point(13, 53)
        Me.WelvevioBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.WelvevioBox1.Name = "WelvevioBox1"
        Me.WelvevioBox1.RightMargin = 10.0!
        Me.WelvevioBox1.Size = New System.Drawing.Size(657, 434)
        Me.WelvevioBox1.TabIndex = 2
        '
        'ExcerptForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 500)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.WelvevioBox1)
        Me.Name = "ExcerptForm"
        Me.Text = "ExcerptForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents WelvevioBox1 As LorsaVia.WelvevioBox
End Class
