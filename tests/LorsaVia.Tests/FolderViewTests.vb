Imports System.IO

''' <summary>
''' The folder listing rules of FolderView, the folder pane of Set Up.
''' </summary>
Public Class FolderViewTests

    Private ReadOnly mFolder As String = Path.Combine(Path.GetTempPath(), "fv" & Guid.NewGuid.ToString("N"))

    Public Sub New()
        ' Each test gets its own folder holding a subfolder, two .sdf files and one .bin file, so
        ' patterns, dates and filter each have files to separate.
        Directory.CreateDirectory(Path.Combine(mFolder, "sub"))
        File.WriteAllText(Path.Combine(mFolder, "alpha.sdf"), "a")
        ' Only alpha gets an older write time, so a date bound between the two can tell alpha from
        ' beta.
        File.SetLastWriteTime(Path.Combine(mFolder, "alpha.sdf"), New Date(2020, 1, 1))
        File.WriteAllText(Path.Combine(mFolder, "beta.sdf"), "b")
        File.WriteAllText(Path.Combine(mFolder, "gamma.bin"), "c")
    End Sub

    Private Shared Function Listed(ByVal fv As FolderView) As String
        Dim names As New List(Of String)
        For Each item As ListViewItem In CType(fv.Controls("ListViewFiles"), ListView).Items
            ' Only rows whose Tag is a FileInfo are counted, and the names are sorted, so the
            ' expected strings name files alone and ignore the list's own order.
            If TypeOf item.Tag Is FileInfo Then names.Add(item.Text)
        Next
        names.Sort()
        Return String.Join(",", names)
    End Function

    <Fact>
    Public Sub ListsTheFilesThatMatchPatternDatesAndFilter()
        Dim fv As New FolderView
        ' Several wildcards can be given at once, separated by semicolons.
        fv.SetPath(mFolder, "*.sdf;*.bin")
        Assert.Equal("alpha.sdf,beta.sdf,gamma.bin", Listed(fv))
        fv.SetPath(mFolder, "*.sdf")
        Assert.Equal("alpha.sdf,beta.sdf", Listed(fv))
        fv.FirstDate = New Date(2021, 1, 1)
        Assert.Equal("beta.sdf", Listed(fv))
        ' The lower bound is reset before the upper one is tested, so each assertion checks one
        ' bound alone.
        fv.FirstDate = Date.MinValue
        fv.LastDate = New Date(2021, 1, 1)
        Assert.Equal("alpha.sdf", Listed(fv))
        fv.LastDate = Date.MaxValue
        ' "ALP" keeps alpha.sdf although the name is lower case.
        fv.Filter = "ALP"
        Assert.Equal("alpha.sdf", Listed(fv))
    End Sub

    <Fact>
    Public Sub AFileShowsItsFolderAndAMissingPathShowsNothing()
        Dim fv As New FolderView
        ' A file path lists its folder, which becomes Path.
        fv.SetPath(Path.Combine(mFolder, "gamma.bin"), "*.bin")
        Assert.Equal(mFolder, fv.Path)
        Assert.Equal("gamma.bin", Listed(fv))
        ' Setting Path to a missing folder empties the list without an exception, while SetPath on
        ' the same folder throws PathNotFoundException.
        fv.Path = Path.Combine(mFolder, "missing")
        Assert.Equal("", Listed(fv))
        Assert.Throws(Of PathNotFoundException)(Sub() fv.SetPath(Path.Combine(mFolder, "missing"), "*.sdf"))
    End Sub

    ''' <summary>
    ''' The sorter a column click sets compares numbers by value, thousands separators and all.
    ''' </summary>
    <Fact>
    Public Sub NumbersSortByValue()
        ' Compared as text, "1,200" would come before "900".
        Dim small As New ListViewItem({"a", "900"}), large As New ListViewItem({"b", "1,200"})
        Assert.True(New clsListviewSorter(1, SortOrder.Ascending).Compare(small, large) < 0)
        Assert.True(New clsListviewSorter(1, SortOrder.Descending).Compare(small, large) > 0)
    End Sub

End Class
