Partial Class ConDataSet
    Inherits DataSet

    ''' <summary>
    ''' Row change handler delegates, one per table. Each takes that table's own RowChangeEvent
    ''' argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub ResourceTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceTypesRowChangeEvent)

    ''' <summary>
    ''' A handler of this type must take an Object sender and a SubjectsRowChangeEvent, so a method
    ''' written for another table's event argument will not bind to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub SubjectsRowChangeEventHandler(ByVal sender As Object, ByVal e As SubjectsRowChangeEvent)

    ''' <summary>
    ''' The sender arrives typed as Object, so a handler that needs the raising table has to cast it
    ''' first.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestSetListRowChangeEventHandler(ByVal sender As Object, ByVal e As TestSetListRowChangeEvent)

    ''' <summary>
    ''' TestSets and TestSetList have separate delegates, each bound to its own argument type, so
    ''' one handler method cannot serve both without a shared base parameter type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestSetsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestSetsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestsAndQuestionsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestsAndQuestionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub TestsRowChangeEventHandler(ByVal sender As Object, ByVal e As TestsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub CardTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As CardTypesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub CardsRowChangeEventHandler(ByVal sender As Object, ByVal e As CardsRowChangeEvent)

    ''' <summary>
    ''' Like every delegate in this class, this one returns nothing, so handlers report back only
    ''' through the objects they are given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub ExcerptsRowChangeEventHandler(ByVal sender As Object, ByVal e As ExcerptsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub FocusedRowChangeEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub NonFlashRowChangeEventHandler(ByVal sender As Object, ByVal e As NonFlashRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub OutlinesAndQuestionsRowChangeEventHandler(ByVal sender As Object, ByVal e As OutlinesAndQuestionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub OutlinesRowChangeEventHandler(ByVal sender As Object, ByVal e As OutlinesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub QuestionsRowChangeEventHandler(ByVal sender As Object, ByVal e As QuestionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub QuizQuestionsRowChangeEventHandler(ByVal sender As Object, ByVal e As QuizQuestionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub QuizzesRowChangeEventHandler(ByVal sender As Object, ByVal e As QuizzesRowChangeEvent)

End Class
