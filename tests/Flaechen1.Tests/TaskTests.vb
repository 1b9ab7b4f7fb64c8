''' <summary>
''' The task jobs on page 7 and page 8: each case names the page and its controls.
''' </summary>
Public Class TaskTests
    Inherits PageTest

    ''' <summary>
    ''' Set by Open, and C looks controls up on it, so each test must call Open first.
    ''' </summary>
    Private page As Form

    Private Sub Open(pageName As String)
        ' CallByName reads the Forms property named by the test case, so one test body serves both
        ' page 7 and page 8.
        page = CType(CallByName(Forms, pageName, CallType.Get), Form)
        page.Show()
    End Sub

    Private Function C(name As String) As Control
        ' The lookup is by control name among the form's own controls.
        Return page.Controls(name)
    End Function

    <TestCase("Flaechen7", "Aufgabe1a", "Text1a", "Wie groß ist die schraffierte Fläche A? ", "Loesung1a")>
    <TestCase("Flaechen8", "Aufgabe1a", "Text1a", "Wie groß ist die Fläche A? A =                mm²", "Eintrag2")>
    Public Sub OpeningATaskShowsItsQuestionDrawingAndAnswerOnce(pageName As String, task As String, text As String, question As String, answer As String)
        Open(pageName)
        Click(C(task))
        Assert.That(C(text).Text, [Is].EqualTo(question))
        Assert.That(C("Bild1").Visible)
        Assert.That(CType(C("Bild1"), PictureBox).Image, [Is].Not.Null)
        Assert.That(C(answer).Visible)
        ' The answer box must hold the focus, so the learner can type at once.
        Assert.That(page.ActiveControl, [Is].SameAs(C(answer)))
        ' The disabled task button keeps the task from being opened a second time.
        Assert.That(C(task).Enabled, [Is].False)
    End Sub

    <TestCase("Flaechen7", "Aufgabe1a", "Aufgabe1", "Eintrag1")>
    <TestCase("Flaechen8", "Aufgabe6b", "Aufgabe7", "Eintrag20")>
    Public Sub ATextOnlyTaskHidesTheDrawing(pageName As String, pictureTask As String, textTask As String, answer As String)
        Open(pageName)
        Click(C(pictureTask))
        ' The second task has no drawing, so the Bild1 left visible by the first task must be
        ' hidden.
        Click(C(textTask))
        Assert.That(C("Bild1").Visible, [Is].False)
        Assert.That(C(answer).Visible)
    End Sub

    <TestCase("Flaechen7", "Aufgabe3", "Eintrag8", "25,6", "Loesung3")>
    <TestCase("Flaechen8", "Aufgabe5c", "Eintrag16", "1561,7", "Loesung5c")>
    Public Sub ARightAnswerIsConfirmedAndLocked(pageName As String, task As String, box As String, right As String, solution As String)
        Open(pageName)
        Click(C(task))
        Answer(CType(C(box), RichTextBox), right)
        ' Exactly one text: a right answer shows no box beyond "Richtig".
        Assert.That(Messages, [Is].EqualTo({"Richtig"}))
        Assert.That(CType(C(box), RichTextBox).ReadOnly)
        Assert.That(C(solution).Visible, [Is].False)
        Assert.That(C("Bild1").Visible, [Is].False)
    End Sub

    <TestCase("Flaechen7", "Aufgabe2a", "Eintrag6", "5,3", "5,2", "Loesung2a")>
    <TestCase("Flaechen8", "Aufgabe6a", "Eintrag18", "2105", "2105,6", "Loesung6a")>
    Public Sub AnEmptyAnswerOnlyAsksAndAWrongOneIsReplacedByTheRightValue(pageName As String, task As String, box As String, wrong As String, right As String, solution As String)
        Open(pageName)
        Click(C(task))
        Dim entry = CType(C(box), RichTextBox)
        ' An empty entry only shows a notice and leaves the box writable, with the drawing still
        ' shown.
        Answer(entry, "")
        Assert.That(Messages, [Is].EqualTo({"Bitte eíne Eingabe machen!"}))
        Assert.That(entry.ReadOnly, [Is].False)
        Assert.That(C("Bild1").Visible)
        Assert.That(C(solution).Visible, [Is].False)

        Answer(entry, wrong)
        ' Index 1, since Messages(0) still holds the notice about the empty entry.
        Assert.That(Messages(1), [Is].EqualTo("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen."))
        ' The wrong value is overwritten with the right one, for example 5,3 becomes 5,2 on page
        ' 7, with the comma as decimal sign.
        Assert.That(entry.Text, [Is].EqualTo(right))
        Assert.That(entry.ReadOnly)
        Assert.That(C(solution).Visible)
        Assert.That(C("Bild1").Visible, [Is].False)
    End Sub

    <Test>
    Public Sub ARightAnswerAlsoShowsTheSolutionWhenAIsOne()
        Open("Flaechen8")
        Click(C("Aufgabe8"))
        ' Set after the task opens, since the task handlers reset a; with a = 1, a right answer
        ' also shows Loesung8.
        Module1.a = 1
        Answer(CType(C("Eintrag26"), RichTextBox), "107534")
        Assert.That(Messages, [Is].EqualTo({"Richtig"}))
        Assert.That(CType(C("Eintrag26"), RichTextBox).ReadOnly)
        Assert.That(C("Loesung8").Visible)
    End Sub

    <TestCase("Flaechen7", "Aufgabe2")>
    <TestCase("Flaechen8", "Aufgabe2b")>
    Public Sub TheDrawingIsDraggedByItsGrabPointAndHiddenByARightClick(pageName As String, task As String)
        Open(pageName)
        Click(C(task))
        Dim drawing = C("Bild1")
        Dim start = drawing.Location
        ' Grabbed at (500, 300) on the screen and moved by (30, 40).
        Cursor.Position = New Point(500, 300)
        ' The event coordinates stay (5, 5) in both events, so any move can come only from the
        ' cursor's screen position.
        Raise(drawing, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Cursor.Position = New Point(530, 340)
        Raise(drawing, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 5, 0))
        ' For example, a drawing starting at (10, 20) must end at (40, 60).
        Assert.That(drawing.Location, [Is].EqualTo(start + New Size(30, 40)))

        ' A right click hides the drawing.
        Raise(drawing, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Assert.That(drawing.Visible, [Is].False)
    End Sub

End Class
