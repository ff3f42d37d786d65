''' <summary>
''' Holds one literature excerpt with its author line, work name and title, and can build these from
''' a question's text fields. The question-based constructors hand the question and five answers to
''' Init, which sorts each field by its markers and renders the bracketed passage as HTML table
''' rows. While doing so it records, for every word, the row that word lands on. LineRefs reads that
''' record to turn word-number tags in other text into line references, so it has something to look
''' up only after Init has run.
''' </summary>
Public Class LitExcerpt
    Private mExcerptID As Integer
    Private mTitle As String
    Private mAuthorLine As String
    Private mNote As String
    Private mExcerpt As String
    Private mDocument As String
    Private mExcerptTitle As String

    ''' <summary>
    ''' Keyed by the running word number as a string, each item is the output row that word was
    ''' placed on; Init clears and refills it and LineRefs reads it.
    ''' </summary>
    Private mLineByWord As New Collection

    ''' <summary>
    ''' Stores the values as given without parsing, so mLineByWord stays empty and LineRefs returns
    ''' its input unchanged.
    ''' </summary>
    Sub New(ExcerptID As Integer, Title As String, _
            AuthorLine As String, Note As String, _
            Excerpt As String, Document As String, ExcerptTitle As String)
        mExcerptID = ExcerptID
        mTitle = Title
        mAuthorLine = AuthorLine
        mNote = Note
        mExcerpt = Excerpt
        mDocument = Document
        mExcerptTitle = ExcerptTitle
    End Sub

    Sub New(Ques As Question)
        Init(Ques.Question, Ques.Answer1, Ques.Answer2, Ques.Answer3, Ques.Answer4, Ques.Answer5)
    End Sub

    Sub New(Ques As String, Ans1 As String, Ans2 As String, Ans3 As String, Ans4 As String, Ans5 As String)
        Init(Ques, Ans1, Ans2, Ans3, Ans4, Ans5)
    End Sub

    ''' <summary>
    ''' Only non-empty fields longer than nine characters are examined, and each takes the first
    ''' matching case: author tag, work tag, leading asterisk or leading double bracket; other
    ''' fields are ignored, and a later field of the same kind overwrites an earlier one.
    ''' </summary>
    Private Sub Init(Ques As String, Ans1 As String, Ans2 As String, Ans3 As String, Ans4 As String, Ans5 As String)
        'Collect the excerpt text strings w/o separators

        Dim excerptline As String
        Dim trimchar As String
        Dim bracketchar As String
        Dim paras As New Collection
        Dim para As String
        Dim ParaLines As String()
        Dim paracount As Integer
        Dim Line As String
        Dim paralineprefix As String
        Dim Lines As String
        Dim Words As String()
        Dim Word As String
        Dim WordNo As Integer

        If Ques.Length > 0 Then paras.Add(Ques)
        If Ans1.Length > 0 Then paras.Add(Ans1)
        If Ans2.Length > 0 Then paras.Add(Ans2)
        If Ans3.Length > 0 Then paras.Add(Ans3)
        If Ans4.Length > 0 Then paras.Add(Ans4)
        If Ans5.Length > 0 Then paras.Add(Ans5)

        For Each Lines In paras
            If Lines.Length > 9 Then
                ' Both tags are removed wherever they occur, and the whole remaining field,
                ' including any text outside the tags, becomes the author line.
                If Lines.Contains("<author>") Then
                    Lines = Replace(Lines, "<author>", "")
                    Lines = Replace(Lines, "</author>", "")
                    mAuthorLine = Lines
                ElseIf Lines.Contains("<work>") Then
                    Lines = Replace(Lines, "<work>", "")
                    Lines = Replace(Lines, "</work>", "")
                    mDocument = Lines

                ElseIf Lines.Substring(0, 1) = "*" Then
                    trimchar = "*"
                    ' Only asterisks are trimmed, from both ends, so "**The Raven**" yields "The
                    ' Raven" but surrounding spaces would remain.
                    Lines = Lines.Trim(trimchar.ToCharArray)
                    mExcerptTitle = Lines

                ElseIf Lines.Substring(0, 2) = "[[" Then
                    ' The two Trim calls strip every leading and trailing bracket; the break
                    ' markers then become line feeds so the passage can be split into source
                    ' lines.
                    bracketchar = "["
                    Lines = Lines.Trim(bracketchar.ToCharArray)
                    bracketchar = "]"
                    Lines = Lines.Trim(bracketchar.ToCharArray)
                    Lines = Replace(Lines, "cr:", "")
                    Lines = Replace(Lines, "<br>", vbLf)
                    Lines = Replace(Lines, "<br />", vbLf)
                    Lines = Trim(Lines)

                    ' Emptied first so word numbers restart at 1 for this passage, since adding an
                    ' existing key to a Collection raises an error.
                    While mLineByWord.Count > 0
                        mLineByWord.Remove(1)
                    End While
                    paralineprefix = String.Empty
                    ' paracount is the 1-based output row number and rises for every row emitted,
                    ' whether it comes from a source line or from wrapping.
                    paracount = 1
                    ParaLines = Split(Lines, vbLf)
                    excerptline = String.Empty
                    para = String.Empty
                    WordNo = 0

                    For Each Line In ParaLines
                        Words = Split(Line, " ")
                        para = String.Empty
                        excerptline = "<tr><td class=""excerpt"">"
                        ' Only every fifth row shows its number, so rows 5, 10, 15 and so on are
                        ' labelled.
                        If paracount Mod 5 = 0 Then
                            excerptline = excerptline & paracount
                        End If
                        excerptline = excerptline & "</td><td class=""para"">"
                        For Each Word In Words
                            ' para holds the text already on this row, each word with a trailing
                            ' space, and the test runs before the word is added: with 85
                            ' characters on the row, a 6-letter word gives 91, so a new row is
                            ' started and the word goes there.
                            If (para.Length + Word.Length) > 90 Then
                                excerptline = excerptline & "</td></tr>" & vbCrLf
                                paralineprefix = paralineprefix & excerptline
                                paracount = paracount + 1
                                excerptline = "<tr><td class=""excerpt"">"
                                If paracount Mod 5 = 0 Then
                                    excerptline = excerptline & paracount
                                End If
                                excerptline = excerptline & "</td><td class=""excerpt"">"
                                para = String.Empty
                            End If
                            excerptline = excerptline & Word & " "
                            para = para & Word & " "
                            ' WordNo counts words across the whole excerpt. Empty
                            ' tokens from doubled spaces count too.
                            WordNo = WordNo + 1
                            ' Recorded after any wrap, so each word maps to the row it actually
                            ' appears on.
                            mLineByWord.Add(paracount, WordNo)
                        Next
                        excerptline = excerptline & "</td></tr>" & vbCr
                        paracount = paracount + 1
                        paralineprefix = paralineprefix & excerptline
                    Next
                    mExcerpt = paralineprefix
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces each "&lt;words N&gt;" or "&lt;words N-M&gt;" tag in S, leftmost first, until none
    ''' remain; when fewer than two words are recorded, S is returned unchanged.
    ''' </summary>
    Function LineRefs(S As String) As String
        Dim WordNo As Integer
        Dim WordNos() As String

        Dim Start As String
        Dim Final As String
        Dim newS As String
        Dim temp As String
        Dim POS As Integer
        Dim POS2 As Integer
        Dim l1 As Integer
        Dim l2 As Integer
        Dim ln1 As Integer
        If mLineByWord.Count > 1 Then
            While InStr(S, "<words")
                POS = InStr(S, "<words")
                POS2 = InStr(POS + 1, S, ">")
                Start = Left(S, POS - 1)
                temp = Mid(S, POS, POS2 - POS + 1)
                Final = Mid(S, POS2 + 1)
                temp = Replace(temp, "<words", "")
                temp = Replace(temp, ">", "")
                ' After this, temp holds one number or two joined by a hyphen; a tag with more
                ' than one hyphen matches neither case below and is simply removed.
                temp = Replace(temp, " ", "")
                WordNos = Split(temp, "-")
                newS = ""
                If UBound(WordNos) = 0 Then
                    WordNo = WordNos(0)
                    ' The single number is not clamped, so one with no recorded word makes the
                    ' Collection lookup raise an error.
                    ln1 = mLineByWord.Item(CStr(WordNo))
                    newS = "line " & ln1
                End If
                If UBound(WordNos) = 1 Then
                    l1 = WordNos(0)
                    ' Numbers above the recorded word count are lowered to the last word.
                    If l1 > mLineByWord.Count Then l1 = mLineByWord.Count
                    l2 = WordNos(1)
                    If l2 > mLineByWord.Count Then l2 = mLineByWord.Count
                    If l1 <= mLineByWord.Count And l2 <= mLineByWord.Count Then
                        If mLineByWord.Item(CStr(l1)) < mLineByWord.Item(CStr(l2)) Then
                            newS = "lines " & mLineByWord.Item(CStr(l1)) & "-" & mLineByWord.Item(CStr(l2))
                        Else
                            newS = "line " & mLineByWord.Item(CStr(l1))
                        End If
                    End If
                End If
                S = Start & newS & Final
            End While
        End If
        Return (S)
    End Function

    Property ExcerptID() As Integer
        Get
            Return mExcerptID
        End Get
        Set(ByVal value As Integer)
            mExcerptID = value
        End Set
    End Property

    Property Title() As String
        Get
            Return mTitle
        End Get
        Set(ByVal value As String)
            mTitle = value
        End Set
    End Property

    Property AuthorLine() As String
        Get
            Return mAuthorLine
        End Get
        Set(ByVal value As String)
            mAuthorLine = value
        End Set
    End Property

    Property Note() As String
        Get
            Return mNote
        End Get
        Set(ByVal value As String)
            mNote = value
        End Set
    End Property

    ''' <summary>
    ''' After Init this holds the generated HTML table rows, not the raw passage text.
    ''' </summary>
    Property Excerpt() As String
        Get
            Return mExcerpt
        End Get
        Set(ByVal value As String)
            mExcerpt = value
        End Set
    End Property

    Property Document() As String
        Get
            Return mDocument
        End Get
        Set(ByVal value As String)
            mDocument = value
        End Set
    End Property

    Property ExcerptTitle As String
        Get
            Return mExcerptTitle
        End Get
        Set(value As String)
            mExcerptTitle = value
        End Set
    End Property

End Class
