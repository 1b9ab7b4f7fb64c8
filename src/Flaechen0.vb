Partial Public Class Flaechen0
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The start page: each label opens its page and closes this one, as the pages switch.
    ''' </summary>
    Private Sub Seite7_Click(sender As Object, e As EventArgs) Handles Seite7.Click
        Flaechen7.Visible = True
        Me.Close()
    End Sub

    Private Sub Seite8_Click(sender As Object, e As EventArgs) Handles Seite8.Click
        Flaechen8.Visible = True
        Me.Close()
    End Sub

End Class
