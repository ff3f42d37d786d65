''' <summary>
''' Holds one outline entry and builds its display label from the TreeKey. The key's length in
''' three-character segments gives the depth, and its last segment gives the position. GetNum picks
''' a numbering style by depth, toString puts that label before the topic, and ClipLine writes the
''' raw key and topic as one tab-separated line.
''' </summary>
Public Class OutlineItem
    Private mTreeKey As String
    Private mOutlineID As Integer
    Private mTopic As String
    Private mYear As Integer
    Private mSubjectID As Integer

    Public Sub New(ByVal OutlineID As Integer, ByVal TreeKey As String, ByVal Topic As String, ByVal Year As Integer, ByVal SubjectID As Integer)
        mTreeKey = TreeKey
        mOutlineID = OutlineID
        mTopic = Topic
        mYear = Year
        mSubjectID = SubjectID
    End Sub

    Overrides Function toString() As String
        ' Relies on GetNum, so an entry at depth 3 with position 4 and topic "Roots" shows as "4.
        ' Roots".
        Return Me.GetNum & ". " & mTopic
    End Function

    Function ClipLine() As String
        ' Each call ends with CRLF, so the lines from many items can be concatenated into one
        ' multi-line text.
        Return mTreeKey & vbTab & mTopic & vbCrLf
    End Function
    Function GetNum() As String
        ' Integer division drops any trailing partial segment, so a six- or seven-character key
        ' counts as depth 2.
        Dim levs As Integer = Me.mTreeKey.Length \ 3
        ' Reads the first two characters of the last segment, so in a six-character key characters
        ' four and five, such as "03", give position 3. Non-numeric characters make CInt throw.
        Dim Num As Integer = CInt(mTreeKey.Substring(Me.mTreeKey.Length - 3, 2))
        Dim strnum As String = String.Empty
        Dim romans() As String = {"I", "II", "III", "IV", "V", "VI", "VII", _
                                    "VIII", "IX", "X", "XI", "XII", "XIII", _
                                    "XIV", "XV", "XVI", "XVII", "XVIII", "XIX", _
                                    "XX", "XXI", "XXII", "XXIII", "XXIV", "XXV"}
        ' For "03" at depth 2 the result is "C". Depth 0 or above 7 matches no case and returns an
        ' empty string. At the Roman depths, position 0 or a position above 25 indexes outside the
        ' table and throws.
        Select Case levs
            Case 1
                strnum = romans(Num - 1).ToUpper
            Case 2
                strnum = Chr(65 + Num - 1)
            Case 3
                strnum = Num.ToString
            Case 4
                strnum = Chr(97 + Num - 1)
            Case 5
                strnum = romans(Num - 1).ToLower
            Case 6
                strnum = Chr(65 + Num - 1)
            Case 7
                strnum = Num.ToString
        End Select
        Return strnum
    End Function

    Public Property OutlineID() As Integer
        Get
            Return mOutlineID
        End Get
        Set(ByVal Value As Integer)
            mOutlineID = Value
        End Set
    End Property

    Public Property TreeKey() As String
        Get
            Return mTreeKey
        End Get
        Set(ByVal Value As String)
            mTreeKey = Value
        End Set
    End Property
    Public Property Topic() As String
        Get
            Return mTopic
        End Get
        Set(ByVal Value As String)
            mTopic = Value
        End Set
    End Property
    Public Property Year() As Integer
        Get
            Return mYear
        End Get
        Set(ByVal Value As Integer)
            mYear = Value
        End Set
    End Property
    Public Property SubjectID() As Integer
        Get
            Return mSubjectID
        End Get
        Set(ByVal Value As Integer)
            mSubjectID = Value
        End Set
    End Property

End Class
