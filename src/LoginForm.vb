' Shows a login dialog that checks the typed username and password against the Students table of
' the ResDataSet passed to the constructor. The OK button, or Enter in either text box, filters
' that table through a DataView built from escaped input. A single matching row is stored and the
' dialog closes with OK, while the register and cancel buttons close it with Yes or Cancel. The
' caller reads StudentID and StudentName after an OK result.
Option Strict On
Option Explicit On
Option Infer On

Imports System.Windows.Forms

Public Class LoginForm
    Public Event OKPressed(StudentID As Integer, Firstname As String, Lastname As String)
    Public Event RegisterPressed()
    Public Event CancelPressed()
    Private resDS As ResDataSet
    Private mStudentID As Integer
    Private mStudentRow As ResDataSet.StudentsRow

    Sub New(rDS As ResDataSet)

        ' This call is required by the Windows Form Designer
        InitializeComponent()

        resDS = rDS
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ReadOnly Property StudentID() As Integer
        Get
            Return mStudentID
        End Get
    End Property

    ReadOnly Property StudentName() As String
        Get
            ' mStudentRow is set only by a successful login, so read this after an OK result;
            ' before that the row is Nothing.
            Return mStudentRow.Firstname & " " & mStudentRow.Lastname
        End Get
    End Property

    Private Sub LoginForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        LogoPictureBox.Image = My.Resources.Logo

    End Sub

    ReadOnly Property Username() As String
        Get
            Return UsernameTextBox.Text
        End Get
    End Property

    ReadOnly Property Password() As String
        Get
            Return PasswordTextBox.Text
        End Get
    End Property

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        OKClicked()
    End Sub

    Private Sub OKClicked()
        Dim dv As DataView

        ' Both fields are trimmed before escaping; Login is compared with LIKE, so its pattern
        ' characters are bracketed, while Password uses plain equality and only needs its quotes
        ' doubled.
        dv = New DataView(resDS.Students, "Login like '" & EscapeLikeValue(UsernameTextBox.Text.Trim) & "' and Password='" & EscapeFilterValue(PasswordTextBox.Text.Trim) & "'", "", DataViewRowState.CurrentRows)
        ' Exactly one matching row counts as a login; no match and several matches both show the
        ' same message.
        If dv.Count = 1 Then
            mStudentRow = CType(dv(0).Row, ResDataSet.StudentsRow)
            mStudentID = mStudentRow.StudentID

            ' Setting DialogResult makes ShowDialog return OK to the caller.
            Me.DialogResult = DialogResult.OK

            Me.Close()
        Else
            MessageBox.Show("Either the username or password was incorrect.", "Invalid Login")
        End If
       
    End Sub

    Private Shared Function EscapeFilterValue(value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Shared Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                ' Bracketing makes a wildcard or bracket match itself, e.g. "a*b'" becomes
                ' "a[*]b''" after the quote doubling below.
                sb.Append("[").Append(ch).Append("]")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString().Replace("'", "''")
    End Function

    Private Sub RegisterButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        ' Setting DialogResult on a modal form closes it, and the caller tells registering (Yes)
        ' apart from a login (OK).
        DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub PasswordTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UsernameTextBox.KeyDown, PasswordTextBox.KeyDown
        ' Enter submits only when both boxes hold text; these lengths are checked before OKClicked
        ' trims the values.
        If e.KeyCode = Keys.Return And PasswordTextBox.Text.Length > 0 And UsernameTextBox.Text.Length > 0 Then
            OKClicked()
        End If

    End Sub

    Private Sub MyCancelButton_Click(sender As System.Object, e As System.EventArgs) Handles MyCancelButton.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
       
    End Sub

End Class
