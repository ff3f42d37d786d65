''' <summary>
''' Registering a student with the Register dialog that QuizMain keeps.
''' </summary>
Public Class RegisterTests

    Private ReadOnly mResDS As New ResDataSet
    Private ReadOnly mDbTools As CETools = NewDbTools(New ConDataSet, mResDS)

    ''' <summary>
    ''' Fills first name, last name, login and password and presses OK; returns the message boxes' captions.
    ''' </summary>
    Private Shared Function Registering(ByVal reg As Register, ByVal ParamArray boxes() As String) As List(Of String)
        Dim names() As String = {"FirstnameTextBox", "LastnameTextBox", "UsernameTextBox", "PasswordTextBox"}
        For i As Integer = 0 To 3
            reg.Controls(names(i)).Text = boxes(i)
        Next
        Return Dialogs.Answering(Sub(f) f.Close(), Sub() Invoke(reg, "OKClicked"))
    End Function

    <Fact>
    Public Sub AnEmptyBoxOrATakenLoginAddsNobody()
        LoginFormTests.AddStudent(mResDS, 1, "Ann", "Lee", "ann", "pw1")
        Assert.Equal({"Invalid Registration"}, Registering(New Register(mResDS), "Bo", "", "bo", "pw"))
        Assert.Equal({"Invalid Registration"}, Registering(New Register(mResDS), "Bo", "Ray", "ANN", "pw"))
        Assert.Equal(1, mResDS.Students.Count)
    End Sub

    <Fact>
    Public Sub ARegisteredStudentIsSavedAndLogsIn()
        Dim reg As New Register(mResDS)
        Assert.Empty(Registering(reg, "Ada", "Byron", "ada", "pw"))
        Assert.Equal(DialogResult.OK, reg.DialogResult)

        ' A new CETools reads the student back from the results file, and LoginForm's rule logs in.
        Dim resDS As New ResDataSet
        Dim db As New CETools(New ConDataSet, resDS)
        db.ResultsFilePath = mDbTools.ResultsFilePath
        Dim login As New LoginForm(resDS)
        login.Controls("UsernameTextBox").Text = "ada"
        Dialogs.TypeAndEnter(login, "PasswordTextBox", "pw")
        Assert.Equal(reg.StudentRow.StudentID, login.StudentID)
        Assert.Equal("Ada Byron", login.StudentName)
    End Sub

End Class
