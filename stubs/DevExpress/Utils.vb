' Stand-in for the DevExpress WinForms controls (commercial, not served here).
' This file covers DevExpress.Utils: DefaultBoolean, the appearance objects (AppearanceObject,
' AppearanceOptions) and DevExpress.Utils.Svg.SvgImage. Appearances only hold their values and
' report changes; XtraForm is the only listener.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    ''' <summary>Which values of an AppearanceObject are in force.</summary>
    Public Class AppearanceOptions
        Private _useBackColor As Boolean
        Private _useForeColor As Boolean
        Private _useFont As Boolean

        Public Event Changed As EventHandler

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Colours and font of a control or item, with the options saying which are used.</summary>
    Public Class AppearanceObject
        Private _backColor As Color
        Private _foreColor As Color
        Private _font As Font

        Public Event Changed As EventHandler

        Public Sub New()
            AddHandler Options.Changed, AddressOf OnOptionsChanged
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub OnOptionsChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image read from resources; it holds nothing and is never drawn.</summary>
    Public Class SvgImage
    End Class

End Namespace
