''' <summary>The main window, its ribbon screens, its errors and Exit.</summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub LoadRegistersTheScreensAndShowsWhoIsLoggedIn()
        Dim Window As MDIForm = MainWindow()
        ' Loading sets these shared references before any ribbon screen opens.
        Assert.Same(Window, GeneralLib.PIMSMdiParent)
        Assert.NotNull(GeneralLib.IClass_BRARALIA_UI)
        Dim Texts As List(Of String) = ShownTexts(Window)
        Assert.Contains(" User Name : Administrator", Texts)
        ' Built with CStr so it matches the window's text under the current culture.
        Assert.Contains(" Entry Date : " & CStr(New Date(2026, 12, 1)), Texts)
        Assert.Contains(" Branch Name : Main Branch", Texts)
    End Sub

    <Fact>
    Public Sub RibbonButtonsOpenTheirScreensInsideTheMainWindow()
        Dim Window As MDIForm = MainWindow()
        Assert.Empty(ClickRibbon(Window, "Route Master"))
        Assert.Empty(ClickRibbon(Window, "Ledger Extract With Interest"))
        ' Both screens open as children of the main window, in click order.
        Assert.Equal({"Route Master", "Ledger Extract With Interest"}, ChildTitles(Window))
    End Sub

    <Fact>
    Public Sub AnErrorInAScreenGoesToTheDialogAndTheMainWindowStays()
        Dim Window As MDIForm = MainWindow()
        ' A fresh FrmParent is not an MDI container, so opening the screen fails; the error must
        ' reach the dialog while the main window stays visible.
        GeneralLib.PIMSMdiParent = New GeneralLib.FrmParent
        Dim Dialogs As List(Of String) = ClickRibbon(Window, "Route Master")
        Assert.StartsWith(GeneralLib.StrPackageName & "|", Dialogs.Single())
        Assert.Contains("MdiContainer", Dialogs.Single())
        Assert.True(Window.Visible)
    End Sub

    <Theory>
    <InlineData(DialogResult.No, True)>
    <InlineData(DialogResult.Yes, False)>
    Public Sub ExitAsksAndEndsTheProgramOnYes(Answer As DialogResult, StaysOpen As Boolean)
        Dim Window As MDIForm = MainWindow()
        Dim Dialogs As List(Of String) = ClickRibbon(Window, "Exit", Answer)
        Assert.Contains("Are you sure want to Exit..?", Dialogs.Single())
        ' Yes ends the program and closes every form; No keeps the main window.
        Assert.Equal(StaysOpen, Application.OpenForms.Count > 0)
    End Sub
End Class
