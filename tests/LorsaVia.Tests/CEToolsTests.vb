Imports System.IO

''' <summary>
''' How CETools tells content files from results files, which Set Up and the start rely on.
''' </summary>
Public Class CEToolsTests

    <Fact>
    Public Sub OnlyAFileOfTheRightKindIsTaken()
        Dim db As CETools = NewDbTools(New ConDataSet, New ResDataSet)
        Dim text As String = Path.Combine(NewFolder(), "notes.sdf")
        File.WriteAllText(text, "not a database")

        Assert.True(db.IsContentFile(db.ContentFilePath))
        Assert.True(db.IsResultsFile(db.ResultsFilePath))
        For Each other As String In {db.ResultsFilePath, text, text & ".missing", ""}
            Assert.False(db.IsContentFile(other))
        Next
        For Each other As String In {db.ContentFilePath, text, text & ".missing", ""}
            Assert.False(db.IsResultsFile(other))
        Next
        Assert.Equal("not a database", File.ReadAllText(text))
    End Sub

    ''' <summary>
    ''' A start reopens the files its settings name, even in a folder whose name has an apostrophe;
    ''' with settings that name no file it takes the files it finds or makes in the application
    ''' data folder. Either way the files it loads count as valid.
    ''' </summary>
    <Fact>
    Public Sub AStartReopensTheSavedFilesOrTakesTheOnesItFindsAsValid()
        Dim folder As String = Path.Combine(NewFolder(), "O'Brien")
        Directory.CreateDirectory(folder)
        Dim first As CETools = NewDbTools(New ConDataSet, New ResDataSet)
        first.ContentFilePath = first.CreateContentSDF(folder, "Contents")
        first.ResultsFilePath = first.CreateResultsSDF(folder, "Results")
        Assert.Equal(Path.Combine(folder, "Contents.sdf"), first.ContentFilePath)
        Settings()("ContentConnStr") = first.ContentConnStr
        Settings()("ResultsConnStr") = first.ResultsConnStr

        Dim db As New CETools(New ConDataSet, New ResDataSet)
        Assert.Equal({first.ContentFilePath, first.ResultsFilePath}, {db.ContentFilePath, db.ResultsFilePath})
        Assert.True(db.ContentValid And db.ResultsValid)

        Settings()("ContentConnStr") = first.MakeConnStr(Path.Combine(folder, "Gone.sdf"))
        Settings()("ResultsConnStr") = first.MakeConnStr(Path.Combine(folder, "Gone.sdf"))
        db = New CETools(New ConDataSet, New ResDataSet)
        Assert.True(db.IsContentFile(db.ContentFilePath) And db.IsResultsFile(db.ResultsFilePath))
        Assert.True(db.ContentValid And db.ResultsValid)
    End Sub

    <Fact>
    Public Sub AReadOnlyAdapterReadsAJoin()
        Dim resDS As New ResDataSet
        Dim db As CETools = NewDbTools(New ConDataSet, resDS)
        LoginFormTests.AddStudent(resDS, 7, "Ann", "Lee", "ann", "pw")
        db.StudentsDA.Update(resDS.Students)
        AddResult(db, resDS, 7, 3, 1)

        Dim table As New DataTable
        db.GetReadResDataAdap("SELECT s.Login, r.QuestionID FROM Students s JOIN TestResults r ON r.StudentID = s.StudentID").Fill(table)
        Assert.Equal("ann 3", table.Rows(0)(0) & " " & table.Rows(0)(1))
    End Sub

End Class
