''' <summary>
''' Scores how closely an attempted spelling matches one or more target words, and marks the attempt
''' correct if the score meets the threshold for the chosen spelling level. Each constructor runs
''' the private Correct check. Correct lowercases both strings, compares their two-letter pairs
''' through Anyhit and Exacthit, and stores the score, truncated to two decimals, in Result. With
''' several targets, IsCorrect becomes true if any target passes, while Result keeps the score of
''' the last target checked.
''' </summary>
Public Class SpellScore

#Region "Ctors"
    Private mvarTarget As String
    Private mvarAttempt As String
    Private mvarResult As Double
    Private mvarSpellingLevel As SpellingLevels
    Private mvarIsCorrect As Boolean = False
    ''' <summary>
    ''' Set by SpellingLevel, but Correct works out its own threshold from the level passed to it.
    ''' </summary>
    Private MinimumPercent As Double
    Private mvarAttrib As Long
    Public Enum SpellingLevels
        SpellTight = 0
        SpellPerfect
        SpellLoose
    End Enum

    Public Sub New(ByVal Attempt As String, ByVal Target() As String, Optional ByVal Level As SpellingLevels = SpellingLevels.SpellTight)
        ' Uses the array's own bounds, so an empty array runs no checks and leaves IsCorrect
        ' False.
        For i As Integer = Target.GetLowerBound(0) To Target.GetUpperBound(0)
            If Correct(Attempt, Target(i), Level) Then mvarIsCorrect = True
        Next
    End Sub
    Public Sub New(ByVal Attempt As String, ByVal Target As String, Optional ByVal Level As SpellingLevels = SpellingLevels.SpellTight)
        If Correct(Attempt, Target, Level) Then mvarIsCorrect = True
    End Sub
#End Region

#Region "properties"
    Public Property Attrib As Integer
        Get
            Return CInt(mvarAttrib)
        End Get
        Set(ByVal value As Integer)
            Dim ival As Integer = value
            ' Bits 2 and 3 of the value pick the level. For example, 9 \ 4 = 2 and 2 Mod 4 = 2,
            ' which is SpellLoose. A result of 3 has no named level and leaves MinimumPercent
            ' unchanged.
            ival = (ival \ 4) Mod 4
            SpellingLevel = CType(ival, SpellingLevels)
            mvarAttrib = value
        End Set
    End Property
    Public Property IsCorrect As Boolean
        Get
            Return mvarIsCorrect
        End Get
        Set(ByVal value As Boolean)
            mvarIsCorrect = value
        End Set
    End Property
    Public Property SpellingLevel() As SpellingLevels
        Get
            Return mvarSpellingLevel
        End Get
        Set(ByVal Value As SpellingLevels)
            mvarSpellingLevel = Value
            Select Case Value
                Case SpellScore.SpellingLevels.SpellTight
                    MinimumPercent = 0.65
                Case SpellScore.SpellingLevels.SpellPerfect
                    MinimumPercent = 1.0
                Case SpellScore.SpellingLevels.SpellLoose
                    MinimumPercent = 0.4
            End Select
        End Set
    End Property
    Public ReadOnly Property Result() As Double
        Get
            Return mvarResult
        End Get
    End Property
    Public Property Attempt() As String
        Get
            Return mvarAttempt
        End Get
        Set(ByVal Value As String)
            mvarAttempt = Value
        End Set
    End Property
    Public Property Target() As String
        Get
            Return mvarTarget
        End Get
        Set(ByVal Value As String)
            mvarTarget = Value
        End Set
    End Property
#End Region

#Region "private functions"
#Region "Spell check"
    Private Function Correct(ByVal Att As String, ByVal Tar As String, ByVal Level As SpellingLevels) As Boolean
        Dim inthit, intmax As Integer
        Dim dblmin As Double = 1.0
        ' Lowercasing both strings makes the comparison case-insensitive.
        Att = Att.ToLower : Tar = Tar.ToLower

        ' ====== Spelling Level check =========
        Select Case Level
            Case SpellScore.SpellingLevels.SpellPerfect
                dblmin = 1.0
            Case SpellScore.SpellingLevels.SpellLoose
                dblmin = 0.4
            Case Else
                dblmin = 0.65
        End Select
        ' === Check for max hit
        If Len(Tar) = 1 Then
            ' True converts to -1, so dividing by an intmax of -1 gives exactly 1 on a match and 0
            ' otherwise.
            inthit = (Tar = Att)  ' Special case for a single character
            intmax = -1
        Else
            ' An empty Att or an empty Tar scores 0 without running the pair loops.
            If Len(Att) = 0 Or Len(Tar) = 0 Then
                inthit = 0
                intmax = 1
            Else
                ' intmax is the score each string gets against itself, plus 3 for the
                ' first-letter, last-letter and length bonuses, and inthit collects the same terms
                ' across the two strings. For "ab" against "ac", intmax is 1+1+4+4+3 = 13, while
                ' inthit is 0 plus 1 for the first letter and 1 for the length, giving 2.
                intmax = Anyhit(Tar, Tar)
                intmax += Anyhit(Att, Att)
                intmax += Exacthit(Att, Att)
                intmax += Exacthit(Tar, Tar)
                intmax += 3
                inthit = Anyhit(Tar, Att)
                inthit += Exacthit(Tar, Att)
                inthit += Exacthit(Att, Tar)
                inthit += Anyhit(Att, Tar)
                If Left(Tar, 1) = Left(Att, 1) Then inthit += 1
                If Right(Tar, 1) = Right(Att, 1) Then inthit += 1
                If Len(Tar) = Len(Att) Then inthit += 1
            End If
        End If

        ' Truncates rather than rounds, so 2/13 = 0.1538 becomes 0.15, which is below every
        ' level's threshold.
        mvarResult = Int(100 * (inthit / intmax)) / 100
        Return (mvarResult >= dblmin)
    End Function
    ''' <summary>
    ''' Counts, for each two-letter pair in A, every equal pair in b that starts at positions 1 to
    ''' Len(A)-1, so repeated pairs count more than once.
    ''' </summary>
    Private Function Anyhit(ByVal A As String, ByVal b As String) As Integer
        Dim i1, i2 As Integer, i3 As Integer = 0, a1 As String
        For i1 = 1 To Len(A) - 1
            a1 = Mid(A, i1, 2)
            For i2 = 1 To Len(A) - 1
                If a1 = Mid(b, i2, 2) Then i3 += 1
            Next
        Next
        Return i3
    End Function
    ''' <summary>
    ''' Adds 2 for each position where both strings hold the same pair. The positions are walked
    ''' once up to A's length and once up to b's, so a shared pair at the same position usually
    ''' scores 4.
    ''' </summary>
    Private Function Exacthit(ByVal A As String, ByVal b As String) As Integer
        Dim i1 As Integer, i2 As Integer = 0
        For i1 = 1 To Len(A) - 1
            If Mid(A, i1, 2) = Mid(b, i1, 2) Then i2 += 2
        Next
        For i1 = 1 To Len(b) - 1
            If Mid(A, i1, 2) = Mid(b, i1, 2) Then i2 += 2
        Next
        Return i2
    End Function
#End Region
#End Region
End Class
