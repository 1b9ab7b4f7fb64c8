' Runs one page of area and circumference exercises. Clicking a task label writes the task text,
' shows or hides the shared picture Bild1, and reveals either an answer box (Eintrag) or a
' solution button (Loesung) right away. Pressing Enter in an answer box compares the typed string
' with a fixed answer. A wrong answer is replaced by the correct one, the box is locked, and the
' matching Loesung button appears, which opens a worked solution document through the shell. Task
' labels set the shared field a to 0, and only the last two answer checks branch on it. Bild1 can
' be dragged with the left mouse button and hidden with the right one, and two labels switch to
' the forms Flaechen9 and Flaechen0.
Partial Public Class Flaechen8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offset between the screen mouse position and Bild1's location, captured on mouse down and
    ''' subtracted on every drag step so the picture keeps the point where it was grabbed.
    ''' </summary>
    Dim x, y As Integer
    ''' <summary>
    ''' Scratch point reused by each drag step to build Bild1's new location before assigning it.
    ''' </summary>
    Dim newpoint As Point

    ''' <summary>
    ''' Every task label works the same way. It resets a to 0 and disables itself so the task is
    ''' shown only once. It then shows the picture, if the task has one, and focuses the answer
    ''' field.
    ''' </summary>
    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        a = 0
        Aufgabe6a.Enabled = False
        Bild1.Visible = True
        ' Bild1 is shared by all tasks, so each task with a picture swaps in its own image and
        ' raises it above the other controls. The resource is numbered like the solution documents
        ' (task 6 → 55) but is one letter further on: task 6a shows Aufgabe55b.
        Bild1.Image = My.Resources.Aufgabe55b
        Bild1.BringToFront()
        ' The run of spaces leaves a gap in the sentence for the answer, which Eintrag18_KeyPress
        ' expects to be 2105,6.
        Text6a.Text = "Wie groß ist die Fläche A? A =                   mm²"
        Eintrag18.Visible = True
        Eintrag18.Focus()

    End Sub

    Private Sub Aufgabe6b_Click(sender As Object, e As EventArgs) Handles Aufgabe6b.Click
        a = 0
        Aufgabe6b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe55c
        Bild1.BringToFront()
        ' This task has no answer box, so its solution button Loesung6b is shown at once instead
        ' of after a wrong answer.
        Text6b.Text = "Wie groß ist die Fläche A? "
        Loesung6b.Visible = True
        Loesung6b.Focus()

    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        ' Worked check of the expected answer in Eintrag20: 861 / 21 = 41 m and 720 / 18 = 40 m,
        ' so the difference is 1. The vbLf breaks wrap the text inside the label.
        Text7.Text = "Ein rechteckiges Grundstück ist 861 m² groß und hat eine  " & vbLf &
                          "Straßenfront von 21 m. Das Nachbargrundstück hat eine " & vbLf &
                     "Fläche von 720 m² und eine Straßenfront von 18 m. Um wie " & vbLf &
                                    "viel m ist das eine Grundstück länger als das andere? Der " & vbLf &
                                    "Unterschied ist        m."
        a = 0
        Aufgabe7.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()
        ' Text-only task, so a picture left over from an earlier task is hidden.
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
        ' From 400 = (20 + 12) / 2 · h the depth works out to 25 m. There is no answer box, so
        ' Loesung7a is revealed directly.
        Text7a.Text = "Ein Grundstück von 400 m² hat die Form eines Trapezes. Die " & vbLf &
                      "Straßenfront ist 20 m lang, die gegenüberliegende Seite 12 m." & vbLf &
                      "Wie tief ist das Grundstück? "
        a = 0
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe7b_Click(sender As Object, e As EventArgs) Handles Aufgabe7b.Click
        ' The fence length is checked in Eintrag22 against 518.
        Text7b.Text = "Die 4 Wiesen sollen eingezäunt werden? Wie viel m Zaun " & vbLf &
                       "braucht man, wenn zwischen benachbarten Wiesen nur " & vbLf &
                      "ein Zaun gezogen wird? Es sind         m."
        a = 0
        Aufgabe7b.Enabled = False
        Bild1.Visible = True
        ' Aufgabe56c belongs to task 7b, keeping the same one-letter offset as the other task
        ' pictures.
        Bild1.Image = My.Resources.Aufgabe56c
        Bild1.BringToFront()
        Eintrag22.Visible = True
        Eintrag22.Focus()
    End Sub

    Private Sub Aufgabe7c_Click(sender As Object, e As EventArgs) Handles Aufgabe7c.Click
        a = 0
        Aufgabe7c.Enabled = False
        ' Two questions but no answer box; only the solution button Loesung7c is offered.
        Text7c.Text = "Wie groß ist die Dachfläche A?            ." & vbLf &
                          "Wie lang ist die Dachrinne? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe56d
        Bild1.BringToFront()
        Loesung7c.Visible = True
        Loesung7c.Focus()
    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        ' The text already gives l = 942 Mio. km. The speed checked in Eintrag26 follows from
        ' 942,000,000 km / (365 · 24 = 8760 h) ≈ 107534.2 km/h, entered as the whole number
        ' 107534.
        Text8.Text = "Die Kreisbahn der Erde um die Sonne hat einen Radius von " & vbLf &
                     "150 Mio km. Wie groß ist deren Länge? l = 942 Mio. km. " & vbLf &
                     "Mit welcher Geschwindigkeit bewegt sich die Erde, wenn sie " & vbLf &
                     "365 Tage für eine Umrundung braucht?  Mit                 km/h"
        a = 0
        Aufgabe8.Enabled = False
        Eintrag26.Visible = True
        Eintrag26.Focus()
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe8a_Click(sender As Object, e As EventArgs) Handles Aufgabe8a.Click
        ' Diameter 41,8 / π ≈ 13,3 cm plus 1 cm on each side gives 15,3 cm. No answer box exists,
        ' so Loesung8a is shown at once.
        Text8a.Text = "Ein Mast hat einen Umfang von 41,8 cm. Wie lang muss ein  " & vbLf &
                      "Stift sein, der mittig eingesetzt wird und beidseitig 1 cm " & vbLf &
                      "übersteht? "
        a = 0
        Aufgabe8a.Enabled = False
        Loesung8a.Visible = True
        Loesung8a.Focus()
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe8b_Click(sender As Object, e As EventArgs) Handles Aufgabe8b.Click
        ' Sector area 150/360 · π · 5² ≈ 32,72 m², checked as 32,7 in Eintrag28. The plant count
        ' 32,7 · 9 ≈ 294 is already printed in the text.
        Text8b.Text = "Ein Ausschnitt eines kreisrunden Beetes (r = 5 m, Mittelpunkts-" & vbLf &
                      "winkel 150°) wird bepflanzt. Wie groß ist seine Fläche? " & vbLf &
                      "A =             m². " & vbLf &
                      "Wie viele Pflanzen braucht man, wenn mit 9 Pflanzen pro m² " & vbLf &
                      "gerechnet wird? Man braucht 294 Pflanzen"
        a = 0
        Aufgabe8b.Enabled = False
        Eintrag28.Visible = True
        Eintrag28.Focus()
        Bild1.Visible = False
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' Flaechen9 is made visible before this form closes. Label4_Click below uses the same
        ' pattern to switch to Flaechen0.
        Flaechen9.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Flaechen0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        ' WaitForInputIdle blocks until the started calculator can take input, so MainWindowHandle
        ' refers to a created window before SetWindowPos uses it.
        p = Process.Start("calc.exe")
        Try
            p.WaitForInputIdle()
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, 3UI)
        Catch ex As InvalidOperationException
            ' The calc.exe of newer Windows versions only launches the calculator app and has
            ' already exited, so it has no window to keep on top.
        End Try
    End Sub

    ''' <summary>
    ''' The answer check for every Eintrag field runs only on Enter. The text must match the answer
    ''' string exactly. A decimal comma is required, so "568.3" or added spaces count as wrong.
    ''' </summary>
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers a check. Other keys reach the box normally, so the student can edit
        ' freely until pressing Enter.
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag2.Text = "568,3" Then
                MsgBox("Richtig")
                ' A correct answer locks the box but leaves Loesung1a hidden; the solution is
                ' offered only after a wrong answer.
                Eintrag2.ReadOnly = True
            Else
                ' An empty box only gets a prompt and stays editable, so the student can still
                ' answer.
                If Eintrag2.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' The correct answer overwrites the wrong one and the box becomes read-only. A
                    ' later Enter therefore finds a matching text and reports Richtig.
                    Eintrag2.Text = "568,3"
                    Eintrag2.ReadOnly = True
                    Loesung1a.Visible = True
                    Loesung1a.Focus()
                End If
            End If

            ' This test runs after the possible replacement above. The picture is therefore hidden
            ' after a correct or a wrong answer and stays visible only when the box was empty.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow as Eintrag2_Keypress, with 14200 as the answer and Loesung2 revealed on a
            ' wrong entry.
            If Eintrag4.Text = "14200" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            Else
                If Eintrag4.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag4.Text = "14200"
                    Eintrag4.ReadOnly = True
                    Loesung2.Visible = True
                    Loesung2.Focus()
                End If
            End If

            If Eintrag4.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow, with 8430 as the answer and Loesung2b as the solution button.
            If Eintrag6.Text = "8430" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            Else
                If Eintrag6.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag6.Text = "8430"
                    Eintrag6.ReadOnly = True
                    Loesung2b.Visible = True
                    Loesung2b.Focus()
                End If
            End If

            If Eintrag6.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow, with 1516 as the answer and Loesung3a as the solution button.
            If Eintrag8.Text = "1516" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "1516"
                    Eintrag8.ReadOnly = True
                    Loesung3a.Visible = True
                    Loesung3a.Focus()
                End If
            End If

            If Eintrag8.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' The comparison is on the exact string, so 283,7 or 283,710 count as wrong even
            ' though they are close or equal in value.
            If Eintrag10.Text = "283,71" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            Else
                If Eintrag10.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag10.Text = "283,71"
                    Eintrag10.ReadOnly = True
                    Loesung4.Visible = True
                    Loesung4.Focus()
                End If
            End If

            If Eintrag10.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow, with 645 as the answer and Loesung4b as the solution button.
            If Eintrag12.Text = "645" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            Else
                If Eintrag12.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag12.Text = "645"
                    Eintrag12.ReadOnly = True
                    Loesung4b.Visible = True
                    Loesung4b.Focus()
                End If
            End If

            If Eintrag12.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag14_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow, with 12 as the answer and Loesung5a as the solution button.
            If Eintrag14.Text = "12" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            Else
                If Eintrag14.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag14.Text = "12"
                    Eintrag14.ReadOnly = True
                    Loesung5a.Visible = True
                    Loesung5a.Focus()
                End If
            End If

            If Eintrag14.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag16.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same flow, with 1561,7 as the answer and Loesung5c as the solution button.
            If Eintrag16.Text = "1561,7" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            Else
                If Eintrag16.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag16.Text = "1561,7"
                    Eintrag16.ReadOnly = True
                    Loesung5c.Visible = True
                    Loesung5c.Focus()
                End If
            End If

            If Eintrag16.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Answer box for task 6a, which is revealed and focused by Aufgabe6a_Click.
            If Eintrag18.Text = "2105,6" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            Else
                If Eintrag18.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag18.Text = "2105,6"
                    Eintrag18.ReadOnly = True
                    Loesung6a.Visible = True
                    Loesung6a.Focus()
                End If
            End If

            If Eintrag18.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag20.KeyPress
        ' Unlike the other simple checks, this one has no step that hides Bild1; Aufgabe7_Click
        ' already hid it when the task opened.
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag20.Text = "1" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True
            Else
                If Eintrag20.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' 1 is the 41 m − 40 m difference worked out from the task text.
                    Eintrag20.Text = "1"
                    Eintrag20.ReadOnly = True
                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Eintrag22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag22.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Answer for task 7b. A wrong entry reveals Loesung7b, and any non-empty result hides
            ' the picture below.
            If Eintrag22.Text = "518" Then
                MsgBox("Richtig")
                Eintrag22.ReadOnly = True
            Else
                If Eintrag22.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag22.Text = "518"
                    Eintrag22.ReadOnly = True
                    Loesung7b.Visible = True
                    Loesung7b.Focus()
                End If
            End If
            If Eintrag22.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Eintrag26_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag26.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Both correct branches show Richtig and lock the box; they differ only in whether
            ' Loesung8 is also revealed, which happens when a equals 1. Aufgabe8_Click sets a to
            ' 0, so while a keeps that value a correct answer takes this first branch and the
            ' solution stays hidden.
            If Eintrag26.Text = "107534" And a <> 1 Then
                MsgBox("Richtig")
                Eintrag26.ReadOnly = True
            Else
                If Eintrag26.Text = "107534" And a = 1 Then
                    MsgBox("Richtig")
                    Eintrag26.ReadOnly = True
                    Loesung8.Visible = True
                    Loesung8.Focus()
                Else
                    ' An empty entry gets a prompt. No later step touches Bild1 here, since
                    ' Aufgabe8_Click already hid it.
                    If Eintrag26.Text = "" Then
                        MsgBox("Bitte eíne Eingabe machen!")
                    Else
                        MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                        ' 107534 is the whole-number part of 942,000,000 / 8760.
                        Eintrag26.Text = "107534"
                        Eintrag26.ReadOnly = True
                        Loesung8.Visible = True
                        Loesung8.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Eintrag28_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag28.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same two-branch pattern as Eintrag26_KeyPress: a = 1 decides whether Loesung8b
            ' appears alongside a correct answer.
            If Eintrag28.Text = "32,7" And a <> 1 Then
                MsgBox("Richtig")
                Eintrag28.ReadOnly = True
            Else
                If Eintrag28.Text = "32,7" And a = 1 Then
                    MsgBox("Richtig")
                    Eintrag28.ReadOnly = True
                    Loesung8b.Visible = True
                    Loesung8b.Focus()
                Else
                    If Eintrag28.Text = "" Then
                        MsgBox("Bitte eíne Eingabe machen!")
                    Else
                        MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                        ' 32,7 is 150/360 · π · 25 ≈ 32,72 rounded to one decimal.
                        Eintrag28.Text = "32,7"
                        Eintrag28.ReadOnly = True
                        Loesung8b.Visible = True
                        Loesung8b.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each Loesung button opens its PDF through the shell, so the default browser or PDF viewer
    ''' handles the URL.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' The document number is 49 more than the button number and keeps the same letter suffix:
        ' Loesung1 opens Aufgabe50, and Loesung6b opens Aufgabe55b.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe50.pdf")
    End Sub
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        ' Loesung1a is revealed by Eintrag2_Keypress after a wrong answer.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe50a.pdf")
    End Sub
    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe50b.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        ' Loesung2 is revealed by Eintrag4_Keypress after a wrong answer.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe51.pdf")
    End Sub
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe51a.pdf")
    End Sub
    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe51b.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe52.pdf")
    End Sub
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe52a.pdf")
    End Sub
    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe52b.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe53.pdf")
    End Sub
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe53a.pdf")
    End Sub
    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe53b.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe54.pdf")
    End Sub
    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe54a.pdf")
    End Sub
    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe54b.pdf")
    End Sub
    Private Sub Loesung5c_Click(sender As Object, e As EventArgs) Handles Loesung5c.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe54c.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe55.pdf")
    End Sub
    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe55a.pdf")
    End Sub
    Private Sub Loesung6b_Click(sender As Object, e As EventArgs) Handles Loesung6b.Click
        ' Loesung6b is shown directly by Aufgabe6b_Click, because task 6b has no answer box.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe55b.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe56.pdf")
    End Sub
    Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
        ' Loesung7a is shown directly by Aufgabe7a_Click.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe56a.pdf")
    End Sub
    Private Sub Loesung7b_Click(sender As Object, e As EventArgs) Handles Loesung7b.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe56b.pdf")
    End Sub
    Private Sub Loesung7c_Click(sender As Object, e As EventArgs) Handles Loesung7c.Click
        ' Loesung7c is shown directly by Aufgabe7c_Click.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe56c.pdf")
    End Sub


    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        ' Loesung8 is revealed by Eintrag26_KeyPress after a wrong answer, or after a correct one
        ' when a equals 1.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe57.pdf")
    End Sub
    Private Sub Loesung8a_Click(sender As Object, e As EventArgs) Handles Loesung8a.Click
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe57a.pdf")
    End Sub
    Private Sub Loesung8b_Click(sender As Object, e As EventArgs) Handles Loesung8b.Click
        ' Loesung8b is revealed by Eintrag28_KeyPress under the same rule as Loesung8.
        Process.Start("https://www.lernportal.example/Flaechen/Flaechen_Aufgabe57b.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture. It reappears only when a task that sets Bild1.Visible
        ' is opened.
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates and Location is in the parent's client
        ' coordinates. The difference serves only as a constant offset, so the mix cancels out
        ' during the drag. Example: the mouse at (500, 300) with Bild1 at (100, 50) stores 400 and
        ' 250.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y

        ' Raises the grabbed picture above other controls so it is not dragged underneath them.
        ' This also runs for a right button press.
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        ' Only a held left button drags; plain mouse movement over the picture changes nothing.
        If e.Button = MouseButtons.Left Then
            newpoint = MousePosition
            ' Continuing the example, the mouse at (520, 310) places Bild1 at (120, 60), following
            ' the pointer by the same 20 and 10.
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint between move events, so the picture is redrawn during
            ' the drag rather than only after it.
            Application.DoEvents()
        End If

    End Sub

End Class
