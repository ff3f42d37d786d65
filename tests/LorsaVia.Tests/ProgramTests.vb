Imports System.IO

''' <summary>
''' The main window as the program starts it, its Windows menu, and the table view.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartOpensTheHomePaneAndTheDatabaseFiles()
        Dim main As QuizMain = MainWindow()
        main.Show()
        ' Finally closes the main window even when an assertion throws, so a failure does not
        ' leave it open.
        Try
            Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is myBrowser)
            ' And, unlike AndAlso, evaluates both File.Exists calls; the result is the same either
            ' way.
            Assert.True(File.Exists(main.dbTools.ContentFilePath) And File.Exists(main.dbTools.ResultsFilePath))

            ' The Windows menu lays the module windows out side by side.
            Dim other As New Form With {.MdiParent = main}
            other.Show()
            ' The menu item sits behind a non-public instance property, so it is fetched by
            ' reflection. PerformClick then raises its Click event as a user's click would.
            CType(main.GetType.GetProperty("TileVerticalToolStripMenuItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .GetValue(main), ToolStripMenuItem).PerformClick()
            ' With exactly two children, an equal Top and a different Left mean they sit side by
            ' side rather than stacked.
            Assert.Equal(main.MdiChildren(0).Top, main.MdiChildren(1).Top)
            Assert.NotEqual(main.MdiChildren(0).Left, main.MdiChildren(1).Left)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheTableViewShowsTheRowsAndCountsTheSelectedCells()
        Dim table As New DataTable
        table.Columns.Add("Name")
        table.Rows.Add("one")
        table.Rows.Add("two")
        ' These are filled inside the dialog handler while the table view is open, and checked
        ' only after Answering returns.
        Dim counted As String = Nothing, selected As String = Nothing, cells As Integer
        Dialogs.Answering(Sub(f)
                              Dim navigator As BindingNavigator = Find(Of BindingNavigator)(f, "BindingNavigator1")
                              Dim grid As DataGridView = Find(Of DataGridView)(f, "MyDataGridView")
                              ' Making row 1 ("two") current selects its cell and makes it the row
                              ' the navigator's delete acts on.
                              grid.CurrentCell = grid.Rows(1).Cells(0)
                              cells = grid.SelectedCells.Count
                              counted = navigator.CountItem.Text
                              selected = navigator.Items("ToolStripLabelSel").Text
                              ' The navigator deletes the grid's current row.
                              navigator.DeleteItem.PerformClick()
                              f.Close()
                          End Sub,
                          Sub() GetType(QuizMain).Assembly.GetType("LorsaVia.Common").GetMethod("ShowTV").Invoke(Nothing, {table}))
        ' Read before the delete, while both rows still exist.
        Assert.Equal("of 2", counted)
        Assert.Equal(CStr(cells), selected)
        ' Only "one" is left, so the delete removed row 1 from the DataTable passed in, not just
        ' from the grid.
        Assert.Equal({"one"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))))
    End Sub

End Class
