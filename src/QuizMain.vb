Public Class QuizMain

    Dim MainArea As MdiClient
    Public dbTools As CETools

    Private Cancelled As Boolean = False
    Private ConDS As New ConDataSet
    Private ResDS As New ResDataSet

    Private mStudentID As Integer

    Private myByTest As Tester
    Private reg As Register

    Private Sub QuizMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Main menu form
        e.Cancel = False
    End Sub

    Private Sub QuizMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'check if internet available
        If InternetConnection() Then
            My.Settings.HelpRoot = "http:\\www.studyhelp.example\qh"
        Else
            My.Settings.HelpRoot = "file:///" + Application.StartupPath + "\help"
            My.Settings.Save()
        End If

        ' set window size based on screen size and aspect ratio
        FormPercentSize(Me, 80)

        ' Set MDI Container for window
        MainArea = Nothing

        ' Loop through all of the form's controls looking
        ' for the control of type MdiClient.
        For Each ctl As Control In Me.Controls

            ' The MdiClient exists because the designer sets IsMdiContainer. MainArea stays
            ' Nothing if no control converts.
            MainArea = TryCast(ctl, MdiClient)

            ' If you can convert the control into a 
            ' MdiClient, then you found it, 
            ' so exit the loop.
            If MainArea IsNot Nothing Then Exit For
        Next

        ' One Register form is kept and reused, since a form shown with ShowDialog is hidden
        ' rather than disposed when it closes.
        reg = New Register(ResDS)


        ShowWeb()
        ' Setup, Flashcards and Reviewer receive dbTools, so it must exist before any module is
        ' opened.
        dbTools = New CETools(ConDS, ResDS)

    End Sub

    Private Sub ShowWeb()
        'show the home page
        Dim myBrowser As New myBrowser
        With myBrowser
            .MdiParent = Me
            .WindowState = FormWindowState.Maximized
            .Visible = True
            .BringToFront()
            .Show()
        End With


    End Sub
    Private Sub StudyByTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudyByTestToolStripMenuItem.Click, ToolStripButtonTakeTest.Click
        'test taking module

        'check for login info from registration
        If CheckLogin() > 0 Then
            ' Lets the closed login dialog finish repainting before the module opens.
            Application.DoEvents()

            'make sure only one instance of this form is open
            Dim f As Form
            ' An already open module window is brought forward and no second copy is made.
            For Each f In Application.OpenForms
                If TypeOf f Is Tester Then
                    f.Activate()
                    Exit Sub
                End If
            Next f

            'open the test taking form
            myByTest = New Tester(ConDS, ResDS, mStudentID)
            myByTest.MdiParent = Me
            myByTest.WindowState = FormWindowState.Maximized
            myByTest.Show()
        End If
    End Sub
    Private Function CheckLogin() As Integer

        Dim L As New LoginForm(ResDS)

        ' Reset on every call so that cancelling an earlier login does not block a later one.
        Cancelled = False

        'displays the login form if the student is not logged in
        'returns the student's ID if the student is logged in to the system
        'or if the student successfully logs in
        'returns nothing if the user cancels the login action
        Do While mStudentID <= 0 And Not Cancelled
            Select Case L.ShowDialog
                Case System.Windows.Forms.DialogResult.OK
                    If L.StudentID > 0 Then
                        mStudentID = L.StudentID
                        StatusLabelStudent.Text = "Student: " & L.StudentName
                    End If
                ' The login form answers Yes to ask for registration, and the loop then ends if
                ' registration set an ID.
                Case System.Windows.Forms.DialogResult.Yes
                    LoginRegister()
                Case Else
                    Cancelled = True
            End Select
        Loop
        ' Tester, Reviewer and Flashcards save their results under this ID.
        My.Settings.CurrentStudentID = mStudentID

        Application.DoEvents()

        Return mStudentID

    End Function
    Private Sub LoginRegister()
        'open form to capture new student registration info
        If reg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim sr As ResDataSet.StudentsRow = reg.StudentRow
            mStudentID = sr.StudentID
            StatusLabelStudent.Text = "Student: " & sr.Firstname & " " & sr.Lastname
            ' The check skips the menu when no main menu strip is assigned.
            If Me.MainMenuStrip IsNot Nothing Then Me.MainMenuStrip.Visible = True
            Me.ToolStrip.Visible = True
        End If

    End Sub
    Private Sub SetUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetUpToolStripMenuItem.Click, ToolStripButtonInstall.Click
        'import LorsaVia content into local's computer

        'make sure only one instance of form open at a time
        Dim f As Form
        For Each f In Application.OpenForms
            If TypeOf f Is Setup Then
                f.Activate()
                Exit Sub
            End If
        Next f

        'open Setup form
        Dim mySetupForm As New Setup(ConDS, ResDS, dbTools)

        mySetupForm.MdiParent = Me
        mySetupForm.Show()

    End Sub
    Private Sub FlashcardsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashcardsToolStripMenuItem.Click, ToolStripButtonFlashcards.Click
        'flashcards review for offline mode 

        'register student if new user
        If CheckLogin() > 0 Then
            Application.DoEvents()

            'make sure only one instance of form open at a time
            Dim f As Form
            For Each f In Application.OpenForms
                If TypeOf f Is Flashcards Then
                    f.Activate()
                    Exit Sub
                End If
            Next f

            'launch form
            Dim myFlashcards As New Flashcards(ConDS, ResDS, dbTools, mStudentID)

            myFlashcards.MdiParent = Me
            myFlashcards.Show()
        End If
    End Sub

    Private Sub ReviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudyByTopicToolStripMenuItem.Click, ToolStripButtonReview.Click
        'rivew any questions

        'register student if new user
        If CheckLogin() > 0 Then
            Application.DoEvents()

            'make one and only one instance of form
            Dim f As Form
            For Each f In Application.OpenForms
                If TypeOf f Is Reviewer Then
                    f.Activate()
                    Exit Sub
                End If
            Next f

            'launch form
            Dim myReviewer As New Reviewer(ConDS, ResDS, dbTools)

            myReviewer.StudentID = mStudentID
            myReviewer.MdiParent = Me
            myReviewer.Show()

        End If
    End Sub
    ''' <summary>
    ''' Each Windows menu item's Tag holds an MdiLayout value as a string: "0" Cascade, "1"
    ''' TileHorizontal, "2" TileVertical, "3" ArrangeIcons. Changing a Tag changes the layout that
    ''' item applies.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click, TileHorizontalToolStripMenuItem.Click, ArrangeIconsToolStripMenuItem.Click, CascadeToolStripMenuItem.Click
        'layout of multiple form windows
        Me.LayoutMdi(sender.tag)
    End Sub

End Class
