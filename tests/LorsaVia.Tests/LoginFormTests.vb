''' <summary>
''' LoginForm's rule: exactly one student must match login and password.
''' </summary>
Public Class LoginFormTests

    ''' <summary>
    ''' Shared by the test below. The constructor gives it three students, two of whom share login
    ''' "twin" and password "pw2", so that pair matches two rows.
    ''' </summary>
    Private ReadOnly mResDS As New ResDataSet

    Public Sub New()
        AddStudent(mResDS, 1, "Ann", "Lee", "ann", "pw1")
        AddStudent(mResDS, 2, "Bo", "Ray", "twin", "pw2")
        AddStudent(mResDS, 3, "Cy", "Ray", "twin", "pw2")
    End Sub

    ''' <summary>
    ''' Shared so that other test classes can seed students too. The row comes from NewStudentsRow
    ''' so it has the table's columns, and the caller chooses the StudentID.
    ''' </summary>
    Public Shared Sub AddStudent(ByVal resDS As ResDataSet, ByVal ID As Integer, ByVal First As String, ByVal Last As String, ByVal Login As String, ByVal Password As String)
        Dim sr As ResDataSet.StudentsRow = resDS.Students.NewStudentsRow
        sr.StudentID = ID
        sr.Firstname = First
        sr.Lastname = Last
        sr.Login = Login
        sr.Password = Password
        resDS.Students.AddStudentsRow(sr)
    End Sub

    ''' <summary>
    ''' Logs in through the form; Enter in the password box submits. Returns the message boxes' captions.
    ''' </summary>
    Private Function LogIn(ByVal form As LoginForm, ByVal UserName As String, ByVal Password As String) As List(Of String)
        form.Controls("UsernameTextBox").Text = UserName
        ' Any message box raised while Enter is handled gets closed. An empty list therefore means
        ' the login raised no message box at all.
        Return Dialogs.Answering(Sub(f) f.Close(), Sub() Dialogs.TypeAndEnter(form, "PasswordTextBox", Password))
    End Function

    <Fact>
    Public Sub OnlyTheOneMatchingStudentLogsIn()
        Dim form As New LoginForm(mResDS)
        Assert.Empty(LogIn(form, "ann", "pw1"))
        Assert.Equal(1, form.StudentID)
        Assert.Equal("Ann Lee", form.StudentName)

        ' Three failures: a right login with a wrong password, an unknown login, and a pair
        ' matched by students 2 and 3, which breaks the exactly-one rule.
        For Each attempt As String() In {({"ann", "pw2"}), ({"nobody", "pw1"}), ({"twin", "pw2"})}
            ' A new form for each attempt, so the 0 is not read from the form that already holds
            ' StudentID 1.
            form = New LoginForm(mResDS)
            Assert.Equal({"Invalid Login"}, LogIn(form, attempt(0), attempt(1)))
            Assert.Equal(0, form.StudentID)
        Next
    End Sub

End Class
