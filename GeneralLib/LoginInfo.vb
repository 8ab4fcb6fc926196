''' <summary>
''' Who is logged in, at which branch, and the branch's entry date, filled by the login window.
''' </summary>
Public Class LoginInfo
    Public Shared mAGId As String
    Public Shared mUserName As String
    Public Shared mBranchId As String
    Public Shared MHoApproval As String
    Public Shared mLoginDate As Date
    Public Shared Loginbrcode As String
    Public Shared mEntrydt As Date
    Public Shared CurDate As Date
    Public Shared DefaultAcc As String
End Class
