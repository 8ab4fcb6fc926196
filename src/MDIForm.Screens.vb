' Routes each ribbon button click on the main MDI window to a matching loader method on
' IClass_BRARALIA_UI, and runs the day-end date change itself. Every handler wraps its work in
' Try/Catch and shows any exception's message in a new UCLib.StrivosDialogBox, titled with
' StrPackageName, 400 wide, with only an OK button, so a failed screen load leaves the main window
' running. The three cheque realization handlers first count TOTALRECON rows for the login entry
' date and refuse to open once any exist. The date change handler checks cash book recency and
' this branch's reconciliation, runs four update procedures in a fixed order, starts a dump
' export, then closes this window and shows a fresh login form.
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrinterSettings
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports System.IO
Imports GeneralLib
Imports GeneralLib.iModule
Partial Public Class MDIForm
    Inherits GeneralLib.FrmParent

    ''' <summary>
    ''' Opens the opening balance screen. The same try-and-report shape repeats in each plain
    ''' handler below, so a new screen button can copy it unchanged.
    ''' </summary>
    Private Sub OpeningBalBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OpeningBalBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadOpeningBalance()
        Catch ex As Exception
            ' TaskDialog is a form-level field shared by every handler; each catch overwrites it
            ' with a new dialog, so it only ever refers to the most recent error box.
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadAppRegister with no precondition; any failure inside it is reported, not rethrown.
    ''' </summary>
    Private Sub AppIssueBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AppIssueBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadAppRegister()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadPasswordChange; nothing on this form changes afterwards, so whatever that screen
    ''' does to the login is handled there.
    ''' </summary>
    Private Sub PassWordChangeBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PassWordChangeBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadPasswordChange()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Only a Yes answer calls Application.Exit, which asks all open forms, including MDI children,
    ''' to close; any other answer returns with nothing changed.
    ''' </summary>
    Private Sub ExitBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ExitBtn.ItemClick
        Try
            If MsgBox("Are you sure want to Exit..?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Application.Exit()
            End If

        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try


    End Sub

    ''' <summary>
    ''' Calls LoadNameTransfer and reports any exception through the shared dialog.
    ''' </summary>
    Private Sub NameTransferBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles NameTransferBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadNameTransfer()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Cash collection opens without the reconciliation guard that the cheque realization buttons
    ''' apply.
    ''' </summary>
    Private Sub CashCollecBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CashCollecBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadCashCollection()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Cheque collection also opens with no TOTALRECON check, unlike the Return, Redeposit and
    ''' Clear buttons further down.
    ''' </summary>
    Private Sub ChequeCollBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ChequeCollBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadChequeCollection()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Calls LoadRouteEntry; errors go to the shared dialog.
    ''' </summary>
    Private Sub RouteEntryBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RouteEntryBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadRouteEntry()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadRouteChecking; errors go to the shared dialog.
    ''' </summary>
    Private Sub RouteCheckBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RouteCheckBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadRouteChecking()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Blocks cheque returns once reconciliation exists for LoginInfo.mEntrydt. This count is not
    ''' filtered by branch, whereas the date change check below adds a brid condition.
    ''' </summary>
    Private Sub CheckReturnBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CheckReturnBtn.ItemClick
        Try
            ' ClsFunc is a form-level field and is replaced with a new ClsFunctions on each click
            ' before the count query runs.
            ClsFunc = New GeneralLib.ClsFunctions
            Dim dblReconCount As Double
            ' GetNumber takes a table, a select expression and a where clause; here it counts
            ' rows, so a result of 1 or more means a reconciliation row is stored for that date,
            ' formatted as year-month-day text.
            dblReconCount = ClsFunc.GetNumber("TOTALRECON", "count(*)", "rdate='" & LoginInfo.mEntrydt.ToString("yyyy-MM-dd") & "'")
            If dblReconCount > 0 Then
                ' A message box and Exit Sub end the handler before the realization screen is
                ' opened; no exception is raised.
                MsgBox("Reconcilation Completed, You cant do collection now")
                Exit Sub
            End If
            ' The mode string "Return" picks which variant of the shared cheque realization screen
            ' opens; the sibling handlers pass "Redeposit" and "Clear".
            IClass_BRARALIA_UI.LoadChequeRealization("Return")
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Same reconciliation guard as the Return handler, using the same unbranched count on the
    ''' login entry date.
    ''' </summary>
    Private Sub CheckRedepositBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CheckRedepositBtn.ItemClick
        Try
            ClsFunc = New GeneralLib.ClsFunctions
            Dim dblReconCount As Double
            dblReconCount = ClsFunc.GetNumber("TOTALRECON", "count(*)", "rdate='" & LoginInfo.mEntrydt.ToString("yyyy-MM-dd") & "'")
            If dblReconCount > 0 Then
                MsgBox("Reconcilation Completed, You cant do collection now")
                Exit Sub
            End If
            ' Opens the shared realization screen in "Redeposit" mode once the guard passes.
            IClass_BRARALIA_UI.LoadChequeRealization("Redeposit")
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Same reconciliation guard again; all three copies must be changed together if the rule
    ''' changes.
    ''' </summary>
    Private Sub ChequeClearBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ChequeClearBtn.ItemClick
        Try
            ClsFunc = New GeneralLib.ClsFunctions
            Dim dblReconCount As Double
            dblReconCount = ClsFunc.GetNumber("TOTALRECON", "count(*)", "rdate='" & LoginInfo.mEntrydt.ToString("yyyy-MM-dd") & "'")
            If dblReconCount > 0 Then
                MsgBox("Reconcilation Completed, You cant do collection now")
                Exit Sub
            End If
            ' Opens the shared realization screen in "Clear" mode.
            IClass_BRARALIA_UI.LoadChequeRealization("Clear")
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadVoucherPosting with no date or reconciliation check on this form.
    ''' </summary>
    Private Sub VoucherPostBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VoucherPostBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadVoucherPosting()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadCheckCashCollection; errors are shown, not rethrown.
    ''' </summary>
    Private Sub ChequeCashBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ChequeCashBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadCheckCashCollection()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadShortExcess; errors are shown, not rethrown.
    ''' </summary>
    Private Sub ShortEntryBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShortEntryBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadShortExcess()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Opens cash book checking; the date change handler later refuses to run if the last cash book
    ''' is more than 7 days old.
    ''' </summary>
    Private Sub CashBookCheckBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CashBookCheckBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadCashBookChecking()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Reconciliation opens with no guard here; once it stores a TOTALRECON row for the day, the
    ''' three cheque realization buttons stop opening and the date change is allowed.
    ''' </summary>
    Private Sub ReconcilationBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ReconcilationBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadReconciliation()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadDividendPosting; errors go to the shared dialog.
    ''' </summary>
    Private Sub DividentPostBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DividentPostBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadDividendPosting()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Calls LoadChitPayments; errors go to the shared dialog.
    ''' </summary>
    Private Sub ChitPayBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ChitPayBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadChitPayments()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadPassbookVerify; errors go to the shared dialog.
    ''' </summary>
    Private Sub PassBookCheckBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PassBookCheckBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadPassbookVerify()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadPettyCash; errors go to the shared dialog.
    ''' </summary>
    Private Sub PettyCashBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PettyCashBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadPettyCash()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Master screens such as schemes, dividends, branches and employees open the same way as the
    ''' transaction screens, with no extra checks.
    ''' </summary>
    Private Sub SchemesBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SchemesBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadSchemeMast()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadDividentMast, spelled as the loader defines it.
    ''' </summary>
    Private Sub DividentsBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DividentsBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadDividentMast()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadTicketTransfer; errors go to the shared dialog.
    ''' </summary>
    Private Sub TicketTransferBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles TicketTransferBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadTicketTransfer()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadEmployeeTransfer; errors go to the shared dialog.
    ''' </summary>
    Private Sub EmployeeTransferBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles EmployeeTransferBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadEmployeeTransfer()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadBranchMast; errors go to the shared dialog.
    ''' </summary>
    Private Sub BranchBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BranchBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadBranchMast()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls LoadEmployees; errors go to the shared dialog.
    ''' </summary>
    Private Sub EmployeesBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles EmployeesBtn.ItemClick
        Try
            IClass_BRARALIA_UI.LoadEmployees()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the business day in stages, where each guard exits before any update runs: cash book
    ''' within 7 days, then reconciliation for the branch entry date, then user confirmation. Only
    ''' after all three pass are the procedures run, the export started and the user sent back to
    ''' login.
    ''' </summary>
    Private Sub DateChangeBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DateChangeBtn.ItemClick
        Dim objFunc As New ClsFunctions
        Dim frm As FrmLogin
        Dim strsql, strday As String
        Dim strEntryDate, strServerDate As String
        ' The login form is created before the checks but is shown only on the success path; on
        ' any early exit or exception it is never displayed.
        frm = New FrmLogin
        Try
            ' objGetData issues the procedure calls, while objFunc reads single values; both come
            ' from GeneralLib.
            Dim objGetData As New GeneralLib.ClsGetData
            ' The branch entry date and the database server's current date, both read as text.
            ' strEntryDate is converted back with Convert.ToDateTime when building the
            ' reconciliation and ticket-detail queries.
            strEntryDate = objFunc.GetString("branchdetails", "CONVERT(NVARCHAR, entrydt)", "")
            strServerDate = objFunc.GetString("Settings", "CONVERT(NVARCHAR, GetDate())", "")
            ' Days from the latest cash book date to the branch entry date. For example, last
            ' cash book on the 1st and entry date on the 9th gives 8, so the change is blocked. An
            ' entry date on the 8th gives 7, which is allowed.
            Dim dblDaysSinceCashBook As Double = objFunc.GetNumber("Settings", "DATEDIFF(day, (SELECT MAX(cbdate) FROM CB_ENTRYTOTAL), (SELECT TOP 1 entrydt FROM branchdetails))", "brid='" & LoginInfo.mBranchId & "'")
            ' The test is strictly greater than 7, so a gap of exactly 7 days still lets the date
            ' change go on.
            If dblDaysSinceCashBook > 7 Then
                MsgBox("Cash Book Pending in Last 7 Days, You can't change Date" & vbNewLine & "Do Cash Book then Continue")
                Exit Sub
            End If
            ' Reconciliation is checked for the branch's stored entry date (strEntryDate), not the
            ' login date, and only for this branch. Zero rows stop the date change.
            If objFunc.GetNumber("TOTALRECON", "COUNT(*)", "RDATE='" & Convert.ToDateTime(strEntryDate).ToString("yyyy-MM-dd") & "' and brid='" & LoginInfo.mBranchId & "'") = 0 Then
                MsgBox("RECONCILIATION NOT YET COMPLETED")
                Exit Sub
            End If


            ' Any answer other than Yes skips all updates and leaves the window open.
            If MsgBox("Are you Closed all other exes in all machine", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' These run in this order: cash receipts, cheque realization, reconciliation
                ' ticket details, then branch details. strEntryDate was read before
                ' BZ_UpdateBranchDetails runs. Moving the ticket-details call after it could pass a
                ' different date if that procedure changes entrydt.
                strsql = "BZ_P_RECEIPT_CASH '" & LoginInfo.mBranchId & "'"
                ' Each FnUpdateAnyData call sends the procedure name with the branch id quoted as
                ' a string argument, as one command text.
                objGetData.FnUpdateAnyData(strsql)
                strsql = "P_RECEIPT_CHQREALIZE '" & LoginInfo.mBranchId & "'"
                ' Cheque realization receipts are processed after cash receipts and before the
                ' reconciliation ticket update.
                objGetData.FnUpdateAnyData(strsql)
                strsql = "BZ_UpdateRconTicketDetails '" & Convert.ToDateTime(strEntryDate).ToString("yyyy-MM-dd") & "','" & LoginInfo.mBranchId & "'"
                objGetData.FnUpdateAnyData(strsql)
                ' BZ_UpdateBranchDetails takes no arguments and runs last among the four updates.
                strsql = "BZ_UpdateBranchDetails "
                objGetData.FnUpdateAnyData(strsql)

                ' The weekday name comes from the database server's clock, not the local machine,
                ' and becomes the dump file name, so a given weekday's file name is used again
                ' each week.
                strday = objFunc.GetString("Settings", "DATENAME(dw, GETDATE())", "")

                ' The export's Oracle account (user/password@database) is the BackupUserId setting
                ' in App.config. It is written to exp's standard input, where exp asks for it, so
                ' it is not on a command line that other processes can read. Process.Start returns
                ' immediately without waiting for the export to finish. The success message below
                ' can therefore appear while the dump is still being written. The bkup folder is
                ' resolved against the process's current working directory.
                Using Backup As Process = Process.Start(New ProcessStartInfo("cmd", "/c exp owner=welretor file=bkup/" & strday & ".dmp log=bkup/log.txt") With {.UseShellExecute = False, .CreateNoWindow = True, .RedirectStandardInput = True})
                    ' Only the single BackupUserId value is written; if that setting is absent,
                    ' AppSettings returns Nothing and an empty line is sent.
                    Backup.StandardInput.WriteLine(System.Configuration.ConfigurationManager.AppSettings("BackupUserId"))
                    ' Closing standard input after that line tells exp that no more input follows.
                    Backup.StandardInput.Close()
                End Using


                ' Re-read after the branch update, so strEntryDate and strServerDate hold the values
                ' after the change.
                strEntryDate = objFunc.GetString("branchdetails", "CONVERT(NVARCHAR, entrydt)", "")
                strServerDate = objFunc.GetString("Settings", "CONVERT(NVARCHAR, getdate())", "")


                ' The success message depends only on the update calls returning without an
                ' exception; it is not tied to the export's result.
                MsgBox("Date Changed Successfully")
                ' This window closes first, then the login form built at the top of the handler is
                ' shown for a fresh sign-in on the new date.
                Me.Close()
                frm.Show()
            End If
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub



    ''' <summary>
    ''' Report buttons below follow the same pattern, each calling one Rpt method on
    ''' IClass_BRARALIA_UI.
    ''' </summary>
    Private Sub RptEntrollementBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RptEntrollementBtn.ItemClick
        Try
            IClass_BRARALIA_UI.RptLoadEntrollement()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptRoutCollChart; errors go to the shared dialog.
    ''' </summary>
    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        Try
            IClass_BRARALIA_UI.RptRoutCollChart()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptDailyCollection; errors go to the shared dialog.
    ''' </summary>
    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        Try
            IClass_BRARALIA_UI.RptDailyCollection()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptLedgerView; errors go to the shared dialog.
    ''' </summary>
    Private Sub BarButtonItem47_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem47.ItemClick
        Try
            IClass_BRARALIA_UI.RptLedgerView()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptLedgerExtract; the next button calls RptLedgerExtractWithInt instead.
    ''' </summary>
    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem48.ItemClick
        Try
            IClass_BRARALIA_UI.RptLedgerExtract()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Calls RptLedgerExtractWithInt; errors go to the shared dialog.
    ''' </summary>
    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem49.ItemClick
        Try
            IClass_BRARALIA_UI.RptLedgerExtractWithInt()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptRemitance; errors go to the shared dialog.
    ''' </summary>
    Private Sub BarButtonItem50_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem50.ItemClick
        Try
            IClass_BRARALIA_UI.RptRemitance()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Calls RptVoucherPosting, the report counterpart of the voucher posting screen opened by
    ''' VoucherPostBtn.
    ''' </summary>
    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        Try
            IClass_BRARALIA_UI.RptVoucherPosting()
        Catch ex As Exception
            TaskDialog = New UCLib.StrivosDialogBox()
            TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

End Class
