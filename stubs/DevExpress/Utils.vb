' Stand-in for the DevExpress WinForms controls (commercial, not served here).
' This file covers DevExpress.Utils: DefaultBoolean, the appearance objects (AppearanceObject,
' AppearanceOptions) and DevExpress.Utils.Svg.SvgImage. Appearances only hold their values; XtraForm
' applies its own when it loads.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    ''' <summary>Which values of an AppearanceObject are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
    End Class

    ''' <summary>Colours and font of a control or item, with the options saying which are used.</summary>
    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image read from resources; it holds nothing and is never drawn.</summary>
    Public Class SvgImage
    End Class

End Namespace
