''' <summary>
''' The base of every window of the program: the login window, the main window and the screens
''' that the ribbon opens.
''' </summary>
Public Class FrmParent
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Called right after Show(): brings the newly shown window to the front and draws it at once.
    ''' </summary>
    Public Sub AfterFormLoad()
        Me.Activate()
        Me.Refresh()
    End Sub
End Class
