' Lets the user drag Bild1 with the left mouse button and hide it with a right click; MouseDown
' stores the cursor-to-control offset in x and y, which MouseMove subtracts so the control keeps
' its grip point.
Partial Public Class Flaechen7
    Inherits System.Windows.Forms.Form

    Dim x, y As Integer
    Dim newpoint As Point

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Example: cursor at 300,200 and control at 100,50 give offset 200,150, so moving the
        ' cursor to 310,205 places the control at 110,55.
        x = Control.MousePosition.X - Bild1.Location.X
        y = Control.MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = MouseButtons.Left Then
            newpoint = Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            Application.DoEvents()
        End If
    End Sub

End Class
