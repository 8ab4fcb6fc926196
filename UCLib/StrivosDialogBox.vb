''' <summary>
''' The program's message dialog: a modal window with a title, a message and its buttons.
''' </summary>
Public Class StrivosDialogBox
    Inherits Form

    Public Enum CustomDialogButtons
        OKOnly
    End Enum

    Private LblMessage As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12), .TextAlign = ContentAlignment.MiddleLeft}
    Private BtnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Anchor = AnchorStyles.Bottom}

    ''' <summary>Shows Message in a modal window Width pixels wide, titled Title, until OK.</summary>
    Public Function ShowDialogBox(ByVal Title As String, ByVal Message As String, ByVal Width As Integer, ByVal Buttons As CustomDialogButtons) As DialogResult
        Text = Title
        LblMessage.Text = Message
        Me.Width = Width
        Height = 170
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        Dim PnlButtons As New Panel With {.Dock = DockStyle.Bottom, .Height = 40}
        BtnOK.Location = New Point((Width - BtnOK.Width) \ 2, 8)
        PnlButtons.Controls.Add(BtnOK)
        Controls.Add(LblMessage)
        Controls.Add(PnlButtons)
        AcceptButton = BtnOK
        Return ShowDialog()
    End Function
End Class
