Partial Public Class Flaechen9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page 9's tasks are not in this project yet; the page only leads back to the start page.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Flaechen0.Visible = True
        Me.Close()
    End Sub

End Class
