Imports System.Reflection

''' <summary>
''' Drives the program's own forms as a learner does: raises their controls' events, and closes
''' the message boxes that the handlers show, keeping their texts.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class PageTest

    Friend Shared ReadOnly Property Forms As Global.Flaechen1.My.MyProject.MyForms
        Get
            Return Global.Flaechen1.My.MyProject.Forms
        End Get
    End Property

    ' The texts of the message boxes shown since the test began.
    Protected ReadOnly Messages As New List(Of String)

    <TearDown>
    Public Sub CloseForms()
        Messages.Clear()
        Forms.Flaechen0 = Nothing
        Forms.Flaechen7 = Nothing
        Forms.Flaechen8 = Nothing
        Forms.Flaechen9 = Nothing
    End Sub

    Protected Shared Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ' Raises the control's Click and closes each message box it shows.
    Protected Sub Click(c As Control)
        WhileClosingMessages(Sub() Raise(c, "OnClick", EventArgs.Empty))
    End Sub

    ' Types the text into the answer box and presses Enter.
    Protected Sub Answer(box As RichTextBox, text As String)
        box.Text = text
        WhileClosingMessages(Sub() Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13))))
    End Sub

    ' MsgBox is modal, so a timer closes it; msgbox_text is where Mono's message box form keeps its text.
    Private Sub WhileClosingMessages(action As Action)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Assembly IsNot GetType(Flaechen0).Assembly Then
                                           Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
    End Sub

End Class
