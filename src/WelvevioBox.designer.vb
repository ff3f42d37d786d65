<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WelvevioBox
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
        Me.rtBox = New System.Windows.Forms.RichTextBox()
        Me.rtHidden = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'rtBox
        '
        Me.rtBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtBox.DetectUrls = False
        Me.rtBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtBox.Location = New System.Drawing.Point(0, 0)
        Me.rtBox.Name = "rtBox"
        Me.rtBox.ReadOnly = True
        Me.rtBox.Size = New System.Drawing.Size(560, 490)
        Me.rtBox.TabIndex = 2
        Me.rtBox.Text = ""
        '
        'rtHidden
        '
        Me.rtHidden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtHidden.Location = New System.Drawing.Point(0, 0)
        Me.rtHidden.Name = "rtHidden"
        Me.rtHidden.Size = New System.Drawing.Size(560, 490)
        Me.rtHidden.TabIndex = 3
        Me.rtHidden.Text = ""
        '
        'WelvevioBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rtBox)
        Me.Controls.Add(Me.rtHidden)
        Me.Name = "WelvevioBox"
        Me.Size = New System.Drawing.Size(560, 490)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtBox As System.Windows.Forms.RichTextBox
    Friend WithEvents rtHidden As System.Windows.Forms.RichTextBox

End Class
