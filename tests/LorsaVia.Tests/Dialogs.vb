''' <summary>
''' Answers the modal windows a job opens (message boxes, LoginForm, Register) from a timer that
''' ticks inside their modal loop, as a user at the screen would.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs action, handing each modal window it opens to answer; returns their captions.
    ''' </summary>
    Public Function Answering(ByVal answer As Action(Of Form), ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.Modal AndAlso f.Visible AndAlso answered.Add(f) Then
                                       captions.Add(f.Text)
                                       answer(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return captions
    End Function

    ''' <summary>
    ''' Types into the named box of form and presses Enter in it.
    ''' </summary>
    Public Sub TypeAndEnter(ByVal form As Control, ByVal boxName As String, ByVal text As String)
        Dim box As Control = form.Controls(boxName)
        box.Text = text
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

End Module
