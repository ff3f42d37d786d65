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

End Class
