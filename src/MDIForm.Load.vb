' Sets up the main window when it loads and routes the ribbon buttons to their screens. On load it
' creates the shared helpers, initialises the interface library, and registers this form in
' GeneralLib.iModule as the parent window. It then fills the status captions with the user name,
' entry date and branch name. The user and branch names are looked up by the IDs held in
' GeneralLib.LoginInfo. An error at any of these steps is caught in MDIForm_Load and shown in a
' dialog, so the window still opens. Any caption not reached before the error is left unset.
Partial Public Class MDIForm
    Inherits GeneralLib.FrmParent

    Private WithEvents CurrentActiveForm As GeneralLib.FrmParent

    Private Sub MDIForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' ClsFunc is created before the Try, so an error from its constructor is not caught by the
        ' dialog below.
        ClsFunc = New GeneralLib.ClsFunctions
        Try
            ' If initialisation throws, all three caption assignments are skipped.
            Initialize()

            ' Single quotes in the ID are doubled so the ID stays inside the quoted value of the
            ' condition string. For example, O'B is sent as AGID='O''B'.
            UserName.Caption = " User Name : " & ClsFunc.GetString("USERMAST", "AGNAME", " AGID='" & Replace(GeneralLib.LoginInfo.mAGId, "'", "''") & "'")
            ' The entry date is shown as stored in LoginInfo, with no lookup or formatting.
            EntryDate.Caption = " Entry Date : " & GeneralLib.LoginInfo.mEntrydt
            Branch.Caption = " Branch Name : " & ClsFunc.GetString("BRANCHMAST", "BRNAME", " BRID='" & Replace(GeneralLib.LoginInfo.mBranchId, "'", "''") & "'")
        Catch ex As Exception
            GeneralLib.iModule.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.iModule.TaskDialog.ShowDialogBox(GeneralLib.iModule.StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    Private Sub Initialize()

        Try
            ClsGetData = New GeneralLib.ClsGetData
            InitInterfaces()
        Catch ex As Exception
            ' The exception is passed up to MDIForm_Load, which shows its message in the dialog.
            Throw ex
        End Try
    End Sub
    Private Sub InitInterfaces()
        Dim InterfacesImplement As New IntLib.InfitInterfaceClass
        Try
            ' The interface classes must be initialised before this form is registered, so a
            ' failure here leaves PIMSMdiParent unassigned.
            InterfacesImplement.Initialize()

            ' Storing the form in the shared module lets code outside this class reach the main
            ' window.
            GeneralLib.iModule.PIMSMdiParent = Me
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each ribbon handler opens its screen through IClass_BRARALIA_UI. Any exception is shown in a
    ''' dialog rather than ending the main window.
    ''' </summary>
    Private Sub RouteMastBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RouteMastBtn.ItemClick
        Try
            GeneralLib.iModule.IClass_BRARALIA_UI.LoadRouteMaster()
        Catch ex As Exception
            GeneralLib.iModule.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.iModule.TaskDialog.ShowDialogBox(GeneralLib.iModule.StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    Private Sub CustomerBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CustomerBtn.ItemClick
        Try
            GeneralLib.iModule.IClass_BRARALIA_UI.LoadCustomerMaster()
        Catch ex As Exception
            GeneralLib.iModule.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.iModule.TaskDialog.ShowDialogBox(GeneralLib.iModule.StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    Private Sub RouteAssigBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RouteAssigBtn.ItemClick
        Try
            GeneralLib.iModule.IClass_BRARALIA_UI.LoadRouteAssignment()
        Catch ex As Exception
            GeneralLib.iModule.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.iModule.TaskDialog.ShowDialogBox(GeneralLib.iModule.StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    Private Sub BillRegisBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BillRegisBtn.ItemClick
        Try
            GeneralLib.iModule.IClass_BRARALIA_UI.LoadBillBookReg()
        Catch ex As Exception
            ' Each error replaces the dialog object held in the shared module with a new one
            ' before showing it.
            GeneralLib.iModule.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.iModule.TaskDialog.ShowDialogBox(GeneralLib.iModule.StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

End Class
