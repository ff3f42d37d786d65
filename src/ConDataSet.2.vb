Partial Class ConDataSet
    Inherits DataSet

    ''' <summary>
    ''' Row change handler delegates, one per table. Each takes that table's own RowChangeEvent
    ''' argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub ResourceTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceTypesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub SubjectsRowChangeEventHandler(ByVal sender As Object, ByVal e As SubjectsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestSetListRowChangeEventHandler(ByVal sender As Object, ByVal e As TestSetListRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestSetsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestSetsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestsAndQuestionsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestsAndQuestionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestsRowChangeEvent)

End Class
