' Hosts a WebBrowser with back, forward and go buttons and an address box. Each navigation,
' whether set through URLPath, the go button or Enter in the address box, first calls the urlmon
' CoInternetSetFeatureEnabled import with the sound-feature constants for the whole process. The
' Navigated handler keeps the address box and stored URL matched to the page actually loaded. The
' CanGoBack and CanGoForward events enable the history buttons only while there is history to move
' through.
Imports System.Runtime.InteropServices

Public Class Helper
    Private mURLPath As String = String.Empty

    <DllImport("urlmon.dll")> Public Shared Function _
    CoInternetSetFeatureEnabled( _
    ByVal FeatureEntry As Integer, _
    <MarshalAs(UnmanagedType.U4)> ByVal dwFlags As Integer, _
    ByVal fEnable As Boolean) As Integer
    End Function
    Const DISABLE_SOUNDS As Integer = 21
    Const SET_FEATURE_ON_PROCESS As Integer = &H2
    ''' <summary>
    ''' The setter only starts navigation and never stores the value; the getter returns the last
    ''' URL reported by Navigated, so reading right after setting can still give the old address.
    ''' </summary>
    Public Property URLPath() As String
        Get
            Return mURLPath
        End Get
        Set(ByVal value As String)
            ' Navigation is skipped while the control is open in the designer.
            If Me.DesignMode = False Then
                CoInternetSetFeatureEnabled(DISABLE_SOUNDS, SET_FEATURE_ON_PROCESS, True)
                WebBrowser1.Navigate(value)
            End If
        End Set
    End Property
    Private Sub Helper_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets the initial button state, because the change events fire only when history later
        ' changes.
        Me.ToolStripButtonGoForward.Enabled = Me.WebBrowser1.CanGoForward
        Me.ToolStripButtonGoBack.Enabled = Me.WebBrowser1.CanGoBack
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButtonGoBack.Click
        'Go back one page
        WebBrowser1.GoBack()

    End Sub

    Private Sub WebBrowser1_CanGoBackChanged(sender As Object, e As EventArgs) Handles WebBrowser1.CanGoBackChanged
        Me.ToolStripButtonGoBack.Enabled = Me.WebBrowser1.CanGoBack
    End Sub

    Private Sub WebBrowser1_CanGoForwardChanged(sender As Object, e As EventArgs) Handles WebBrowser1.CanGoForwardChanged
        Me.ToolStripButtonGoForward.Enabled = Me.WebBrowser1.CanGoForward
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        'Navigate To Url
        CoInternetSetFeatureEnabled(DISABLE_SOUNDS, SET_FEATURE_ON_PROCESS, True)
        WebBrowser1.Navigate(Me.ToolStripTextBoxUrl.Text)
    End Sub

    Private Sub ToolStripButtonGoForward_Click(sender As Object, e As EventArgs) Handles ToolStripButtonGoForward.Click
        'Go forward
        WebBrowser1.GoForward()
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' Uses the URL actually reached, so a redirect shows its target.
        ToolStripTextBoxUrl.Text = e.Url.AbsoluteUri
        mURLPath = e.Url.AbsoluteUri

    End Sub


    Private Sub ToolStripTextBoxUrl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ToolStripTextBoxUrl.KeyPress
        'Navigate to the URL if the user press enter key
        If e.KeyChar = vbCr Then
            ' Marking the key handled stops the text box from processing the Enter key further.
            e.Handled = True
            CoInternetSetFeatureEnabled(DISABLE_SOUNDS, SET_FEATURE_ON_PROCESS, True)
            WebBrowser1.Navigate(Me.ToolStripTextBoxUrl.Text)
        End If
    End Sub

End Class
