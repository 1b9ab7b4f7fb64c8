Imports System.IO

''' <summary>
''' Checks that page 7's Rechner button starts calc.exe and keeps the process in Module1.p, using a
''' stub found through PATH.
''' </summary>
Public Class RechnerTests
    Inherits PageTest

    <Test>
    Public Sub RechnerStartsTheCalculator()
        ' stubs/calc.exe stands in for Windows' calculator, found on PATH as the program's start puts it.
        Dim root = New DirectoryInfo(TestContext.CurrentContext.TestDirectory)
        Do Until Directory.Exists(Path.Combine(root.FullName, "stubs"))
            root = root.Parent
        Loop
        ' The colon joins PATH entries as Unix systems do, and putting stubs first makes the stub
        ' the calc.exe that is found.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(root.FullName, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))

        Dim page = Forms.Flaechen7
        page.Show()
        Click(page.Rechner)
        Try
            Assert.That(Module1.p.StartInfo.FileName, [Is].EqualTo("calc.exe"))
            Assert.That(Module1.p.HasExited, [Is].False)
        Finally
            ' Kill runs in Finally, so the stub's process is ended even when an assertion fails.
            Module1.p.Kill()
        End Try
    End Sub

End Class
