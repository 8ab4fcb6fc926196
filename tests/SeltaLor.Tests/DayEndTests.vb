''' <summary>The reconciliation gate of the cheque screens and the day-end date change.</summary>
Public Class DayEndTests
    Inherits ProgramTest

    ''' <summary>
    ''' Scratch folder for the backup test; the constructor deletes and recreates it, so each test
    ''' starts with it empty.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "seltalor-dayend")
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory
    Private ReadOnly StartPath As String = Environment.GetEnvironmentVariable("PATH")

    Public Sub New()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
    End Sub

    ''' <summary>
    ''' Puts back the working directory and PATH captured at construction before the base class
    ''' resets the database, since the backup test points both at Folder and later tests would
    ''' otherwise run with the shim first on PATH.
    ''' </summary>
    Public Overrides Sub Dispose()
        Environment.CurrentDirectory = StartFolder
        Environment.SetEnvironmentVariable("PATH", StartPath)
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub ChequeReturnIsRefusedOnceTheEntryDateIsReconciled()
        Dim Window As MDIForm = MainWindow()
        ' With no TOTALRECON row the return screen opens without any dialog, so the refusal below
        ' comes from the reconciliation row alone.
        Assert.Empty(ClickRibbon(Window, "Cheque Return"))
        Assert.Equal({"Cheque Realization (Return)"}, ChildTitles(Window))

        Sql("INSERT INTO TOTALRECON (RDATE, BRID) VALUES ('2026-12-01', 'BR01')")
        Dim Dialogs As List(Of String) = ClickRibbon(Window, "Cheque Return")
        Assert.Contains("Reconcilation Completed, You cant do collection now", Dialogs.Single())
        Assert.Single(ChildTitles(Window))
    End Sub

    ''' <summary>
    ''' Row one dates the last cash book 2026-11-23, eight days before the entry date, and expects
    ''' the cash book message even when reconciled; row two dates it 2026-11-24, seven days before,
    ''' without reconciliation, and expects the reconciliation message.
    ''' </summary>
    <Theory>
    <InlineData("2026-11-23", True, "Cash Book Pending in Last 7 Days")>
    <InlineData("2026-11-24", False, "RECONCILIATION NOT YET COMPLETED")>
    Public Sub DateChangeIsRefusedWhileTheDayIsNotClosed(LastCashBook As String, Reconciled As Boolean, Message As String)
        ' Emptying the table first leaves the inserted row as the only cash book date the check
        ' can see.
        Sql("DELETE FROM CB_ENTRYTOTAL")
        Sql("INSERT INTO CB_ENTRYTOTAL (BRID, CBDATE) VALUES ('BR01', '" & LastCashBook & "')")
        If Reconciled Then Sql("INSERT INTO TOTALRECON (RDATE, BRID) VALUES ('2026-12-01', 'BR01')")
        Dim Window As MDIForm = MainWindow()
        Dim Dialogs As List(Of String) = ClickRibbon(Window, "Date Change")
        Assert.Contains(Message, Dialogs.Single())
        ' A refused change must leave entrydt at 2026-12-01 and the main window open.
        Assert.Equal("2026-12-01", New GeneralLib.ClsFunctions().GetString("branchdetails", "CONVERT(NVARCHAR, entrydt)", ""))
        Assert.True(Window.Visible)
    End Sub

    <Fact>
    Public Sub DateChangeMovesTheEntryDateBacksUpAndAsksForANewLogin()
        Sql("INSERT INTO TOTALRECON (RDATE, BRID) VALUES ('2026-12-01', 'BR01')")
        Dim Window As MDIForm = MainWindow()
        ' The backup writes its paths relative to the working directory, so the dump and log land
        ' under Folder/bkup.
        Environment.CurrentDirectory = Folder
        ' An exp first on PATH that notes its command line, then runs the exp stand-in.
        File.WriteAllText(Path.Combine(Folder, "exp"), "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > exp-command-line" & vbLf & "PATH=${PATH#*:}" & vbLf & "exec exp ""$@""" & vbLf)
        Process.Start("chmod", "+x exp").WaitForExit()
        ' Folder comes first so the shim is found; the shim strips that first PATH entry before
        ' exec, so its own exp call reaches the next one on the original PATH.
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & StartPath)
        Dim Dialogs As List(Of String) = ClickRibbon(Window, "Date Change", DialogResult.Yes)
        ' The confirmation answered Yes, then the success message.
        Assert.Equal(2, Dialogs.Count)
        Assert.Contains("Date Changed Successfully", Dialogs(1))
        Assert.Equal("2026-12-02", New GeneralLib.ClsFunctions().GetString("branchdetails", "CONVERT(NVARCHAR, entrydt)", ""))
        ' The dump is named after today's weekday, so it is Tuesday.dmp on a Tuesday.
        Dim Dump As String = Path.Combine(Folder, "bkup", Date.Now.DayOfWeek.ToString() & ".dmp")
        ' The dump appears after the dialogs close, so this polls every 100 ms for about ten
        ' seconds.
        Dim Waited As Integer = 0
        Do Until File.Exists(Dump) OrElse Waited > 100
            Threading.Thread.Sleep(100)
            Waited += 1
        Loop
        Assert.True(File.Exists(Dump), Dump)
        ' The account reaches exp on its standard input, not on the command line.
        Assert.Contains("USER system", File.ReadAllText(Dump))
        Assert.Equal("owner=welretor file=bkup/" & Date.Now.DayOfWeek.ToString() & ".dmp log=bkup/log.txt", File.ReadAllText(Path.Combine(Folder, "exp-command-line")))
        Assert.True(Window.IsDisposed)
        Assert.Single(OpenWindows(Of FrmLogin)())
    End Sub
End Class
