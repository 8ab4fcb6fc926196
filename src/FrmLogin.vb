Imports DevExpress.XtraBars
Imports GeneralLib

Public Class FrmLogin
    ''' <summary>
    ''' Created in FrmLogin_Load and reused by LoginBtn_Click, so the Load handler must have run
    ''' before a login is tried.
    ''' </summary>
    Dim ClsGetData As GeneralLib.ClsGetData
    Public Clsfunc As GeneralLib.ClsFunctions
    Dim FrmMDIParent As MDIForm

    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ClsGetData = New GeneralLib.ClsGetData
            ' The branch list fills the combo box, and its BRID value is the third argument of the
            ' login query.
            Dim MStrSQLQry As String = "BZ_GetAllBranches "
            Dim MDVwBranch As New DataView(ClsGetData.FnGetDataBySQLString(MStrSQLQry))
            BranchComboBox.DataSource = MDVwBranch
            BranchComboBox.ValueMember = "BRID"
            BranchComboBox.DisplayMember = "BRNAME"
            BranchComboBox.DataBind()
        Catch ex As Exception
            GeneralLib.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.TaskDialog.ShowDialogBox(StrPackageName,
                                                ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Each check raises an exception whose message the caller's catch block shows in the dialog,
    ''' so only the first failing check is reported, in the order branch, user name, password.
    ''' </summary>
    Private Sub Validations()
        Try
            If BranchComboBox.SelectedValue Is Nothing Then
                Throw New Exception("Please Select Branch!!!")
            End If

            If UserNameTextEdit.Text.Length = 0 Then
                Throw New Exception("Please Enter User Name!!!")
            End If

            If PasswordTextEdit.Text.Length = 0 Then
                Throw New Exception("Please Enter Password!!!")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click

        ' A new ClsFunctions is made on every click; it is used only for the branch short-name
        ' lookup.
        Clsfunc = New GeneralLib.ClsFunctions()
        Try

            Validations()

            Dim MstrSQLQry As String
            Dim MDVwLoginInfo As DataView


            ' Single quotes in the inputs are doubled so they stay inside the quoted literals, for
            ' example O'Brien becomes O''Brien; the user name is trimmed but the password is not.
            MstrSQLQry = "Bz_GetLoginDetails '" & UserNameTextEdit.Text.Trim.Replace("'", "''") & "','" & PasswordTextEdit.Text.Replace("'", "''") & "','" & BranchComboBox.SelectedValue & "'"
            MDVwLoginInfo = New DataView(ClsGetData.FnGetDataBySQLString(MstrSQLQry))
            ' Any returned row counts as a match, and only the first row is read.
            If MDVwLoginInfo.Count > 0 Then

                Dim MDVwEntryDate As DataView
                LoginInfo.mAGId = CStr(MDVwLoginInfo(0)("AGID"))
                LoginInfo.mUserName = CStr(MDVwLoginInfo(0)("USERNAME"))
                LoginInfo.mBranchId = CStr(MDVwLoginInfo(0)("BRID"))
                LoginInfo.MHoApproval = CStr(MDVwLoginInfo(0)("HOAPPROVAL"))

                ' The login date is today's date at midnight, kept apart from the branch entry
                ' date read below.
                LoginInfo.mLoginDate = DateTime.Today
                LoginInfo.Loginbrcode = Clsfunc.GetString("branchmast", "BRSHORTNAME", "brid='" & LoginInfo.mBranchId & "'")
                Dim entrysql As String = "BZ_GetEntryDate '" & MDVwLoginInfo(0)("BRID") & "'"
                MDVwEntryDate = New DataView(ClsGetData.FnGetDataBySQLString(entrysql))
                ' With no entry-date row, mEntrydt and CurDate keep whatever values they held
                ' before.
                If MDVwEntryDate.Count > 0 Then
                    LoginInfo.mEntrydt = CDate(MDVwEntryDate(0)("ENTRYDT"))
                    LoginInfo.CurDate = DateTime.Now
                End If
                Dim MstrDefaultAccQry As String
                Dim MDVwDefaultAcc As DataView
                MstrDefaultAccQry = "BZ_DefaultAccNo"

                MDVwDefaultAcc = New DataView(ClsGetData.FnGetDataBySQLString(MstrDefaultAccQry))
                ' Row 0 is read without a count check, so an empty result raises an error that the
                ' catch shows, after the LoginInfo fields above are already set.
                LoginInfo.DefaultAcc = CStr(MDVwDefaultAcc(0)("ACCNO"))
                ' The login form is hidden, not closed, before the MDI form is shown.
                Me.Hide()
                FrmMDIParent = New MDIForm

                FrmMDIParent.Show()
                ' AfterFormLoad is called only once the MDI form is shown.
                FrmMDIParent.AfterFormLoad()
            Else
                ' Thrown so a failed match reaches the same dialog as the other errors.
                Throw New Exception("Invalid Username / Password")
            End If

        Catch ex As Exception
            GeneralLib.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.TaskDialog.ShowDialogBox(StrPackageName,
                                                ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub


    Private Sub CancelBtn_Click(sender As Object, e As EventArgs) Handles CancelBtn.Click
        Try


            ' Only a Yes answer closes the form.
            If MsgBox("Do You Want to Close", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If

        Catch ex As Exception
            GeneralLib.TaskDialog = New UCLib.StrivosDialogBox
            GeneralLib.TaskDialog.ShowDialogBox(StrPackageName,
                                                ex.Message, 400, UCLib.StrivosDialogBox.CustomDialogButtons.OKOnly)
        End Try
    End Sub

End Class
