''' <summary>
''' Registration dialog, kept and reused by QuizMain. OK adds the student to resDS.Students, saves
''' the row to the results file and closes with OK; Cancel closes with Cancel.
''' </summary>
Public Class Register
    Private resDS As ResDataSet
    Private mStudentRow As ResDataSet.StudentsRow

    Sub New(ByVal rDS As ResDataSet)

        ' This call is required by the Windows Form Designer
        InitializeComponent()

        resDS = rDS

    End Sub

    ''' <summary>
    ''' The new student's row; Nothing until a registration succeeds.
    ''' </summary>
    ReadOnly Property StudentRow() As ResDataSet.StudentsRow
        Get
            Return mStudentRow
        End Get
    End Property

    Private Sub Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        LogoPictureBox.Image = My.Resources.Logo

    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        OKClicked()
    End Sub

    ''' <summary>
    ''' Refuses an empty box, and a login another student has, since LoginForm refuses a login and
    ''' password that match two students. Group and AuxID stay empty.
    ''' </summary>
    Private Sub OKClicked()
        Dim sFirstname As String = FirstnameTextBox.Text.Trim
        Dim sLastname As String = LastnameTextBox.Text.Trim
        Dim sLogin As String = UsernameTextBox.Text.Trim
        Dim sPassword As String = PasswordTextBox.Text.Trim

        If sFirstname.Length = 0 Or sLastname.Length = 0 Or sLogin.Length = 0 Or sPassword.Length = 0 Then
            MessageBox.Show("Please fill in every box.", "Invalid Registration")
            Exit Sub
        End If

        ' Logins are compared as LoginForm matches them: without regard to case.
        For Each sr As ResDataSet.StudentsRow In resDS.Students
            If String.Compare(sr.Login.Trim, sLogin, True) = 0 Then
                MessageBox.Show("That user name is taken. Please choose another.", "Invalid Registration")
                Exit Sub
            End If
        Next

        Dim NewRow As ResDataSet.StudentsRow = resDS.Students.NewStudentsRow
        With NewRow
            .StudentID = QuizMain.dbTools.GetNextResID("Students")
            .Firstname = sFirstname
            .Lastname = sLastname
            .Login = sLogin
            .Password = sPassword
        End With
        resDS.Students.AddStudentsRow(NewRow)
        QuizMain.dbTools.StudentsDA.Update(resDS.Students)
        mStudentRow = NewRow

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub MyCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCancelButton.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
