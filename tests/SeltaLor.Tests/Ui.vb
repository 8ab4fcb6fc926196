<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: fills fields, clicks buttons and ribbon items,
''' answers the modal dialogs, and reads what the windows show.
''' </summary>
Public Module Ui
    ''' <summary>Starts every test on the demo database, built anew from db/schema.sql and the seed.</summary>
    Public Sub ResetDatabase()
        For Each FrmOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
            FrmOpen.Dispose()
        Next
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seltalor.db"))
    End Sub

    Public Sub Sql(ByVal Statement As String)
        Call New GeneralLib.ClsGetData().FnUpdateAnyData(Statement)
    End Sub

    Public Function Controls(ByVal Root As Control) As IEnumerable(Of Control)
        Return {Root}.Concat(Root.Controls.Cast(Of Control).SelectMany(Function(Child) Controls(Child)))
    End Function

    Public Function Named(Of T As Control)(ByVal Root As Control, ByVal Name As String) As T
        Return CType(Root.Controls.Find(Name, True).Single(), T)
    End Function

    Public Function ShownTexts(ByVal Root As Control) As List(Of String)
        Return Controls(Root).Where(Function(C) C.Visible OrElse C Is Root).Select(Function(C) C.Text).ToList()
    End Function

    Public Function OpenWindows(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).Where(Function(F) Not F.IsDisposed AndAlso F.Visible).ToList()
    End Function

    ''' <summary>
    ''' Runs Act; each modal dialog that it opens is answered with the next of Answers (OK when
    ''' they run out). Returns the title and texts of each dialog, one string a dialog.
    ''' </summary>
    Public Function AnsweringDialogs(ByVal Act As Action, ByVal ParamArray Answers() As DialogResult) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Pending As New Queue(Of DialogResult)(Answers)
        Dim Poll As New Timer With {.Interval = 100}
        AddHandler Poll.Tick,
            Sub()
                For Each Dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.Modal AndAlso F.Visible).ToList()
                    Seen.Add(DialogText(Dialog))
                    Dialog.DialogResult = If(Pending.Count > 0, Pending.Dequeue(), DialogResult.OK)
                Next
            End Sub
        Poll.Start()
        Try
            Act()
        Finally
            Poll.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>A dialog's title, its controls' texts and (for the toolkit's message box) its message.</summary>
    Private Function DialogText(ByVal Dialog As Form) As String
        Dim Parts As New List(Of String)(ShownTexts(Dialog))
        For Each Field As FieldInfo In Dialog.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If Field.FieldType Is GetType(String) Then Parts.Add(CStr(Field.GetValue(Dialog)))
        Next
        Return String.Join("|", Parts)
    End Function

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Opens the login window as the program starts it, and logs in.</summary>
    Public Function Login(ByVal BranchId As String, ByVal UserName As String, ByVal Password As String) As List(Of String)
        Dim FrmStart As New FrmLogin
        FrmStart.Show()
        Pump()
        Named(Of UCLib.ZalnoroComboBox)(FrmStart, "BranchComboBox").SelectedValue = BranchId
        Named(Of Control)(FrmStart, "UserNameTextEdit").Text = UserName
        Named(Of Control)(FrmStart, "PasswordTextEdit").Text = Password
        Dim Dialogs As List(Of String) = AnsweringDialogs(Sub() Named(Of Button)(FrmStart, "LoginBtn").PerformClick())
        Pump()
        Return Dialogs
    End Function

    Public Function MainWindow() As MDIForm
        Login("BR01", "admin", "admin")
        Return OpenWindows(Of MDIForm)().Single()
    End Function

    ''' <summary>Selects the ribbon page that holds the button captioned Caption and clicks it.</summary>
    Public Function ClickRibbon(ByVal Window As Form, ByVal Caption As String, ByVal ParamArray Answers() As DialogResult) As List(Of String)
        Dim BtnItem As Button = Controls(Window).OfType(Of Button).Single(Function(B) B.Text = Caption)
        Dim Up As Control = BtnItem.Parent
        Do Until Up Is Nothing OrElse TypeOf Up Is TabPage
            Up = Up.Parent
        Loop
        If Up IsNot Nothing Then CType(Up.Parent, TabControl).SelectedTab = CType(Up, TabPage)
        Pump()
        Dim Dialogs As List(Of String) = AnsweringDialogs(Sub() BtnItem.PerformClick(), Answers)
        Pump()
        Return Dialogs
    End Function

    Public Function ChildTitles(ByVal Window As Form) As List(Of String)
        Return Window.MdiChildren.Select(Function(F) F.Text).ToList()
    End Function
End Module

''' <summary>Each test starts on the demo database with no window open, and leaves none open.</summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Public Sub New()
        ResetDatabase()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ResetDatabase()
    End Sub
End Class
