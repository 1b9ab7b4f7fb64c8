Partial Public Class Flaechen8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the form's controls. WithEvents lets the Handles clauses below bind Click to them.
    ''' A task pairs an AufgabeN label that opens it with a TextN field for its question. It then
    ''' offers either a LoesungN button or an EintragN box for the typed answer.
    ''' </summary>
    Friend WithEvents Aufgabe6 As Label
    Friend WithEvents Text6 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Eintrag14 As RichTextBox
    Friend WithEvents Eintrag12 As RichTextBox
    Friend WithEvents Loesung2 As Button
    Friend WithEvents Loesung1 As Button
    Friend WithEvents Eintrag10 As RichTextBox
    Friend WithEvents Eintrag8 As RichTextBox
    Friend WithEvents Eintrag6 As RichTextBox
    Friend WithEvents Eintrag4 As RichTextBox
    Friend WithEvents Eintrag2 As RichTextBox
    Friend WithEvents Text1 As Label
    Friend WithEvents Aufgabe2 As Label
    Friend WithEvents Aufgabe1 As Label
    Friend WithEvents Text3 As RichTextBox
    Friend WithEvents Text4 As Label
    Friend WithEvents Text2 As Label
    Friend WithEvents Text5 As Label
    Friend WithEvents Text8 As Label
    Friend WithEvents Aufgabe8 As Label
    Friend WithEvents Text7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Text1a As Label
    Friend WithEvents Text1b As Label
    Friend WithEvents Text2a As Label
    Friend WithEvents Text2b As Label
    Friend WithEvents Text3a As Label
    Friend WithEvents Text3b As Label
    Friend WithEvents Text4a As Label
    Friend WithEvents Text4b As Label
    Friend WithEvents Text5a As Label
    Friend WithEvents Text5b As Label
    Friend WithEvents Text5c As Label
    Friend WithEvents Text6a As Label
    Friend WithEvents Text6b As Label
    Friend WithEvents Text7a As Label
    Friend WithEvents Aufgabe7a As Label
    Friend WithEvents Text7b As Label
    Friend WithEvents Text7c As Label
    Friend WithEvents Aufgabe7c As Label
    Friend WithEvents Aufgabe7b As Label
    Friend WithEvents Text8a As Label
    Friend WithEvents Text8b As Label
    Friend WithEvents Aufgabe8b As Label
    Friend WithEvents Aufgabe8a As Label
    Friend WithEvents Eintrag26 As RichTextBox
    Friend WithEvents Loesung8b As Button
    Friend WithEvents Loesung8a As Button
    Friend WithEvents Loesung7c As Button
    Friend WithEvents Loesung7b As Button
    Friend WithEvents Loesung7a As Button
    Friend WithEvents Loesung6b As Button
    Friend WithEvents Aufgabe6b As Label
    Friend WithEvents Loesung6a As Button
    Friend WithEvents Aufgabe6a As Label
    Friend WithEvents Loesung5c As Button
    Friend WithEvents Loesung5b As Button
    Friend WithEvents Aufgabe5c As Label
    Friend WithEvents Aufgabe5b As Label
    Friend WithEvents Loesung5a As Button
    Friend WithEvents Aufgabe5a As Label
    Friend WithEvents Loesung4b As Button
    Friend WithEvents Aufgabe4b As Label
    Friend WithEvents Loesung4a As Button
    Friend WithEvents Aufgabe4a As Label
    Friend WithEvents Loesung3b As Button
    Friend WithEvents Loesung3a As Button
    Friend WithEvents Aufgabe3b As Label
    Friend WithEvents Aufgabe3a As Label
    Friend WithEvents Loesung2b As Button
    Friend WithEvents Loesung2a As Button
    Friend WithEvents Aufgabe2b As Label
    Friend WithEvents Aufgabe2a As Label
    Friend WithEvents Loesung1b As Button
    Friend WithEvents Loesung1a As Button
    Friend WithEvents Aufgabe1b As Label
    Friend WithEvents Aufgabe1a As Label
    Friend WithEvents Loesung8 As Button
    Friend WithEvents Loesung7 As Button
    Friend WithEvents Aufgabe7 As Label
    Friend WithEvents Eintrag28 As RichTextBox
    Friend WithEvents Eintrag22 As RichTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Rechner As Label
    Friend WithEvents Eintrag20 As RichTextBox
    Friend WithEvents Eintrag18 As RichTextBox
    Friend WithEvents Eintrag16 As RichTextBox
    Friend WithEvents Loesung6 As Button
    Friend WithEvents Loesung5 As Button
    Friend WithEvents Loesung4 As Button
    Friend WithEvents Loesung3 As Button
    Friend WithEvents Aufgabe5 As Label
    Friend WithEvents Aufgabe4 As Label
    Friend WithEvents Aufgabe3 As Label
    ''' <summary>
    ''' Bild1 is the only picture box. Each handler sets its Visible to True and none sets it back,
    ''' so whichever task opens first makes it appear and it stays shown from then on.
    ''' </summary>
    Friend WithEvents Bild1 As PictureBox

    'Aufgabe1

    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        ' Text1 gets its question only here. The question has no "A =" gap because this task is
        ' answered through the Loesung1 button rather than a typed entry.
        Text1.Text = "Wie groß ist die Fläche A? "
        ' A disabled label raises no Click, so each task opens only once. Nothing in these
        ' handlers enables it again.
        Aufgabe1.Enabled = False
        Bild1.Visible = True
        ' Image names follow the task number plus 49, with letter a for the plain task. Aufgabe1
        ' shows Aufgabe50a, and its lettered follow-ups 1a and 1b show Aufgabe50b and Aufgabe50c.
        Bild1.Image = My.Resources.Aufgabe50a
        ' Every task shows its drawing in the same picture box, Bild1, so opening a task replaces
        ' the drawing shown before. BringToFront keeps the box above any controls it overlaps on
        ' the same parent.
        Bild1.BringToFront()
        Loesung1.Visible = True
        ' Focus only succeeds on a visible control, so Loesung1 has to be made visible before it
        ' is focused. The same order holds in every task.
        Loesung1.Focus()
        ' Every handler here sets a to 0 when its task opens. Up to Aufgabe3b it is the last step.
        ' From Aufgabe4 on it comes before the focus moves, so anything reacting to that focus
        ' change already sees 0.
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe1a is the first task answered by typing. Typed-answer tasks use answer boxes numbered
    ''' in even steps in the order they appear, so the first one uses Eintrag2.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        Aufgabe1a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe50b
        Bild1.BringToFront()
        ' The blanks after "A =" leave room on the line for the answer typed into Eintrag2, before
        ' the unit.
        Text1a.Text = "Wie groß ist die Fläche A? A =                mm²"
        Eintrag2.Visible = True
        Eintrag2.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe1b repeats the steps of Aufgabe1 with its own label, Text1b, and its own button,
    ''' Loesung1b. Loesung1 is left as it was.
    ''' </summary>
    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click
        Aufgabe1b.Enabled = False
        Text1b.Text = "Wie groß ist die Fläche A? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe50c
        Bild1.BringToFront()
        Loesung1b.Visible = True
        Loesung1b.Focus()
        a = 0
    End Sub

    'Aufgabe2

    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        ' The question and its answer gap share the label Text2. The typed answer goes into
        ' Eintrag4, which is the second typed-answer task, so 2 × 2 = 4.
        Text2.Text = "Wie groß ist die Fläche A? A =                mm²"
        Aufgabe2.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe51a
        Bild1.BringToFront()
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe2a shows Aufgabe51b, because 2 + 49 = 51 and b is the first lettered follow-up. It
    ''' reveals Loesung2a instead of an answer box.
    ''' </summary>
    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        Aufgabe2a.Enabled = False
        Text2a.Text = "Wie groß ist die Fläche A? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe51b
        Bild1.BringToFront()
        Loesung2a.Visible = True
        Loesung2a.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe2b is the third typed-answer task, so it opens Eintrag6. It asks only about the
    ''' hatched part of the drawing, so its wording differs from Text2.
    ''' </summary>
    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        Aufgabe2b.Enabled = False
        Text2b.Text = "Wie groß ist die schraffierte Fläche A? A =             mm²"
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe51c
        Bild1.BringToFront()
        Eintrag6.Visible = True
        Eintrag6.Focus()
        a = 0
    End Sub

    'Aufgabe3

    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' Text3 is a RichTextBox, unlike the other question fields, so assigning Text replaces its
        ' whole content.
        Text3.Text = "Wie groß ist die schraffierte Fläche A? "
        ' Here the label is filled before the task label is disabled, while Aufgabe1a disables
        ' first. The handler runs to its end before another click is handled, so either order
        ' leaves the same state.
        Aufgabe3.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe52a
        Bild1.BringToFront()
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe3a is the fourth typed-answer task, so it uses Eintrag8, and it shows Aufgabe52b.
    ''' </summary>
    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        Aufgabe3a.Enabled = False
        Text3a.Text = "Wie groß ist die Fläche A? A =             mm²"
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe52b
        Bild1.BringToFront()
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Aufgabe3b follows the button pattern of Aufgabe3 but writes into the Label Text3b, not the
    ''' RichTextBox Text3.
    ''' </summary>
    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        Aufgabe3b.Enabled = False
        Text3b.Text = "Wie groß ist die schraffierte Fläche A? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe52c
        Bild1.BringToFront()
        Loesung3b.Visible = True
        Loesung3b.Focus()
        a = 0
    End Sub

    'Aufgabe4

    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        ' vbLf puts the question on a line of its own. This answer is asked in ares rather than m²
        ' or mm². 1 a = 100 m², so a field of 2500 m² is 25 a.
        Text4.Text = "Ein landwirtschaftlicher Betrieb bietet Ackerflächen an." & vbLf & "Wie groß ist die Gesamtfläche A? A =                   a."
        ' Unlike the handlers before it, Aufgabe4 resets a right after filling the question and
        ' before any control changes.
        a = 0
        Aufgabe4.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe53a
        Bild1.BringToFront()
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub

    ''' <summary>
    ''' Aufgabe4a shows Aufgabe53b (4 + 49 = 53, letter b). It fills Text4a only after the picture
    ''' is in place, and it reveals Loesung4a.
    ''' </summary>
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe53b
        Bild1.BringToFront()
        Text4a.Text = "Wie groß ist die schraffierte Fläche A? "
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub

    ''' <summary>
    ''' Aufgabe4b is the sixth typed-answer task, so it opens Eintrag12. It goes back to mm² after
    ''' the ares of Aufgabe4.
    ''' </summary>
    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe53c
        Bild1.BringToFront()
        Text4b.Text = "Wie groß ist die Fläche A? A =          mm²."
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub

    'Aufgabe5

    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        ' Text5 gets a question with no answer gap, matching the Loesung5 button that this handler
        ' reveals.
        Text5.Text = "Wie groß ist die Fläche A? "
        a = 0
        Aufgabe5.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe54a
        Bild1.BringToFront()
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe54b
        Bild1.BringToFront()
        ' This task asks for the area in m², while the tasks around it ask in mm².
        Text5a.Text = "Wie groß ist die Fläche A? A =        m²."
        Eintrag14.Visible = True
        Eintrag14.Focus()
    End Sub

    ''' <summary>
    ''' Aufgabe5b reveals Loesung5b and shows Aufgabe54c. Its label Text5b is written before the
    ''' picture changes, unlike in Aufgabe5a.
    ''' </summary>
    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        Text5b.Text = "Wie groß ist die Fläche A? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe54c
        Bild1.BringToFront()
        Loesung5b.Visible = True
        Loesung5b.Focus()
    End Sub

    ''' <summary>
    ''' Task 5 has four parts, so its images run from a to d. The plain Aufgabe5 takes letter a,
    ''' which leaves Aufgabe54d for Aufgabe5c.
    ''' </summary>
    Private Sub Aufgabe5c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5c.Click
        a = 0
        Aufgabe5c.Enabled = False
        Text5c.Text = "Wie groß ist die Fläche A? A =                   mm²."
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe54d
        Bild1.BringToFront()
        ' Aufgabe5c is the eighth typed-answer task, so it uses Eintrag16, which is 2 × 8.
        Eintrag16.Visible = True
        Eintrag16.Focus()
    End Sub

    'Aufgabe6

    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        ' Aufgabe6 fills Text6, resets a and shows Aufgabe55a (6 + 49). It then reveals and
        ' focuses Loesung6, the same button path as Aufgabe1, Aufgabe3 and Aufgabe5.
        Text6.Text = "Wie groß ist die Fläche A? "
        a = 0
        Aufgabe6.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe55a
        Bild1.BringToFront()
        Loesung6.Visible = True
        ' Focus is the last step, so the button receives keyboard input only once the picture and
        ' the question are in place.
        Loesung6.Focus()
    End Sub

End Class
