''' <summary>
''' Opens each screen or report as a child window of iModule.PIMSMdiParent, titled with the
''' caption of the ribbon button that opens it.
''' </summary>
Public Class ClsBRARALIA_UI
    Implements GeneralLib.IBRARALIA_UI

    ''' <summary>
    ''' Every entry point below funnels into this routine with a fixed caption, so the caption is
    ''' the only thing that tells one screen's window from another. A new screen needs only its
    ''' interface member and one call here with its title.
    ''' </summary>
    Private Sub OpenScreen(ByVal StrTitle As String)
        ' A new window is built on every call, so clicking the same ribbon button twice opens two
        ' separate windows with the same title. Nothing here looks for one that is already open.
        Dim FrmScreen As New GeneralLib.FrmParent
        FrmScreen.Text = StrTitle
        ' The parent is read from iModule.PIMSMdiParent on each call, and MDIForm sets that field
        ' only after InfitInterfaceClass.Initialize succeeds. It is assigned before Show so the
        ' window first appears inside the main window. WinForms raises an ArgumentException if the
        ' assigned form is not an MDI container, and the ribbon handlers catch it and show its
        ' message in the shared dialog.
        FrmScreen.MdiParent = GeneralLib.iModule.PIMSMdiParent
        ' Show returns at once without waiting, so each Load and Rpt method returns while its
        ' window stays open.
        FrmScreen.Show()
    End Sub

    ''' <summary>
    ''' Each Load and Rpt method below fulfils one member of GeneralLib.IBRARALIA_UI. MDIForm's
    ''' ribbon handlers reach it through iModule.IClass_BRARALIA_UI.
    ''' </summary>
    Public Sub LoadRouteMaster() Implements GeneralLib.IBRARALIA_UI.LoadRouteMaster
        OpenScreen("Route Master")
    End Sub

    Public Sub LoadCustomerMaster() Implements GeneralLib.IBRARALIA_UI.LoadCustomerMaster
        OpenScreen("Customer Enrollment")
    End Sub

    Public Sub LoadRouteAssignment() Implements GeneralLib.IBRARALIA_UI.LoadRouteAssignment
        OpenScreen("Route Assingnment")
    End Sub

    Public Sub LoadBillBookReg() Implements GeneralLib.IBRARALIA_UI.LoadBillBookReg
        OpenScreen("Bill Book Register")
    End Sub

    Public Sub LoadOpeningBalance() Implements GeneralLib.IBRARALIA_UI.LoadOpeningBalance
        OpenScreen("Opening Balance")
    End Sub

    Public Sub LoadAppRegister() Implements GeneralLib.IBRARALIA_UI.LoadAppRegister
        OpenScreen("Application Issue Register")
    End Sub

    Public Sub LoadPasswordChange() Implements GeneralLib.IBRARALIA_UI.LoadPasswordChange
        OpenScreen("Password Change")
    End Sub

    ''' <summary>
    ''' OpenScreen copies the caption to Text unchanged, so the window title matches this string
    ''' exactly, spacing included.
    ''' </summary>
    Public Sub LoadNameTransfer() Implements GeneralLib.IBRARALIA_UI.LoadNameTransfer
        OpenScreen("Name  Transfer")
    End Sub

    Public Sub LoadCashCollection() Implements GeneralLib.IBRARALIA_UI.LoadCashCollection
        OpenScreen("Cash  Collection")
    End Sub

    Public Sub LoadChequeCollection() Implements GeneralLib.IBRARALIA_UI.LoadChequeCollection
        OpenScreen("Cheque Collection")
    End Sub

    Public Sub LoadRouteEntry() Implements GeneralLib.IBRARALIA_UI.LoadRouteEntry
        OpenScreen("Route Entry")
    End Sub

    Public Sub LoadRouteChecking() Implements GeneralLib.IBRARALIA_UI.LoadRouteChecking
        OpenScreen("Route Checking")
    End Sub

    ''' <summary>
    ''' MDIForm's cheque return, redeposit and clear handlers call this with "Return", "Redeposit"
    ''' or "Clear" once their reconciliation check passes. Here the mode reaches the window only
    ''' through its title.
    ''' </summary>
    Public Sub LoadChequeRealization(ByVal Mode As String) Implements GeneralLib.IBRARALIA_UI.LoadChequeRealization
        ' For example, Mode "Redeposit" gives the title "Cheque Realization (Redeposit)", and an
        ' empty mode gives "Cheque Realization ()".
        OpenScreen("Cheque Realization (" & Mode & ")")
    End Sub

    ''' <summary>
    ''' This caption is the same one RptVoucherPosting uses, so the entry screen and the report open
    ''' under the same title.
    ''' </summary>
    Public Sub LoadVoucherPosting() Implements GeneralLib.IBRARALIA_UI.LoadVoucherPosting
        OpenScreen("Voucher Posting")
    End Sub

    Public Sub LoadCheckCashCollection() Implements GeneralLib.IBRARALIA_UI.LoadCheckCashCollection
        OpenScreen("Check Cash Collections")
    End Sub

    Public Sub LoadShortExcess() Implements GeneralLib.IBRARALIA_UI.LoadShortExcess
        OpenScreen("Short Excess Entry Screen")
    End Sub

    Public Sub LoadCashBookChecking() Implements GeneralLib.IBRARALIA_UI.LoadCashBookChecking
        OpenScreen("Cash Book Checking")
    End Sub

    Public Sub LoadReconciliation() Implements GeneralLib.IBRARALIA_UI.LoadReconciliation
        OpenScreen("Final Reconcilation")
    End Sub

    Public Sub LoadDividendPosting() Implements GeneralLib.IBRARALIA_UI.LoadDividendPosting
        OpenScreen("Dividend Posting")
    End Sub

    Public Sub LoadChitPayments() Implements GeneralLib.IBRARALIA_UI.LoadChitPayments
        OpenScreen("Chit Payment Voucher")
    End Sub

    Public Sub LoadPassbookVerify() Implements GeneralLib.IBRARALIA_UI.LoadPassbookVerify
        OpenScreen("Pass Book Checking")
    End Sub

    Public Sub LoadPettyCash() Implements GeneralLib.IBRARALIA_UI.LoadPettyCash
        OpenScreen("Petty Cash Entry")
    End Sub

    Public Sub LoadSchemeMast() Implements GeneralLib.IBRARALIA_UI.LoadSchemeMast
        OpenScreen("Schemes")
    End Sub

    Public Sub LoadDividentMast() Implements GeneralLib.IBRARALIA_UI.LoadDividentMast
        OpenScreen("Dividends")
    End Sub

    Public Sub LoadTicketTransfer() Implements GeneralLib.IBRARALIA_UI.LoadTicketTransfer
        OpenScreen("Ticket Transfer")
    End Sub

    Public Sub LoadEmployeeTransfer() Implements GeneralLib.IBRARALIA_UI.LoadEmployeeTransfer
        OpenScreen("Employee Transfer")
    End Sub

    Public Sub LoadBranchMast() Implements GeneralLib.IBRARALIA_UI.LoadBranchMast
        OpenScreen("Branches")
    End Sub

    Public Sub LoadEmployees() Implements GeneralLib.IBRARALIA_UI.LoadEmployees
        OpenScreen("Employees")
    End Sub

    ''' <summary>
    ''' The Rpt methods open their report windows through the same OpenScreen call as the entry
    ''' screens, so reports and screens are built the same way.
    ''' </summary>
    Public Sub RptLoadEntrollement() Implements GeneralLib.IBRARALIA_UI.RptLoadEntrollement
        OpenScreen("Enrollment Report")
    End Sub

    Public Sub RptRoutCollChart() Implements GeneralLib.IBRARALIA_UI.RptRoutCollChart
        OpenScreen("Route Collection Chart")
    End Sub

    Public Sub RptDailyCollection() Implements GeneralLib.IBRARALIA_UI.RptDailyCollection
        OpenScreen("Daily Collection Report")
    End Sub

    Public Sub RptLedgerView() Implements GeneralLib.IBRARALIA_UI.RptLedgerView
        OpenScreen("Ledger View")
    End Sub

    Public Sub RptLedgerExtract() Implements GeneralLib.IBRARALIA_UI.RptLedgerExtract
        OpenScreen("Ledger Extract")
    End Sub

    Public Sub RptLedgerExtractWithInt() Implements GeneralLib.IBRARALIA_UI.RptLedgerExtractWithInt
        OpenScreen("Ledger Extract With Interest")
    End Sub

    Public Sub RptRemitance() Implements GeneralLib.IBRARALIA_UI.RptRemitance
        OpenScreen("Remittance Report")
    End Sub

    Public Sub RptVoucherPosting() Implements GeneralLib.IBRARALIA_UI.RptVoucherPosting
        OpenScreen("Voucher Posting")
    End Sub

    Public Sub RptArrearsCollection() Implements GeneralLib.IBRARALIA_UI.RptArrearsCollection
        OpenScreen("Arrears Collection Report")
    End Sub

    Public Sub RptCollectionAnalyse() Implements GeneralLib.IBRARALIA_UI.RptCollectionAnalyse
        OpenScreen("Route Collection Analyse")
    End Sub

    Public Sub RptDividentDetails() Implements GeneralLib.IBRARALIA_UI.RptDividentDetails
        OpenScreen("Dividend Details")
    End Sub

    Public Sub RptBusiness() Implements GeneralLib.IBRARALIA_UI.RptBusiness
        OpenScreen("Bussiness Report")
    End Sub

    Public Sub RptAppStatus() Implements GeneralLib.IBRARALIA_UI.RptAppStatus
        OpenScreen("Application Status")
    End Sub

    Public Sub RptAppSendHo() Implements GeneralLib.IBRARALIA_UI.RptAppSendHo
        OpenScreen("Application Sent to HO")
    End Sub

    Public Sub RptPassBookCheckPending() Implements GeneralLib.IBRARALIA_UI.RptPassBookCheckPending
        OpenScreen("Pending Pass Book Checking")
    End Sub

    Public Sub RptDocumentChargePending() Implements GeneralLib.IBRARALIA_UI.RptDocumentChargePending
        OpenScreen("Document Charge Pending")
    End Sub

    Public Sub RptPaymentDetails() Implements GeneralLib.IBRARALIA_UI.RptPaymentDetails
        OpenScreen("Payment Details")
    End Sub

    Public Sub RptDayBookLedger() Implements GeneralLib.IBRARALIA_UI.RptDayBookLedger
        OpenScreen("Day Book Ledger")
    End Sub

    Public Sub RptLoadArrears() Implements GeneralLib.IBRARALIA_UI.RptLoadArrears
        OpenScreen("Terminated Arrears")
    End Sub

    Public Sub RptRunningBalance() Implements GeneralLib.IBRARALIA_UI.RptRunningBalance
        OpenScreen("Running Balance")
    End Sub

    ''' <summary>
    ''' Although its name has no Load or Rpt prefix, this opens a window the same way as the rest.
    ''' MDIForm's MachineEntryBtn handler calls it.
    ''' </summary>
    Public Sub MachineEntry() Implements GeneralLib.IBRARALIA_UI.MachineEntry
        OpenScreen("Machine Entry")
    End Sub

    ''' <summary>
    ''' This caption differs from RptRunningBalance's "Running Balance" only by its prefix, so both
    ''' reports can be open at once as separate, distinguishable windows.
    ''' </summary>
    Public Sub RptMessageRunningBalance() Implements GeneralLib.IBRARALIA_UI.RptMessageRunningBalance
        OpenScreen("Message Running Balance")
    End Sub
End Class
