'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ConDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ConDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableOutlines As OutlinesDataTable
    
    Private tableOutlinesAndQuestions As OutlinesAndQuestionsDataTable
    
    Private tableSubjects As SubjectsDataTable
    
    Private tableTests As TestsDataTable
    
    Private tableTestsAndQuestions As TestsAndQuestionsDataTable
    
    Private tableCardTypes As CardTypesDataTable
    
    Private tableQuizzes As QuizzesDataTable
    
    Private tableResourceTypes As ResourceTypesDataTable
    
    Private tableQuestions As QuestionsDataTable
    
    Private tableTestSets As TestSetsDataTable
    
    Private tableCards As CardsDataTable
    
    Private tableQuizQuestions As QuizQuestionsDataTable
    
    Private tableFocused As FocusedDataTable
    
    Private tableTestSetList As TestSetListDataTable
    
    Private tableNonFlash As NonFlashDataTable
    
    Private tableExcerpts As ExcerptsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Outlines")) Is Nothing) Then
                MyBase.Tables.Add(New OutlinesDataTable(ds.Tables("Outlines")))
            End If
            If (Not (ds.Tables("OutlinesAndQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New OutlinesAndQuestionsDataTable(ds.Tables("OutlinesAndQuestions")))
            End If
            If (Not (ds.Tables("Subjects")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsDataTable(ds.Tables("Subjects")))
            End If
            If (Not (ds.Tables("Tests")) Is Nothing) Then
                MyBase.Tables.Add(New TestsDataTable(ds.Tables("Tests")))
            End If
            If (Not (ds.Tables("TestsAndQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New TestsAndQuestionsDataTable(ds.Tables("TestsAndQuestions")))
            End If
            If (Not (ds.Tables("CardTypes")) Is Nothing) Then
                MyBase.Tables.Add(New CardTypesDataTable(ds.Tables("CardTypes")))
            End If
            If (Not (ds.Tables("Quizzes")) Is Nothing) Then
                MyBase.Tables.Add(New QuizzesDataTable(ds.Tables("Quizzes")))
            End If
            If (Not (ds.Tables("ResourceTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ResourceTypesDataTable(ds.Tables("ResourceTypes")))
            End If
            If (Not (ds.Tables("Questions")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionsDataTable(ds.Tables("Questions")))
            End If
            If (Not (ds.Tables("TestSets")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetsDataTable(ds.Tables("TestSets")))
            End If
            If (Not (ds.Tables("Cards")) Is Nothing) Then
                MyBase.Tables.Add(New CardsDataTable(ds.Tables("Cards")))
            End If
            If (Not (ds.Tables("QuizQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New QuizQuestionsDataTable(ds.Tables("QuizQuestions")))
            End If
            If (Not (ds.Tables("Focused")) Is Nothing) Then
                MyBase.Tables.Add(New FocusedDataTable(ds.Tables("Focused")))
            End If
            If (Not (ds.Tables("TestSetList")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetListDataTable(ds.Tables("TestSetList")))
            End If
            If (Not (ds.Tables("NonFlash")) Is Nothing) Then
                MyBase.Tables.Add(New NonFlashDataTable(ds.Tables("NonFlash")))
            End If
            If (Not (ds.Tables("Excerpts")) Is Nothing) Then
                MyBase.Tables.Add(New ExcerptsDataTable(ds.Tables("Excerpts")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Outlines() As OutlinesDataTable
        Get
            Return Me.tableOutlines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OutlinesAndQuestions() As OutlinesAndQuestionsDataTable
        Get
            Return Me.tableOutlinesAndQuestions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Subjects() As SubjectsDataTable
        Get
            Return Me.tableSubjects
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tests() As TestsDataTable
        Get
            Return Me.tableTests
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestsAndQuestions() As TestsAndQuestionsDataTable
        Get
            Return Me.tableTestsAndQuestions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CardTypes() As CardTypesDataTable
        Get
            Return Me.tableCardTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Quizzes() As QuizzesDataTable
        Get
            Return Me.tableQuizzes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResourceTypes() As ResourceTypesDataTable
        Get
            Return Me.tableResourceTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Questions() As QuestionsDataTable
        Get
            Return Me.tableQuestions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestSets() As TestSetsDataTable
        Get
            Return Me.tableTestSets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cards() As CardsDataTable
        Get
            Return Me.tableCards
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QuizQuestions() As QuizQuestionsDataTable
        Get
            Return Me.tableQuizQuestions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Focused() As FocusedDataTable
        Get
            Return Me.tableFocused
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestSetList() As TestSetListDataTable
        Get
            Return Me.tableTestSetList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NonFlash() As NonFlashDataTable
        Get
            Return Me.tableNonFlash
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Excerpts() As ExcerptsDataTable
        Get
            Return Me.tableExcerpts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ConDataSet = CType(MyBase.Clone,ConDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Outlines")) Is Nothing) Then
                MyBase.Tables.Add(New OutlinesDataTable(ds.Tables("Outlines")))
            End If
            If (Not (ds.Tables("OutlinesAndQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New OutlinesAndQuestionsDataTable(ds.Tables("OutlinesAndQuestions")))
            End If
            If (Not (ds.Tables("Subjects")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsDataTable(ds.Tables("Subjects")))
            End If
            If (Not (ds.Tables("Tests")) Is Nothing) Then
                MyBase.Tables.Add(New TestsDataTable(ds.Tables("Tests")))
            End If
            If (Not (ds.Tables("TestsAndQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New TestsAndQuestionsDataTable(ds.Tables("TestsAndQuestions")))
            End If
            If (Not (ds.Tables("CardTypes")) Is Nothing) Then
                MyBase.Tables.Add(New CardTypesDataTable(ds.Tables("CardTypes")))
            End If
            If (Not (ds.Tables("Quizzes")) Is Nothing) Then
                MyBase.Tables.Add(New QuizzesDataTable(ds.Tables("Quizzes")))
            End If
            If (Not (ds.Tables("ResourceTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ResourceTypesDataTable(ds.Tables("ResourceTypes")))
            End If
            If (Not (ds.Tables("Questions")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionsDataTable(ds.Tables("Questions")))
            End If
            If (Not (ds.Tables("TestSets")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetsDataTable(ds.Tables("TestSets")))
            End If
            If (Not (ds.Tables("Cards")) Is Nothing) Then
                MyBase.Tables.Add(New CardsDataTable(ds.Tables("Cards")))
            End If
            If (Not (ds.Tables("QuizQuestions")) Is Nothing) Then
                MyBase.Tables.Add(New QuizQuestionsDataTable(ds.Tables("QuizQuestions")))
            End If
            If (Not (ds.Tables("Focused")) Is Nothing) Then
                MyBase.Tables.Add(New FocusedDataTable(ds.Tables("Focused")))
            End If
            If (Not (ds.Tables("TestSetList")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetListDataTable(ds.Tables("TestSetList")))
            End If
            If (Not (ds.Tables("NonFlash")) Is Nothing) Then
                MyBase.Tables.Add(New NonFlashDataTable(ds.Tables("NonFlash")))
            End If
            If (Not (ds.Tables("Excerpts")) Is Nothing) Then
                MyBase.Tables.Add(New ExcerptsDataTable(ds.Tables("Excerpts")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOutlines = CType(MyBase.Tables("Outlines"),OutlinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutlines) Is Nothing) Then
                Me.tableOutlines.InitVars
            End If
        End If
        Me.tableOutlinesAndQuestions = CType(MyBase.Tables("OutlinesAndQuestions"),OutlinesAndQuestionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutlinesAndQuestions) Is Nothing) Then
                Me.tableOutlinesAndQuestions.InitVars
            End If
        End If
        Me.tableSubjects = CType(MyBase.Tables("Subjects"),SubjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubjects) Is Nothing) Then
                Me.tableSubjects.InitVars
            End If
        End If
        Me.tableTests = CType(MyBase.Tables("Tests"),TestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTests) Is Nothing) Then
                Me.tableTests.InitVars
            End If
        End If
        Me.tableTestsAndQuestions = CType(MyBase.Tables("TestsAndQuestions"),TestsAndQuestionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestsAndQuestions) Is Nothing) Then
                Me.tableTestsAndQuestions.InitVars
            End If
        End If
        Me.tableCardTypes = CType(MyBase.Tables("CardTypes"),CardTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCardTypes) Is Nothing) Then
                Me.tableCardTypes.InitVars
            End If
        End If
        Me.tableQuizzes = CType(MyBase.Tables("Quizzes"),QuizzesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuizzes) Is Nothing) Then
                Me.tableQuizzes.InitVars
            End If
        End If
        Me.tableResourceTypes = CType(MyBase.Tables("ResourceTypes"),ResourceTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResourceTypes) Is Nothing) Then
                Me.tableResourceTypes.InitVars
            End If
        End If
        Me.tableQuestions = CType(MyBase.Tables("Questions"),QuestionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuestions) Is Nothing) Then
                Me.tableQuestions.InitVars
            End If
        End If
        Me.tableTestSets = CType(MyBase.Tables("TestSets"),TestSetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestSets) Is Nothing) Then
                Me.tableTestSets.InitVars
            End If
        End If
        Me.tableCards = CType(MyBase.Tables("Cards"),CardsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCards) Is Nothing) Then
                Me.tableCards.InitVars
            End If
        End If
        Me.tableQuizQuestions = CType(MyBase.Tables("QuizQuestions"),QuizQuestionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuizQuestions) Is Nothing) Then
                Me.tableQuizQuestions.InitVars
            End If
        End If
        Me.tableFocused = CType(MyBase.Tables("Focused"),FocusedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFocused) Is Nothing) Then
                Me.tableFocused.InitVars
            End If
        End If
        Me.tableTestSetList = CType(MyBase.Tables("TestSetList"),TestSetListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestSetList) Is Nothing) Then
                Me.tableTestSetList.InitVars
            End If
        End If
        Me.tableNonFlash = CType(MyBase.Tables("NonFlash"),NonFlashDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNonFlash) Is Nothing) Then
                Me.tableNonFlash.InitVars
            End If
        End If
        Me.tableExcerpts = CType(MyBase.Tables("Excerpts"),ExcerptsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExcerpts) Is Nothing) Then
                Me.tableExcerpts.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ConDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ConDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOutlines = New OutlinesDataTable()
        MyBase.Tables.Add(Me.tableOutlines)
        Me.tableOutlinesAndQuestions = New OutlinesAndQuestionsDataTable()
        MyBase.Tables.Add(Me.tableOutlinesAndQuestions)
        Me.tableSubjects = New SubjectsDataTable()
        MyBase.Tables.Add(Me.tableSubjects)
        Me.tableTests = New TestsDataTable()
        MyBase.Tables.Add(Me.tableTests)
        Me.tableTestsAndQuestions = New TestsAndQuestionsDataTable()
        MyBase.Tables.Add(Me.tableTestsAndQuestions)
        Me.tableCardTypes = New CardTypesDataTable()
        MyBase.Tables.Add(Me.tableCardTypes)
        Me.tableQuizzes = New QuizzesDataTable()
        MyBase.Tables.Add(Me.tableQuizzes)
        Me.tableResourceTypes = New ResourceTypesDataTable()
        MyBase.Tables.Add(Me.tableResourceTypes)
        Me.tableQuestions = New QuestionsDataTable()
        MyBase.Tables.Add(Me.tableQuestions)
        Me.tableTestSets = New TestSetsDataTable()
        MyBase.Tables.Add(Me.tableTestSets)
        Me.tableCards = New CardsDataTable()
        MyBase.Tables.Add(Me.tableCards)
        Me.tableQuizQuestions = New QuizQuestionsDataTable()
        MyBase.Tables.Add(Me.tableQuizQuestions)
        Me.tableFocused = New FocusedDataTable()
        MyBase.Tables.Add(Me.tableFocused)
        Me.tableTestSetList = New TestSetListDataTable()
        MyBase.Tables.Add(Me.tableTestSetList)
        Me.tableNonFlash = New NonFlashDataTable()
        MyBase.Tables.Add(Me.tableNonFlash)
        Me.tableExcerpts = New ExcerptsDataTable()
        MyBase.Tables.Add(Me.tableExcerpts)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOutlines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOutlinesAndQuestions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSubjects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTests() As Boolean
        Return false
    End Function
    
End Class
