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

End Module
