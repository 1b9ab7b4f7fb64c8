' Runs one page of area exercises. Clicking an Aufgabe label writes the prompt into its Text label
' and either loads a drawing into the one shared picture box Bild1 or hides Bild1 for text-only
' exercises. It then reveals an Eintrag answer box, or the matching Loesung link when nothing is
' to be typed. Each answer box is checked on Enter against one fixed string, and a wrong answer is
' replaced, locked and followed by a Loesung link that opens a solution document. Two labels
' switch to Flaechen8 or Flaechen0 and close this form, and Rechner starts calc.exe and tries to
' keep it on top.
Partial Public Class Flaechen7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every AufgabeX_Click handler follows this pattern. It resets a to 0 and disables its own
    ''' label so the exercise opens only once. It loads its picture into the shared Bild1. Prompts
    ''' that leave no blank to fill in show their Loesung link straight away instead of an Eintrag
    ''' answer box.
    ''' </summary>
    Private Sub Aufgabe4b_Click(sender As Object, e As EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Text4b.Text = "Wie groß ist die schraffierte Fläche A? "

        Bild1.Visible = True
        ' Bild1 serves every exercise, so each opener overwrites its Image, and BringToFront
        ' raises it in the z-order so it is drawn above any sibling control that overlaps it.
        Bild1.Image = My.Resources.Aufgabe44c
        Bild1.BringToFront()
        Loesung4b.Visible = True
        Loesung4b.Focus()

    End Sub

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        ' vbLf breaks the prompt onto two lines. The run of spaces after "r =" is the blank that
        ' Eintrag17 answers, and Eintrag17_KeyPress checks it against "0,9".
        Text5.Text = "Wie groß ist der Radius r der kleinen Kreise? " + vbLf + "r =          cm."
        a = 0
        Aufgabe5.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe45a
        Bild1.BringToFront()


        Eintrag17.Visible = True
        ' Focus puts the keyboard cursor into Eintrag17, so the learner can type and press Enter
        ' without clicking the box first.
        Eintrag17.Focus()

    End Sub

    Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe45b
        Bild1.BringToFront()
        ' Same question as Aufgabe5 but without a blank, so the Loesung5a link is shown instead of
        ' an answer box.
        Text5a.Text = "Wie groß ist der Radius r der kleinen Kreise? "
        Loesung5a.Visible = True
        Loesung5a.Focus()

    End Sub

    Private Sub Aufgabe5b_Click(sender As Object, e As EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe45c
        Bild1.BringToFront()
        ' Eintrag19_KeyPress checks this blank against "16,4", and after a right or wrong answer
        ' it also hides Bild1.
        Text5b.Text = "Wie groß ist der Radius r? r =             cm. "


        Eintrag19.Visible = True
        Eintrag19.Focus()

    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Text6.Text = "Wie groß ist der Radius r? "
        a = 0
        Aufgabe6.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe46a
        Bild1.BringToFront()
        ' With no box to type in, focus goes straight to the Loesung6 link.
        Loesung6.Visible = True
        Loesung6.Focus()

    End Sub

    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        ' The prompt already gives the legs, and the expected hypotenuse follows from them. A
        ' leg-to-hypotenuse ratio of 3 : 5 makes the sides 3k, 4k and 5k, so the area is 6k² = 80,
        ' k² ≈ 13,33 and k ≈ 3,65. That gives legs ≈ 11 and 14,6 and a hypotenuse ≈ 18,26, which
        ' Eintrag23 expects as "18,3".
        Text6a.Text = "Ein rechtwinkliges Dreieck hat die Fläche A = 80 cm². Eine " + vbLf + "Kathete verhält sich zur Hypotenuse wie 3 : 5. Wie lang sind " + vbLf + "die Dreieckseiten? Kürzere Kathete = 11 cm, " + vbLf + "längere = 14,6 cm, Hypotenuse =             cm."

        a = 0
        Aufgabe6a.Enabled = False
        Eintrag23.Visible = True
        Eintrag23.Focus()
        ' Bild1 is hidden because this exercise has no drawing; left visible, it would still show
        ' the picture of whichever exercise was opened before.
        Bild1.Visible = False

    End Sub

    Private Sub Aufgabe6b_Click(sender As Object, e As EventArgs) Handles Aufgabe6b.Click
        ' Worked numbers for the Loesung answer: the rectangle is 140 · 200 = 28000 mm². Rounding
        ' one corner with r = 20 cuts away r² − πr²/4 = 400 − 314,16 ≈ 85,84 mm², four corners ≈
        ' 343,4 mm², which is about 1,23 % of the rectangle.
        Text6b.Text = "Wie groß ist der Abfall in Prozent, wenn bei einem Rechteck " + vbLf + "(140 mm * 200 mm) die Ecken mit einem Radius von 20 mm " + vbLf + "abgerundet werden?"
        a = 0
        Aufgabe6b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
        ' Hidden for the same reason as in Aufgabe6a, since this exercise is text only.
        Bild1.Visible = False

    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        ' The unit stands after the blank, so Eintrag25 takes the bare number, and
        ' Eintrag25_KeyPress expects exactly "4800" with no unit or digit grouping.
        Text7.Text = "Wie groß ist die Fläche A? A =             mm²"
        a = 0
        Aufgabe7.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe47a
        Bild1.BringToFront()
        Eintrag25.Visible = True
        Eintrag25.Focus()

    End Sub

    Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
        a = 0
        Aufgabe7a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe47b
        Bild1.BringToFront()
        Text7a.Text = "Wie groß ist die Fläche A? "
        Loesung7a.Visible = True
        Loesung7a.Focus()

    End Sub

    Private Sub Aufgabe7b_Click(sender As Object, e As EventArgs) Handles Aufgabe7b.Click
        a = 0
        Aufgabe7b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe47c
        Bild1.BringToFront()
        ' Eintrag27 expects "0,6", a value in dm² written with a decimal comma.
        Text7b.Text = "Wie groß ist die Fläche A? A =          dm²."
        Eintrag27.Visible = True
        Eintrag27.Focus()

    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Text8.Text = "Wie groß ist die Fläche A? "
        a = 0
        Aufgabe8.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe48a
        Bild1.BringToFront()
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    Private Sub Aufgabe8a_Click(sender As Object, e As EventArgs) Handles Aufgabe8a.Click
        a = 0
        Aufgabe8a.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe48b
        Bild1.BringToFront()
        ' Eintrag29_KeyPress checks this blank against "108".
        Text8a.Text = "Wie groß ist die Fläche A? A =          m²"
        Eintrag29.Visible = True
        Eintrag29.Focus()


    End Sub

    Private Sub Aufgabe8b_Click(sender As Object, e As EventArgs) Handles Aufgabe8b.Click
        a = 0
        Aufgabe8b.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe48c
        Bild1.BringToFront()
        Text8b.Text = "Wie groß ist die Fläche A? "
        Loesung8b.Visible = True
        Loesung8b.Focus()

    End Sub

    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        ' Eintrag31_KeyPress checks this blank against "97,5".
        Text9.Text = "Wie groß ist die Fläche A? A =             m²"
        a = 0
        Aufgabe9.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe49a
        Bild1.BringToFront()
        Eintrag31.Visible = True
        Eintrag31.Focus()


    End Sub

    Private Sub Aufgabe9a_Click(sender As Object, e As EventArgs) Handles Aufgabe9a.Click
        a = 0
        Aufgabe9a.Enabled = False
        Text9a.Text = "Wie groß ist die Fläche A? "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe49b
        Bild1.BringToFront()
        Loesung9a.Visible = True
        Loesung9a.Focus()

    End Sub

    Private Sub Aufgabe9b_Click(sender As Object, e As EventArgs) Handles Aufgabe9b.Click
        a = 0
        Aufgabe9b.Enabled = False
        ' Eintrag33_KeyPress checks this blank against "5,28".
        Text9b.Text = "Wie groß ist die Fläche A? A =             mm²"
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe49c
        Bild1.BringToFront()
        Eintrag33.Visible = True
        Eintrag33.Focus()

    End Sub


    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' Flaechen8 is made visible first. Close then disposes this form, so its answers,
        ' read-only boxes and disabled exercise labels are not carried over.
        Flaechen8.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Same switch as Label22_Click, back to Flaechen0 instead.
        Flaechen0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click

        ' The started process is kept in the field p, and the lines below use its window handle.
        p = Process.Start("calc.exe")
        Try
            ' WaitForInputIdle blocks until the process's message loop is idle, so that
            ' MainWindowHandle refers to a window that exists. It throws InvalidOperationException
            ' when the process has no graphical interface or has already exited.
            p.WaitForInputIdle()
            ' In SetWindowPos, a handle of -1 is HWND_TOPMOST, and &H3 combines SWP_NOSIZE and
            ' SWP_NOMOVE. The zero position and size are therefore ignored, and the window only
            ' becomes always-on-top.
            SetWindowPos(p.MainWindowHandle, New System.IntPtr(-1), 0, 0, 0, 0, &H3)
        Catch ex As InvalidOperationException
            ' The calc.exe of newer Windows versions only launches the calculator app and has
            ' already exited, so it has no window to keep on top.
        End Try
    End Sub

    ''' <summary>
    ''' The answer is checked only when Enter is pressed. The check is an exact string match, so
    ''' " 8" or "8,0" counts as wrong and is overwritten with "8".
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' KeyPress reports the Enter key as ControlChars.Cr. Every other key falls through and is
        ' typed into the box as usual.
        If e.KeyChar = ControlChars.Cr Then


            If Eintrag1.Text = "8" Then

                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The correct value is written before ReadOnly is set, so the box is left showing
                ' the solution and can no longer be edited.
                Eintrag1.Text = "8"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
                ' Among the handlers shown, only this wrong-answer branch sets a to 1, and each
                ' Aufgabe handler puts it back to 0.
                a = 1

            End If
        End If
    End Sub

    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Decimals are compared as text with a comma, so "2.6" counts as wrong and is replaced
            ' by "2,6".
            If Eintrag4.Text = "2,6" Then

                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "2,6"
                Eintrag4.ReadOnly = True
                ' A wrong answer here reveals Loesung1b, and unlike Eintrag1 this branch leaves a
                ' unchanged.
                Loesung1b.Visible = True
                Loesung1b.Focus()

            End If
        End If
    End Sub

    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = ControlChars.Cr Then

            If Eintrag6.Text = "5,2" Then

                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "5,2"
                Eintrag6.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()

            End If
            ' After the If, Text is non-empty in both the right and the wrong branch, because the
            ' wrong branch writes the solution in. Bild1 is therefore hidden exactly when an
            ' answer was given and stays visible after an empty Enter.
            If Eintrag6.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Same check and picture handling as Eintrag6_Keypress, here with "25,6" and the
            ' Loesung3 link.
            If Eintrag8.Text = "25,6" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "25,6"
                Eintrag8.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()

            End If
            If Eintrag8.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag11_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' The expected text has no thousands separator, so "1.120,2" or "1 120,2" fails the
            ' comparison and is overwritten.
            If Eintrag11.Text = "1120,2" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "1120,2"
                Eintrag11.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()

            End If
            If Eintrag11.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' The text is compared, not its numeric value, so a trailing zero as in "291,80" also
            ' counts as wrong.
            If Eintrag15.Text = "291,8" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "291,8"
                Eintrag15.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()

            End If
            If Eintrag15.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe5. The leading zero is required, because ",9" does not equal "0,9".
            If Eintrag17.Text = "0,9" Then
                MsgBox("Richtig")
                Eintrag17.ReadOnly = True
            ElseIf Eintrag17.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag17.Text = "0,9"
                Eintrag17.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()

            End If
            If Eintrag17.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag19.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe5b; a wrong entry reveals Loesung5b.
            If Eintrag19.Text = "16,4" Then
                MsgBox("Richtig")
                Eintrag19.ReadOnly = True
            ElseIf Eintrag19.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag19.Text = "16,4"
                Eintrag19.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()

            End If
            If Eintrag19.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag23_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag23.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe6a. Unlike the other handlers from Eintrag6 on, this one never
            ' touches Bild1, which Aufgabe6a already hid.
            If Eintrag23.Text = "18,3" Then
                MsgBox("Richtig")
                Eintrag23.ReadOnly = True
            ElseIf Eintrag23.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag23.Text = "18,3"
                Eintrag23.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()

            End If

        End If
    End Sub

    Private Sub Eintrag25_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag25.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe7. The unit is part of the prompt, so typing "4800 mm²" fails the
            ' comparison.
            If Eintrag25.Text = "4800" Then
                MsgBox("Richtig")
                Eintrag25.ReadOnly = True
            ElseIf Eintrag25.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag25.Text = "4800"
                Eintrag25.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()

            End If
            If Eintrag25.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag27_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag27.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe7b, where the blank is given in dm², so the square-metre or
            ' square-centimetre value would not match.
            If Eintrag27.Text = "0,6" Then
                MsgBox("Richtig")
                Eintrag27.ReadOnly = True
            ElseIf Eintrag27.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag27.Text = "0,6"
                Eintrag27.ReadOnly = True
                Loesung7b.Visible = True
                Loesung7b.Focus()

            End If
            If Eintrag27.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag29_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag29.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe8a with the whole number "108"; "108,0" counts as wrong.
            If Eintrag29.Text = "108" Then
                MsgBox("Richtig")
                Eintrag29.ReadOnly = True
            ElseIf Eintrag29.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag29.Text = "108"
                Eintrag29.ReadOnly = True
                Loesung8a.Visible = True
                Loesung8a.Focus()

            End If
            If Eintrag29.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag31_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag31.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe9; a wrong entry reveals Loesung9.
            If Eintrag31.Text = "97,5" Then
                MsgBox("Richtig")
                Eintrag31.ReadOnly = True
            ElseIf Eintrag31.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag31.Text = "97,5"
                Eintrag31.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()

            End If
            If Eintrag31.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag33_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag33.KeyPress
        If e.KeyChar = ControlChars.Cr Then


            ' Answers Aufgabe9b with two decimal places, so "5,3" counts as wrong and is replaced
            ' by "5,28".
            If Eintrag33.Text = "5,28" Then
                MsgBox("Richtig")
                Eintrag33.ReadOnly = True
            ElseIf Eintrag33.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag33.Text = "5,28"
                Eintrag33.ReadOnly = True
                Loesung9b.Visible = True
                Loesung9b.Focus()

            End If
            If Eintrag33.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click

        ' Process.Start is given a web address rather than a program, so the document opens in
        ' whatever the system associates with that address.
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe41.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe41a.pdf")

    End Sub

    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click

        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe41b.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click

        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe42.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe42a.pdf")
    End Sub

    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe42b.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe43.pdf")
    End Sub

    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe43a.pdf")
    End Sub

    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe43b.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe44.pdf")
    End Sub

    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe44a.pdf")
    End Sub

    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe44b.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe45.pdf")
    End Sub

    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe45a.pdf")
    End Sub

    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click

        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe45b.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe46.pdf")
    End Sub

    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe46a.pdf")
    End Sub

    Private Sub Loesung6b_Click(sender As Object, e As EventArgs) Handles Loesung6b.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe46b.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe47.pdf")
    End Sub

    Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe47a.pdf")
    End Sub

    Private Sub Loesung7b_Click(sender As Object, e As EventArgs) Handles Loesung7b.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe47b.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe48.pdf")
    End Sub

    Private Sub Loesung8a_Click(sender As Object, e As EventArgs) Handles Loesung8a.Click
        Process.Start("https://www.area-exercises.example/Flaechen/Flaechen_Aufgabe48a.pdf")
    End Sub

    Private Sub Loesung8b_Click(sender As Object, e As EventArgs) Handles Loesung8b.Click
        ' System.Diagnostics.Process is the same Process class used in the handlers above; writing
        ' the full name changes nothing.
        System.Diagnostics.Process.Start("https://www.exercises.example/Flaechen/Flaechen_Aufgabe48b.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.exercises.example/Flaechen/Flaechen_Aufgabe49.pdf")
    End Sub

    Private Sub Loesung9a_Click(sender As Object, e As EventArgs) Handles Loesung9a.Click
        System.Diagnostics.Process.Start("https://www.exercises.example/Flaechen/Flaechen_Aufgabe49a.pdf")
    End Sub


    Private Sub Loesung9b_Click(sender As Object, e As EventArgs) Handles Loesung9b.Click
        System.Diagnostics.Process.Start("https://www.exercises.example/Flaechen/Flaechen_Aufgabe49b.pdf")
    End Sub


End Class
