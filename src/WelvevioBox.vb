Imports System.Xml

''' <summary>
''' Shows the text in rtBox. rtHidden fills the same area and is used only to measure line counts.
''' rtBox is added first, so it sits in front and hides rtHidden.
''' </summary>
Public Class WelvevioBox

    ''' <summary>
    ''' Raised from clicks on the inner rich text box, with this control as sender.
    ''' </summary>
    Public Event WelvevioClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
#Region "Public properties and methods"

    Private mLeftMargin As Single = 10                                              'Gap between left side of control and text
    Private mRightMargin As Single = 10                                             'Gap between right side of control and text
    Private mWelvevioColor As System.Drawing.Color                                      'Background color of control
    Private mWelvevioText As String = String.Empty                                      'Text of current paragraph

    Public Property BoxBorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return rtBox.BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            rtBox.BorderStyle = Value
        End Set
    End Property

    Public Property WelvevioColor() As System.Drawing.Color                             'Background color of control
        Get
            Return rtBox.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            rtBox.BackColor = Value
        End Set
    End Property

    Public Property Alignment() As HorizontalAlignment                              'Text alignment with respect to margins
        Get
            ' Reading this leaves all the text selected.
            rtBox.SelectAll()
            Return rtBox.SelectionAlignment
        End Get
        Set(ByVal Value As HorizontalAlignment)
            rtBox.SelectAll()
            rtBox.SelectionAlignment = Value
            rtBox.DeselectAll()
        End Set
    End Property

    Public ReadOnly Property RTF() As String                                        'Rich text format of text in control
        Get
            Return rtBox.Rtf
        End Get
    End Property

    Public Property LeftMargin() As Single                                          'Gap between left side of control and text
        Get
            Return mLeftMargin
        End Get
        Set(ByVal Value As Single)
            mLeftMargin = Value
            ' Re-renders the current text so the new indent takes effect at once. This also runs
            ' when the designer sets the margin.
            NewText(mWelvevioText)
        End Set
    End Property

    Public Property RightMargin() As Single                                         'Gap between right side of control and text
        Get
            Return mRightMargin
        End Get
        Set(ByVal Value As Single)
            mRightMargin = Value
            NewText(mWelvevioText)
        End Set
    End Property

    Public Property WelvevioText() As String                                            'Text of current paragraph, unformatted.
        Get
            Return mWelvevioText
        End Get
        Set(ByVal Value As String)
            mWelvevioText = Value
            NewText(mWelvevioText)
        End Set
    End Property

    ''' <summary>
    ''' Styles the text between each pair of tags, then strips every copy of both tags. The end tag
    ''' must be exactly one character longer than the start tag, or the selection length below comes
    ''' out wrong.
    ''' </summary>
    Private Sub FormatTag(ByVal StartTag As String, ByVal EndTag As String, ByVal NewStyle As System.Drawing.FontStyle)
        ' Bold, Italic, Underline, Superscript, Subscript

        Dim fname As String = rtBox.Font.Name               'fontname of current selection
        Dim fsize As Single = rtBox.Font.Size               'font size of current selection
        Dim fstyle As System.Drawing.FontStyle = rtBox.Font.Style 'font style of current selection for special cases 

        ' The tags stay in the text while searching so that positions from Find remain valid. They
        ' are removed only after the loop.
        Dim OpenPos As Integer = rtBox.Find(StartTag)       'search for tag
        Dim ClosePos As Integer
        Do While (OpenPos >= 0)                      'while tag is found
            ClosePos = rtBox.Find(EndTag, OpenPos, RichTextBoxFinds.None)   'search for ending tag
            If ClosePos < 0 Then
                ' A start tag with no end tag styles everything up to the end of the text.
                ClosePos = rtBox.Text.Length
            End If
            ' Example: for "<b>ab</b>" at 0, ClosePos is 5, so the length is 5 - 0 - 4 + 1 = 2,
            ' which selects "ab".
            Dim SpanLength As Integer = ClosePos - OpenPos - EndTag.Length + 1
            rtBox.Select(OpenPos + StartTag.Length, SpanLength)     'select text between tags


            Select Case StartTag
                Case "<i>", "<b>", "<u>"
                    ' A span can hold several fonts, such as italics inside bold, so the style is
                    ' added a character at a time. Mono can give back a selection one longer than
                    ' was asked for, so the loop runs over the span as asked.
                    Dim SpanStart As Integer = rtBox.SelectionStart
                    For CharPos As Integer = SpanStart To SpanStart + SpanLength - 1
                        rtBox.Select(CharPos, 1)
                        fstyle = rtBox.SelectionFont.Style Or NewStyle
                        rtBox.SelectionFont = New Font(fname, fsize, fstyle)
                    Next
                Case "<sup>"    'special handling for superscript and subscript characters
                    Dim superfsize As Single = 0.6 * fsize
                    rtBox.SelectionFont = New Font(fname, superfsize, fstyle)
                    ' A 10-point base font gives 6-point text raised by 5.
                    rtBox.SelectionCharOffset = 0.5 * fsize
                Case "<sub>"
                    Dim subfsize As Single = 0.6 * fsize
                    rtBox.SelectionFont = New Font(fname, subfsize, fstyle)
                    rtBox.SelectionCharOffset = -0.2 * fsize
            End Select

            ' Stops before searching from an index at or past the end of the text.
            If ClosePos + EndTag.Length >= rtBox.Text.Length Then
                Exit Do
            End If
            OpenPos = rtBox.Find(StartTag, ClosePos + EndTag.Length, RichTextBoxFinds.None)     '...look for the next starting tag
        Loop




        'Clean up remaining tags
        rtBox.Rtf = Replace(rtBox.Rtf, StartTag, "")
        rtBox.Rtf = Replace(rtBox.Rtf, EndTag, "")

    End Sub

    ''' <summary>
    ''' The order matters: character codes, then line counting, top padding, styling tags, and last
    ''' the breaks and symbol tags. The padding depends on the count, and styling searches the
    ''' padded text.
    ''' </summary>
    Public Sub NewText(ByVal Value As String)                                       'Put new, unformatted text in control

        ' First convert characters into unicode characters; NoChr also reads <chr>945</chr>
        Value = NoChr(Value)
        While InStr(Value, "<chr") <> 0
            Dim chrini As Integer = InStr(Value, "<chr")                              ' Point to start of replacement string 
            Dim chrendb As Integer = InStr(chrini, Value, ">")                        '... and to its terminating ">"
            ' Example: in "a<chr945>b", chrini is 2 and chrendb is 9, so Substring(5, 3) takes
            ' "945". A code without a closing ">" or with a non-numeric value throws.
            Dim testchar As String = Value.Substring(chrini + 3, chrendb - chrini - 4)
            Dim newchar As String = ChrW(CInt(testchar))
            Value = Value.Substring(0, chrini - 1) + newchar + Value.Substring(chrendb)     'Because of 0-based string and 1-based InStr, -1 is needed to pick up the next string.
        End While

        ' rtHidden gets the same indents as rtBox so that its line wrapping matches.
        rtHidden.Text = Value                                   'Format text in hidden control to compute # of blank lines that need to be added below new text
        rtHidden.SelectAll()
        rtHidden.SelectionIndent = CInt(mLeftMargin)
        rtHidden.SelectionRightIndent = CInt(mRightMargin)
        rtHidden.DeselectAll()

        rtHidden.Rtf = Replace(rtHidden.Rtf, "<br>", "\par  ")       ' consolidate line breaks in hidden control for counting lines. Use padding in case of empty lines.
        rtHidden.Rtf = Replace(rtHidden.Rtf, "<br />", "\par  ")
        rtHidden.Rtf = Replace(rtHidden.Rtf, "\par\par", "\par  ")

        ' This gives the zero-based index of the last line, one less than the line count.
        Dim nLastLine As Integer = rtHidden.GetLineFromCharIndex(rtHidden.Text.Length)  'Find number of lines in new text
        ' Line height is taken as font size plus 3. Example: 490 / (8.25 + 3) rounds to 44 lines.
        Dim nLinesMax As Integer = CInt(rtBox.ClientRectangle.Height / (Me.Font.Size + 3))    'Find maximum number of lines that can fit in control
        Dim htext As String = String.Empty                                          'Create string of blank lines to pad new text
        ' Half the spare lines go on top to centre the text. Example: with 44 lines and 10 used,
        ' (44 - 10 - 2) \ 2 = 16 blank lines. Text taller than the box gets none.
        For i As Integer = 1 To ((nLinesMax - nLastLine - 2) \ 2)             'Compute number of blank lines to pad new text at top and bottom
            htext += vbCrLf
        Next

        rtBox.Text = htext + Value                          'Add blank lines to unformatted new text
        rtBox.SelectAll()
        rtBox.SelectionIndent = CInt(mLeftMargin)
        rtBox.SelectionRightIndent = CInt(mRightMargin)
        rtBox.DeselectAll()

        'Apply formatting commands:
        FormatTag("<i>", "</i>", System.Drawing.FontStyle.Italic)
        FormatTag("<b>", "</b>", System.Drawing.FontStyle.Bold)
        FormatTag("<u>", "</u>", System.Drawing.FontStyle.Underline)
        FormatTag("<sup>", "</sup>", System.Drawing.FontStyle.Regular)
        FormatTag("<sub>", "</sub>", System.Drawing.FontStyle.Regular)

        ' The single space only ends the control word and adds no padding character.
        rtBox.Rtf = Replace(rtBox.Rtf, "<br>", "\par ")               ' consolidate line breaks and replace remaining formatting commands
        rtBox.Rtf = Replace(rtBox.Rtf, "<br />", "\par ")
        rtBox.Rtf = Replace(rtBox.Rtf, "\par\par", "\par ")
        rtBox.Rtf = Replace(rtBox.Rtf, "<sarrow>", "\u8594?")        'used for <is> in comparing numbers, replace with rightarrow
        rtBox.Rtf = Replace(rtBox.Rtf, "<delta>", "\u916?")          'Greek capital delta
        rtBox.Rtf = Replace(rtBox.Rtf, "<mu>", "\u956?")             'Greek lowercase mu
        rtBox.Rtf = Replace(rtBox.Rtf, "<lambda>", "\u955?")         'Greek lowercase lambda
        rtBox.Rtf = Replace(rtBox.Rtf, "<nu>", "\u957?")             'Greek lowercase nu
        rtBox.Rtf = Replace(rtBox.Rtf, "<beta>", "\u946?")           'Greek lowercase beta


    End Sub

    ''' <summary>
    ''' Builds the RTF by hand. Each row gives its line number and a tab, an extra tab at paragraph
    ''' starts, then the row text.
    ''' </summary>
    Public Sub NewExcerpt(ByVal LitEx As LitExcerpt)

        ' The default tab stop is in twips, 30 per point of font size. A 12-point font gives 360
        ' twips, a quarter inch.
        Dim deftabtwips As Integer = rtBox.Font.Size * 30
        Dim mRTF As String = "{\rtf1 \deftab" + deftabtwips.ToString() + " "

        Try


            Dim LitDoc As New XmlDocument                                                                      'The text of the excerpt is formatted as XML
            ' External DTDs and entities are not fetched while parsing.
            LitDoc.XmlResolver = Nothing
            ' The excerpt is a series of rows without a single root, so it is wrapped in an
            ' excerpt element.
            LitDoc.LoadXml("<?xml version=""1.0"" encoding=""UTF-8""?><excerpt>" + LitEx.Excerpt + "</excerpt>")
            ' Only tr elements directly under the root are read. Rows inside any other element are
            ' skipped.
            Dim LitNodes As XmlNodeList = LitDoc.SelectNodes("/excerpt/tr")
            For Each Node As XmlNode In LitNodes

                ' Each row needs at least two child nodes, both with a class attribute. Otherwise
                ' the exception is caught below.
                Dim lineNode As XmlNode = Node.ChildNodes.Item(0)
                Dim mClass As String = lineNode.Attributes.GetNamedItem("class").Value          'Line numbers are stored in the "class" attribute of the first cell in a table row
                mRTF += lineNode.InnerText
                mRTF += "\tab "

                Dim paraNode As XmlNode = Node.ChildNodes.Item(1)
                Dim firstclass As String = paraNode.Attributes.GetNamedItem("class").Value      'The first line of a paragraph is stored in a cell with class="para"
                If firstclass = "para" Then
                    mRTF += "\tab "
                End If
                Dim mTxt As String = paraNode.InnerText

                'Change curly quotes to plain quotes, since curly quotes show up as squares in replacement text.
                mTxt = Replace(mTxt, Chr(145), "'")
                mTxt = Replace(mTxt, Chr(146), "'")
                mTxt = Replace(mTxt, Chr(147), """")
                mTxt = Replace(mTxt, Chr(148), """")
                ' Backslashes and braces are RTF syntax, so they are escaped to show as text.
                mTxt = Replace(Replace(Replace(mTxt, "\", "\\"), "{", "\{"), "}", "\}")

                mRTF += mTxt
                ' RTF ignores the carriage return; the \par makes the break.
                mRTF += "\par " + vbCr

            Next
            mRTF += "}"
            ' The text is replaced only after every row is parsed, so a failure leaves the
            ' previous content shown.
            rtBox.Rtf = mRTF

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


#End Region


    'We need to allow clicking on the rich textbox to otherwise inactive WelvevioBox to
    'give contextual choice of foreign language words, and to invoke query to underlying database
    'to list possible translations of foreign language words in textbox
    Private Sub rtBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtBox.Click
        RaiseEvent WelvevioClick(Me, e)
    End Sub
End Class
