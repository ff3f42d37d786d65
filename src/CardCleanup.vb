''' <summary>
''' Saves through qbTools.QuestionsDA, so content must already be loaded in CETools.
''' </summary>
Public Class CardCleanup
    Dim conDS As ConDataSet
    Dim WithEvents CtypeBS As BindingSource
    Dim QBS As BindingSource
    Dim useDic As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)
    Dim qbTools As CETools


    Public Sub New(ByVal DS As ConDataSet, ByVal Tools As CETools)
        conDS = DS
        qbTools = Tools
        CtypeBS = New BindingSource(conDS, "CardTypes")
        QBS = New BindingSource(conDS, "Questions")
        Run()
    End Sub
    ''' <summary>
    ''' Trimming runs first so labels that differ only by outer spaces collapse before the
    ''' containment check.
    ''' </summary>
    Public Sub Run()
        DoTrim()
        DoEmbedded()
    End Sub
    ''' <summary>
    ''' Distinct labels are keyed without regard to case. Rows whose label contains a shorter label
    ''' get the shorter one. For example, "Irregular Verb" next to "verb" becomes "verb", in lower
    ''' case. Labels are collected longest first, so a label is replaced only before the shorter
    ''' labels it takes are replaced in turn.
    ''' </summary>
    Private Sub DoEmbedded()
        Dim ctList As Collection = New Collection

        For Each qbIn As DataRowView In QBS.Cast(Of DataRowView).OrderByDescending(Function(v) v("CardType").ToString.Length)
            Dim qRow As ConDataSet.QuestionsRow = qbIn.Row
            If Not qRow.IsCardTypeNull Then
                If Not ctList.Contains(qRow.CardType) Then ctList.Add(qRow.CardType, qRow.CardType)
            End If
        Next

        ' The Collection is 1-based, so these bounds visit every pair once.
        For cnt As Integer = 1 To ctList.Count - 1
            For cnt2 As Integer = cnt + 1 To ctList.Count
                Dim s1 As String = ctList(cnt).tolower
                Dim s2 As String = ctList(cnt2).tolower
                ' Labels of two characters or fewer are skipped so a tiny label cannot absorb many
                ' others.
                If (s1.Length > 2) And (s2.Length > 2) Then
                    If (s1.Length >= s2.Length) AndAlso (s1.IndexOf(s2) >= 0) Then QRepl(s1, s2)
                    If (s2.Length >= s1.Length) AndAlso (s2.IndexOf(s1) >= 0) Then QRepl(s2, s1)
                End If
            Next
        Next

        qbTools.QuestionsDA.Update(conDS.Questions)
    End Sub
    Private Sub QRepl(ByVal Orig As String, ByVal Subst As String)
        ' The filter doubles quotes. It matches regardless of case unless the table is
        ' case-sensitive, which is needed because Orig is lower-cased.
        Dim dv As DataView = New DataView(conDS.Questions, "CardType='" & Replace(Orig, "'", "''") & "'", "", DataViewRowState.CurrentRows)
        For Each drv As DataRowView In dv
            Dim drr As ConDataSet.QuestionsRow = drv.Row
            drr.CardType = Subst
        Next
    End Sub
    ''' <summary>
    ''' Only labels that actually change are assigned, so untouched rows stay unmodified and Update
    ''' writes just the trimmed ones.
    ''' </summary>
    Private Sub DoTrim()
        For Each qbIn As DataRowView In QBS
            Dim qRow As ConDataSet.QuestionsRow = qbIn.Row
            If Not qRow.IsCardTypeNull Then
                If qRow.CardType <> qRow.CardType.Trim Then qRow.CardType = qRow.CardType.Trim
            End If
        Next
        qbTools.QuestionsDA.Update(conDS.Questions)
    End Sub
End Class
