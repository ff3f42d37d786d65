<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(myBrowser))
        Me.Helper1 = New LorsaVia.Helper
        Me.SuspendLayout()
        '
        'Helper1
        '
        Me.Helper1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Helper1.Location = New System.Drawing.Point(0, 0)
        Me.Helper1.Name = "Helper1"
        Me.Helper1.Size = New System.Drawing.Size(954, 630)
        Me.Helper1.TabIndex = 0
        Me.Helper1.URLPath = Nothing
        '
        'myBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 630)
        Me.ControlBox = False
        Me.Controls.Add(Me.Helper1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "myBrowser"
        Me.Text = "myBrowser"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Helper1 As Helper
End Class
