' Connects clicks on the main window's bar items to actions on the IClass_BRARALIA_UI object, with
' one handler for each item. Each handler makes a single call with no arguments. If that call
' throws, the handler puts a new dialog in the TaskDialog field and shows the exception's message
' along with StrPackageName. Every exception is caught inside its own handler, so a failing action
' leaves the form and its other menu items usable. The handlers keep no state of their own, so
' they can fire in any order and any number of times.
Imports GeneralLib.iModule

Partial Public Class MDIForm
    Inherits GeneralLib.FrmParent

#Region "Form Events"
    ''' <summary>
    ''' The Handles clause ties this method to the designer's BarButtonItem52 field, so renaming
    ''' that field means updating the clause to match. Every handler in this region follows the same
    ''' pattern: one call on IClass_BRARALIA_UI, with any error reported through the dialog below.
    ''' </summary>
    Private Sub BarButtonItem52_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem52.ItemClick

        ' Anything thrown by the call below, including from code that call reaches, ends up in the
        ' Catch. No exception escapes to the code that raises ItemClick.
        Try

            IClass_BRARALIA_UI.RptArrearsCollection()

        Catch ex As Exception

            ' A new dialog is created on each failure and stored in the TaskDialog field,
            ' replacing any earlier instance. Only ex.Message is shown, so the exception type and
            ' stack trace do not reach the user, and OKOnly gives a single button to dismiss the
            ' dialog.
            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    ''' <summary>
    ''' The handlers are not sorted by the numbers in their item names (52, 53, 59, 39, and so on).
    ''' Locate a handler by its Handles clause, not by its position in the file.
    ''' </summary>
    Private Sub BarButtonItem53_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick

        Try

            IClass_BRARALIA_UI.RptCollectionAnalyse()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem59_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem59.ItemClick

        Try

            ' RptDividentDetails is called with that spelling, so renaming the member on
            ' IClass_BRARALIA_UI means changing this call as well.
            IClass_BRARALIA_UI.RptDividentDetails()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem39_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick

        Try

            IClass_BRARALIA_UI.RptBusiness()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem57_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick

        Try

            IClass_BRARALIA_UI.RptAppStatus()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem58_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem58.ItemClick

        Try

            IClass_BRARALIA_UI.RptAppSendHo()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem60_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick

        Try

            IClass_BRARALIA_UI.RptPassBookCheckPending()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem61_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick

        Try

            IClass_BRARALIA_UI.RptDocumentChargePending()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem62_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem62.ItemClick

        Try

            IClass_BRARALIA_UI.RptPaymentDetails()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem63_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem63.ItemClick

        Try

            IClass_BRARALIA_UI.RptDayBookLedger()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem56_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick

        Try

            ' RptLoadArrears is called under that name; the calls here are matched to members of
            ' IClass_BRARALIA_UI by name.
            IClass_BRARALIA_UI.RptLoadArrears()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    Private Sub BarButtonItem55_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick

        Try

            IClass_BRARALIA_UI.RptRunningBalance()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    ''' <summary>
    ''' The body is empty, so clicking BarEditItem3 runs nothing from this class. The Handles clause
    ''' still requires the designer to declare a BarEditItem3 field with an ItemClick event.
    ''' </summary>
    Private Sub BarEditItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem3.ItemClick

    End Sub
    ''' <summary>
    ''' This is the one handler here whose item has a descriptive name instead of a number, and its
    ''' call is MachineEntry, not an Rpt member. It follows the same try-and-report pattern.
    ''' </summary>
    Private Sub MachineEntryBtn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MachineEntryBtn.ItemClick

        Try

            IClass_BRARALIA_UI.MachineEntry()

        Catch ex As Exception

            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
    ''' <summary>
    ''' The sender is typed System.Object, which is the same type as Object in the other handlers,
    ''' so the signature still matches ItemClick.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        Try

            IClass_BRARALIA_UI.RptMessageRunningBalance()

        Catch ex As Exception

            ' This is the same error dialog call written in every handler in this region. Any
            ' change to how errors are shown, such as the title source, the 400 argument or the
            ' buttons, has to be repeated in each copy.
            TaskDialog = New UCLib.StrivosDialogBox : TaskDialog.ShowDialogBox(StrPackageName, ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)

        End Try

    End Sub
#End Region

End Class
