Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Checks how the pages lead into one another: the start page as the main form, the shutdown mode
''' that lets the program outlive it, the Seite7 and Seite8 buttons, each page's Label4 back link
''' and the Label22 forward link. Each step reaches the target page through the default instances in
''' Forms and then expects the page it came from to be disposed, since the pages close themselves
''' instead of hiding. Member reads MainForm and ShutdownStyle through WindowsFormsApplicationBase
''' by reflection, so non-public members are found as well.
''' </summary>
Public Class NavigationTests
    Inherits PageTest

    <Test>
    Public Sub TheProgramStartsOnTheStartPageAndReachesPage7()
        Dim app As New Global.Flaechen1.My.MyApplication()
        ' OnCreateMainForm is the non-public method in which the application sets MainForm;
        ' invoking it applies the project's start form without running the application.
        GetType(Global.Flaechen1.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim start = CType(Member(app, "MainForm"), Flaechen0)
        Assert.That(start, [Is].SameAs(Forms.Flaechen0))
        ' Leaving the start page must not end the program.
        Assert.That(Member(app, "ShutdownStyle"), [Is].EqualTo(ShutdownMode.AfterAllFormsClose))

        start.Show()
        Click(start.Seite7)
        Assert.That(Forms.Flaechen7.Visible)
        Assert.That(start.IsDisposed)
    End Sub

    <Test>
    Public Sub TheStartPageOpensPage8()
        Dim start = Forms.Flaechen0
        start.Show()
        Click(start.Seite8)
        Assert.That(Forms.Flaechen8.Visible)
        Assert.That(start.IsDisposed)
    End Sub

    <Test>
    Public Sub ZurueckShowsTheStartPageAndClosesThePage()
        For Each page As Form In {Forms.Flaechen7, Forms.Flaechen8, Forms.Flaechen9}
            page.Show()
            Click(page.Controls("Label4"))
            Assert.That(Forms.Flaechen0.Visible, page.Name)
            Assert.That(page.IsDisposed, page.Name)
            ' Clearing the start page's default instance lets the next page's check see a start
            ' page made by that page's own click.
            Forms.Flaechen0 = Nothing
        Next
    End Sub

    <Test>
    Public Sub MehrShowsTheNextPageAndClosesThePage()
        Dim page7 = Forms.Flaechen7
        page7.Show()
        Click(page7.Label22)
        Assert.That(page7.IsDisposed)
        ' Read after the click, so Forms returns the instance that page 7 has just shown.
        Dim page8 = Forms.Flaechen8
        Assert.That(page8.Visible)

        Click(page8.Label22)
        Assert.That(page8.IsDisposed)
        Assert.That(Forms.Flaechen9.Visible)
    End Sub

    Private Shared Function Member(app As Global.Flaechen1.My.MyApplication, name As String) As Object
        Return GetType(WindowsFormsApplicationBase).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(app)
    End Function

End Class
