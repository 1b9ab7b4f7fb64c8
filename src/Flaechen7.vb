' Partial Windows Forms class that poses geometry exercises on circle sectors, segments,
' perimeters and hatched areas. Each Aufgabe click handler writes its question into a matching
' Text label and disables its own trigger so it runs once. It then either reveals an Eintrag
' RichTextBox for a typed answer or reveals a Loesung button. Handlers with a figure load a
' resource image into the shared picture control Bild1 and bring it to the front, while text-only
' tasks hide Bild1 so an earlier figure does not linger. Every handler also resets the shared
' field a to 0.
Partial Public Class Flaechen7
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Rechner As System.Windows.Forms.Label
    ''' <summary>
    ''' The Eintrag RichTextBoxes start out hidden from the user's view and are made visible only by
    ''' the handler of the task they answer.
    ''' </summary>
    Friend WithEvents Eintrag19 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag15 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The Loesung buttons are revealed, and given focus, by tasks whose text has no blank to fill
    ''' in.
    ''' </summary>
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lettered Text labels receive the question text of the matching lettered Aufgabe handler.
    ''' </summary>
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.Label
    ''' <summary>
    ''' Text3a and Text3b are RichTextBoxes rather than labels, but the handlers fill them through
    ''' the same Text property.
    ''' </summary>
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4a As System.Windows.Forms.Label
    Friend WithEvents Text4b As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.Label
    Friend WithEvents Text6b As System.Windows.Forms.Label
    Friend WithEvents Text7a As System.Windows.Forms.Label
    Friend WithEvents Text7b As System.Windows.Forms.Label
    Friend WithEvents Text8a As System.Windows.Forms.Label
    Friend WithEvents Text8b As System.Windows.Forms.Label
    Friend WithEvents Text9a As System.Windows.Forms.Label
    Friend WithEvents Text9b As System.Windows.Forms.Label

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' vbLf breaks keep the question on four lines; A is left blank for the answer while r₁ is
        ' stated outright.
        Text1.Text = "Der Bogen b eines Kreissektors sei gleich dem Radius  " & vbLf &
            "r = 4 cm des Kreises. Wie groß sind die Sektorfläche A und der" & vbLf &
            "Radius r₁ eines Kreises, der dem Sektor flächengleich ist?" & vbLf &
            "A =       cm². r₁ = 1,6 cm."
        ' Disabling the trigger stops a second click from resetting a and moving focus again while
        ' the task is in progress.
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        ' Every task handler sets a to 0 when it starts, so a begins from the same value for each
        ' task.
        a = 0
        ' This task has no figure, so Bild1 is hidden to remove any image left by another task.
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "Wie groß ist die schraffierte Fläche A? "
        Aufgabe1a.Enabled = False
        Bild1.Visible = True
        ' BringToFront keeps the figure above any controls that overlap the picture area.
        Bild1.Image = My.Resources.Aufgabe41b
        Bild1.BringToFront()
        ' The question has no blank, so a Loesung button is shown instead of an input box and
        ' takes focus.
        Loesung1a.Visible = True
        Loesung1a.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe1b_Click(sender As Object, e As EventArgs) Handles Aufgabe1b.Click
        ' The segment arc, arc height and chord are given, and the sector arc b is the blank to
        ' fill in.
        Text1b.Text = "Sektor und Segment eines Kreises seien flächengleich. Wie" & vbLf &
            "groß muss der Bogen b des Sektors sein, wenn der Bogen b₁" & vbLf &
            "des Segments 5 cm , die Bogenhöhe 1 cm und die Sehne 4 cm" & vbLf &
            "betragen? b =          cm."
        Aufgabe1b.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
        ' Hidden for the same reason as in the first task, because this question is text only.
        Bild1.Visible = False

    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Text2.Text = "Wie groß ist die schraffierte Fläche A? "
        Bild1.Visible = True
        ' The image differs per task; the sequence here (show Bild1, set Image, bring to front) is
        ' shared by all figure tasks.
        Bild1.Image = My.Resources.Aufgabe42a
        Bild1.BringToFront()
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        ' This task combines a figure with a blank, so it shows both Bild1 and an input box.
        Text2a.Text = "Wie groß ist die schraffierte Fläche A? A =          cm²"
        Aufgabe2a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe42b
        Bild1.BringToFront()
        Eintrag6.Visible = True
        Eintrag6.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe2b_Click(sender As Object, e As EventArgs) Handles Aufgabe2b.Click
        Text2b.Text = "Wie groß ist die schraffierte Fläche A? "
        Aufgabe2b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe42c
        Bild1.BringToFront()
        Loesung2b.Visible = True
        Loesung2b.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        ' The unit here is mm², unlike the cm² of the earlier tasks.
        Text3.Text = "Wie groß ist die rot umrandete Fläche A? A =             mm²."
        Aufgabe3.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe43a
        Bild1.BringToFront()
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        ' The trigger is disabled only after the figure is set up; nothing in this handler depends
        ' on that order.
        Text3a.Text = "Wie groß ist der Umfang U? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe43b
        Bild1.BringToFront()
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe3b_Click(sender As Object, e As EventArgs) Handles Aufgabe3b.Click
        ' s is given as 36,8 mm and only A is left blank for Eintrag11.
        Text3b.Text = "Wie groß sind s und die Fläche A des Bauteils? s = 36,8 mm," & vbLf &
            "A =                   mm². "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe43c
        Bild1.BringToFront()
        Aufgabe3b.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Text4.Text = "Wie groß sind der Winkel α und die Bögen b₁ und b₂? "
        ' a is reset before the trigger is disabled here, which has the same effect as doing it
        ' last.
        a = 0
        Aufgabe4.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe44a
        Bild1.BringToFront()
        Loesung4.Visible = True
        Loesung4.Focus()

    End Sub

    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        ' The blank after A is the answer slot that Eintrag15 serves.
        Text4a.Text = "Wie groß ist die schraffierte Fläche A? A =                 mm²."
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe44b
        Bild1.BringToFront()
        Eintrag15.Visible = True
        ' Focus goes to the input box so the user can type the answer straight away.
        Eintrag15.Focus()
    End Sub

End Class
