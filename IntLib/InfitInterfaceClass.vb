''' <summary>
''' Registers the implementations of GeneralLib's interfaces, so that the main window can open its
''' screens through iModule.IClass_BRARALIA_UI.
''' </summary>
Public Class InfitInterfaceClass
    Public Sub Initialize()
        GeneralLib.iModule.IClass_BRARALIA_UI = New ClsBRARALIA_UI
    End Sub
End Class
