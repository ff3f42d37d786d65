''' <summary>
''' Shows one excerpt row. It turns the row's nullable question and answer columns into a
''' LitExcerpt, hands that to WelvevioBox1 for display, and sets both fonts from the form's client
''' width. It also builds the title label from the excerpt's title and author. SetExcerpt stores the
''' row and draws it, and every resize redraws from that stored row, so the LitExcerpt is rebuilt
''' each time.
''' </summary>
Public Class ExcerptForm

    ''' <summary>
    ''' Row last passed to SetExcerpt. It stays Nothing until then, and in that case draw does
    ''' nothing.
    ''' </summary>
    Private ExRow As ConDataSet.ExcerptsRow
    Private LitEx As LitExcerpt

#Region "Public properties and methods"
    Public Sub SetExcerpt(ByVal Row As ConDataSet.ExcerptsRow)
        ExRow = Row
        draw()
    End Sub

#End Region

    Private Sub draw()
        If ExRow IsNot Nothing Then
            ' A null column becomes an empty string, so LitExcerpt never receives Nothing for the
            ' question or any of the five answers.
            Dim Question As String = String.Empty
            If Not ExRow.IsQuestionNull Then
                Question = ExRow.Question
            End If
            Dim answer1 As String = String.Empty
            If Not ExRow.IsAnswer1Null Then
                answer1 = ExRow.Answer1
            End If
            Dim answer2 As String = String.Empty
            If Not ExRow.IsAnswer2Null Then
                answer2 = ExRow.Answer2
            End If
            Dim answer3 As String = String.Empty
            If Not ExRow.IsAnswer3Null Then
                answer3 = ExRow.Answer3
            End If
            Dim answer4 As String = String.Empty
            If Not ExRow.IsAnswer4Null Then
                answer4 = ExRow.Answer4
            End If
            Dim answer5 As String = String.Empty
            If Not ExRow.IsAnswer5Null Then
                answer5 = ExRow.Answer5
            End If

            LitEx = New LitExcerpt(Question, answer1, answer2, answer3, answer4, answer5)
            WelvevioBox1.NewExcerpt(LitEx)
            Dim rec As Rectangle = Me.ClientRectangle
            ' Example: a width of 683 gives 12.4, so the box gets size 11 and the title 12. Widths
            ' over 880 reach the cap of 16. Below about 31 pixels, as when minimized, the sizes
            ' would round to 0, which the Font constructor rejects, so they stay at least 1.
            Dim demisize As Single = rec.Width / 55                                             'This makes the points insize the picturebox rectangle
            If demisize > 16 Then
                demisize = 16
            End If
            WelvevioBox1.Font = New Font("Times New Roman", Math.Max(1, CInt(0.9 * demisize)), System.Drawing.FontStyle.Regular)
            LabelTitle.Font = New Font("Arial", Math.Max(1, CInt(demisize)), System.Drawing.FontStyle.Bold)

            ' The title goes first and the author second. With both, " - " joins them, so title
            ' "A" and author "B" give "A - B". With only one, it stands alone; with neither, the
            ' label is cleared.
            Dim TitleLine As String = String.Empty
            Dim extitle As String = String.Empty
            If Not LitEx.ExcerptTitle Is Nothing Then
                extitle = LitEx.ExcerptTitle
            End If
            Dim exAuthor As String = String.Empty
            If Not LitEx.AuthorLine Is Nothing Then
                exAuthor = LitEx.AuthorLine
            End If
            If extitle.Length > 0 Then
                TitleLine += LitEx.ExcerptTitle
            End If
            ' And evaluates both sides, which is harmless here because neither string can be
            ' Nothing after the checks above.
            If extitle.Length > 0 And exAuthor.Length > 0 Then
                TitleLine += " - "
            End If
            If exAuthor.Length > 0 Then
                TitleLine += exAuthor
            End If
            LabelTitle.Text = TitleLine

        End If
    End Sub


    ''' <summary>
    ''' Fires on every size change, including minimizing. It rebuilds the excerpt and fonts from
    ''' ExRow, and does nothing before SetExcerpt has been called.
    ''' </summary>
    Private Sub ExcerptForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        draw()
    End Sub
End Class
