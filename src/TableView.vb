Public Class TableView

    Private Sub TableView_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        FormPercentSize(Me, 60)
    End Sub

    Public WriteOnly Property DataSource As Object
        Set(value As Object)
            MyDataGridView.DataSource = value
            ' Replaces the designer's copy mode on every assignment.
            MyDataGridView.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            ' Any source that is not a BindingSource gives Nothing here, leaving the navigator
            ' unbound.
            BindingNavigator1.BindingSource = TryCast(value, BindingSource)
            ' A DataTable gets its own BindingSource, shared by grid and navigator, so the navigator
            ' can still count, add and delete the grid's current row.
            If TypeOf (value) Is DataTable Then
                Dim bs As New BindingSource
                bs.DataSource = value
                bs.RemoveFilter()
                MyDataGridView.DataSource = bs
                BindingNavigator1.BindingSource = bs
            End If
        End Set
    End Property

    Public WriteOnly Property Title As String
        Set(value As String)
            Text = value
        End Set
    End Property

    Private Sub MyDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles MyDataGridView.SelectionChanged
        ToolStripLabelSel.Text = MyDataGridView.SelectedCells.Count
    End Sub


End Class
