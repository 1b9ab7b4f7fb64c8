Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = True
            ' Every page closes itself after showing the next one, so the program runs until the
            ' last form closes, not only the start page.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Protected Overrides Sub OnCreateMainForm()
            ' Mono draws no caption in the bordered, auto-sized Aufgabe labels without it.
            Global.System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(True)
            Me.MainForm = Global.Flaechen1.Flaechen0
        End Sub

    End Class

End Namespace
