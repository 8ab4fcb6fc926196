''' <summary>
''' What every part of the program shares: the error dialog, its title, the main window and the
''' class that opens the screens.
''' </summary>
Public Module iModule
    Public TaskDialog As UCLib.StrivosDialogBox
    Public StrPackageName As String = "SeltaLor"
    Public PIMSMdiParent As FrmParent
    Public IClass_BRARALIA_UI As IBRARALIA_UI
End Module
