''' <summary>
''' A form that, on load, points Helper1 at default.htm under the HelpRoot setting, and raises
''' ChildClosing with itself when it closes.
''' </summary>
Public Class myBrowser
    Public Event ChildClosing(ByVal child As Form)

    Private Sub myBrowser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        RaiseEvent ChildClosing(Me)
    End Sub

    Private Sub myBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Helper1.URLPath = My.Settings.HelpRoot & "\default.htm"
    End Sub
End Class
