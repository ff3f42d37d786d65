Imports System.IO
Imports System.Reflection

' The tests drive windows, which share one message loop and one set of open forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Sets the program up as QuizMain joins it: the modules share one content and one results
''' dataset and reach CETools through QuizMain.dbTools, here on fresh files in a folder of the
''' test's own.
''' </summary>
Public Module Fixtures

    ''' <summary>
    ''' A content file to import: a subject with a test of every question type and flashcards.
    ''' </summary>
    Public ReadOnly SampleContent As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "Sample.bin")

    ''' <summary>
    ''' The main window's default instance, the one the program reaches as QuizMain.
    ''' </summary>
    Public Function MainWindow() As QuizMain
        Dim forms As Object = GetType(QuizMain).Assembly.GetType("LorsaVia.My.MyProject") _
            .GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return forms.GetType.GetProperty("QuizMain").GetValue(forms)
    End Function

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "lv" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' A CETools on new blank content and results files, made QuizMain's.
    ''' </summary>
    Public Function NewDbTools(ByVal conDS As ConDataSet, ByVal resDS As ResDataSet) As CETools
        Dim folder As String = NewFolder()
        Dim db As New CETools(conDS, resDS)
        db.ContentFilePath = db.CreateContentSDF(folder, "Contents")
        db.ResultsFilePath = db.CreateResultsSDF(folder, "Results")
        MainWindow().dbTools = db
        Return db
    End Function

    ''' <summary>
    ''' Calls a member that is private to the program, such as an event handler.
    ''' </summary>
    Public Function Invoke(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) _
            .Invoke(target, args)
    End Function

    ''' <summary>
    ''' The control of that name anywhere inside container.
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal container As Control, ByVal name As String) As T
        Return CType(container.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' The program's My.Settings, which is Friend to it: CheckLogin leaves the logged-in student's
    ''' ID there, and Reviewer its order.
    ''' </summary>
    Public Function Settings() As Configuration.ApplicationSettingsBase
        Return GetType(QuizMain).Assembly.GetType("LorsaVia.My.MySettings") _
            .GetProperty("Default", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' A private field of the main window, such as ConDS and ResDS, the datasets of the modules it
    ''' opens.
    ''' </summary>
    Public Function MainField(Of T)(ByVal name As String) As T
        Return GetType(QuizMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainWindow())
    End Function

    ''' <summary>
    ''' The main window shown as the program starts, then switched to fresh files on its own
    ''' datasets, with the sample content imported through Setup's own import.
    ''' </summary>
    Public Function StartWithContent() As CETools
        MainWindow().Show()
        Dim conDS As ConDataSet = MainField(Of ConDataSet)("ConDS")
        Dim resDS As ResDataSet = MainField(Of ResDataSet)("ResDS")
        Dim db As CETools = NewDbTools(conDS, resDS)
        Invoke(New Setup(conDS, resDS, db), "ImportXML", SampleContent)
        Return db
    End Function

    ''' <summary>
    ''' Opens a module as the user does: the main window's menu handler runs, and the login it asks
    ''' for is answered by typing login and password and pressing Enter. An earlier login is
    ''' forgotten first. Returns the module's window.
    ''' </summary>
    Public Function OpenModule(Of T As Form)(ByVal handler As String, ByVal login As String, ByVal password As String) As T
        Dim main As QuizMain = MainWindow()
        GetType(QuizMain).GetField("mStudentID", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, 0)
        Settings()("CurrentStudentID") = 0
        Dialogs.Answering(Sub(f)
                              f.Controls("UsernameTextBox").Text = login
                              Dialogs.TypeAndEnter(f, "PasswordTextBox", password)
                          End Sub,
                          Sub() Invoke(main, handler, main, EventArgs.Empty))
        Return main.MdiChildren.OfType(Of T).Single
    End Function

    ''' <summary>
    ''' Saves a result row of test 1 as Tester writes it. Correct -1 leaves it unanswered, as the
    ''' blank row Tester adds when the test is chosen; History 0 leaves it unreviewed.
    ''' </summary>
    Public Sub AddResult(ByVal db As CETools, ByVal resDS As ResDataSet, ByVal StudentID As Integer, ByVal QuestionID As Integer, ByVal Correct As Integer, Optional ByVal History As Long = 0)
        Dim row As ResDataSet.TestResultsRow = resDS.TestResults.NewTestResultsRow
        row.TestResultID = db.GetNextResID("TestResults")
        row.TestID = 1
        row.QuestionID = QuestionID
        row.StudentID = StudentID
        row.LastModified = Now
        If Correct >= 0 Then
            row.Correct = Correct
            row.Answered = 255
            row.AnswerString = "x"
            row.AnswerID = 0
        End If
        If History > 0 Then row.ReviewHistory = History
        resDS.TestResults.Rows.Add(row)
        db.TestResultsDA.Update(resDS.TestResults)
    End Sub

    ''' <summary>
    ''' Closes the main window, so the next test starts a new one. The modules cancel their own
    ''' closing, so they are disposed first, with the excerpt windows Tester and Reviewer open.
    ''' </summary>
    Public Sub CloseMainWindow()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(w) w.IsMdiChild OrElse TypeOf w Is ExcerptForm).ToList
            f.Dispose()
        Next
        MainWindow().Close()
    End Sub

End Module
