''' <summary>The login window, its branch list, logging in and cancelling.</summary>
Public Class LoginTests
    Inherits ProgramTest

    ''' <summary>
    ''' The branch list is filled when the form is shown; Pump lets that run before the combo is
    ''' read.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheBranchesFromTheDatabase()
        Dim FrmStart As New FrmLogin
        FrmStart.Show()
        Pump()
        Dim Branches As ComboBox = Controls(FrmStart).OfType(Of ComboBox).Single()
        Dim Names = Branches.Items.Cast(Of Object).Select(Function(Item) Branches.GetItemText(Item)).ToList()
        ' Sorted, so the order the branches come back in does not matter.
        Assert.Equal({"Main Branch", "Town Branch"}, Names.OrderBy(Function(N) N))
    End Sub

    <Fact>
    Public Sub LoginFillsLoginInfoAndOpensTheMainWindow()
        ' Correct credentials show no dialog, fill LoginInfo from the branch and user, and swap
        ' the login window for the main window.
        Dim Dialogs As List(Of String) = Login("BR01", "admin", "admin")
        Assert.Empty(Dialogs)
        Assert.Equal("BR01", GeneralLib.LoginInfo.mBranchId)
        Assert.Equal("admin", GeneralLib.LoginInfo.mUserName)
        Assert.Equal("MB", GeneralLib.LoginInfo.Loginbrcode)
        Assert.Equal(New Date(2026, 12, 1), GeneralLib.LoginInfo.mEntrydt)
        Assert.False(String.IsNullOrEmpty(GeneralLib.LoginInfo.DefaultAcc))
        Assert.Empty(OpenWindows(Of FrmLogin)())
        Assert.Single(OpenWindows(Of MDIForm)())
    End Sub

    ''' <summary>Each refusal shows its message in the dialog titled StrPackageName, and no main window opens.</summary>
    <Theory>
    <InlineData("BR01", "admin", "wrong", "Invalid Username / Password")>
    <InlineData("BR02", "admin", "admin", "Invalid Username / Password")>
    <InlineData("BR01", "", "admin", "Please Enter User Name!!!")>
    <InlineData("BR01", "admin", "", "Please Enter Password!!!")>
    <InlineData(Nothing, "admin", "admin", "Please Select Branch!!!")>
    Public Sub LoginIsRefusedWithTheMatchingMessage(BranchId As String, UserName As String, Password As String, Message As String)
        ' With every BRANCHMAST row deleted no branch can be selected, and Login gets an empty id.
        If BranchId Is Nothing Then Sql("DELETE FROM BRANCHMAST")
        Dim Dialogs As List(Of String) = Login(If(BranchId, ""), UserName, Password)
        ' Dialog strings start with the title, then the message, joined by the bar that
        ' AnsweringDialogs uses.
        Assert.StartsWith(GeneralLib.StrPackageName & "|" & Message & "|", Dialogs.Single())
        Assert.Empty(OpenWindows(Of MDIForm)())
    End Sub

    <Fact>
    Public Sub ADatabaseErrorOnStartGoesToTheDialog()
        ' The branch query fails while the form shows; the error must reach a dialog naming the
        ' table, not escape as an exception.
        Sql("DROP TABLE BRANCHMAST")
        Dim FrmStart As New FrmLogin
        Dim Dialogs As List(Of String) = AnsweringDialogs(Sub() FrmStart.Show())
        Assert.StartsWith(GeneralLib.StrPackageName & "|", Dialogs.Single())
        Assert.Contains("BRANCHMAST", Dialogs.Single(), StringComparison.OrdinalIgnoreCase)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, False)>
    <InlineData(DialogResult.No, True)>
    Public Sub CancelAsksAndClosesOnYes(Answer As DialogResult, StaysOpen As Boolean)
        Dim FrmStart As New FrmLogin
        FrmStart.Show()
        Pump()
        ' Yes closes the form; No leaves it open and visible.
        Dim Dialogs As List(Of String) = AnsweringDialogs(Sub() Named(Of Button)(FrmStart, "CancelBtn").PerformClick(), Answer)
        Assert.Contains("Do You Want to Close", Dialogs.Single())
        Assert.Equal(StaysOpen, Not FrmStart.IsDisposed AndAlso FrmStart.Visible)
    End Sub
End Class
