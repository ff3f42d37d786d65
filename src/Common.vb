Imports System.Net

Module Common

    '''<summary>Resizes a form given a percent of the user's screen.</summary>
    Public Sub FormPercentSize(ByVal Frm As Form, ByVal Pct As Double)
        '**************************************************************************************
        ' Resize form as percent of screen size.
        '
        ' Parameters:
        '   Frm = form object
        '   Pct = the percent of the screen to use in setting the size (1-100)
        '       = the percent of the screen as Scale (1-.01)
        ' Returns:
        '   nothing
        '**************************************************************************************
        Dim dblScreenRatio As Double = My.Computer.Screen.WorkingArea.Height / My.Computer.Screen.WorkingArea.Width
        ' Values over 1 up to 100 are read as percents, while 1 and below are taken as a scale, so
        ' 1 means full width.
        If Pct > 1 And Pct <= 100 Then Pct = Pct / 100
        With My.Computer.Screen.WorkingArea
            Frm.Width = Pct * .Width
            ' Height follows the working area's aspect ratio, not Pct: a 1920x1040 area at 50
            ' gives 960x520, centred at left 480.
            Frm.Height = Frm.Width * dblScreenRatio
            Frm.Left = .Left + (.Width / 2) - (Frm.Width / 2)
            Frm.Top = .Top + (.Height / 2) - (Frm.Height / 2)
        End With
    End Sub
    Public Function InternetConnection() As Boolean

        Dim wrWebRequest As WebRequest = _
            WebRequest.Create("http://www.quizsite.example/")
        Dim wrWebResponse As WebResponse

        Try
            ' Any exception, including the WebException raised for an HTTP error status, yields
            ' False; the call blocks until a response arrives or the request times out.
            wrWebResponse = wrWebRequest.GetResponse()
            wrWebResponse.Close()
            wrWebRequest = Nothing
            Return True
        Catch ex As Exception
            wrWebRequest = Nothing
            Return False
        End Try
    End Function
    Public Sub ShowTV(ByVal dv As Object)
        Dim frm As New TableView
        frm.DataSource = dv
        ' Modal: returns only after the table window closes.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Helper Function to "Semi accomplish" multiline text lables.
    ''' Rather than appear as blocks or some other unicode character, we can
    ''' add a "jab" character to semi-accomplish this.
    ''' </summary>
    ''' <param name="S">Text with <chr>small integer</chr> Tags in it</param>
    Public Function NoChr(ByVal S As String) As String
        ' This should replace all the <chr>###</chr> tags with chars
        Dim theText As String = String.Empty
        ' Nothing gives an empty string.
        If S IsNot Nothing Then
            ' The <chr>###</chr> form is read as <chr###>.
            Dim remainingText As String = S.Replace("<chr>", "<chr").Replace("</chr>", ">")
            Dim MyRegex As New System.Text.RegularExpressions.Regex("<[^<]*>")
            Dim m1 As System.Text.RegularExpressions.Match = MyRegex.Match(remainingText)
            While (m1.Success())
                ' Splitting on the same pattern with a count of 2 cuts at the match m1 found, so
                ' parts(1) always exists.
                Dim parts() As String = MyRegex.Split(remainingText, 2)     ' two machtes only: the tag and the all of it
                Dim matchedText As String = parts(0)                        ' split part0 is the text before the match
                remainingText = parts(1)                                    ' split part1 is text remaining
                Dim tagtext As String = m1.Value                            ' matched run of charactes inside < >
                Dim nextLetter As String = String.Empty                     ' this will be big letter from Windoze Font
                ' Only tags shaped <chrNNN> (or <chr>NNN</chr>) convert, so <chr65> becomes "A";
                ' other tags stay as written, and a non-numeric or out-of-range number throws.
                If tagtext.Contains("<chr") Then
                    tagtext = Replace(tagtext, "<chr", "")
                    tagtext = Replace(tagtext, ">", "")
                    nextLetter = ChrW(CInt(tagtext))
                Else
                    nextLetter = tagtext
                End If
                theText &= matchedText & nextLetter
                m1 = MyRegex.Match(remainingText)
            End While
            theText &= remainingText
        End If
        Return theText
    End Function

End Module
