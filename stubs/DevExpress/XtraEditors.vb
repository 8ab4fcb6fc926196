' Stand-in for the DevExpress WinForms controls (commercial, not served here).
' This file covers DevExpress.XtraEditors (XtraForm, SimpleButton, TextEdit, LabelControl,
' PanelControl, PictureEdit, FormBorderEffect), DevExpress.XtraEditors.Repository (the editors'
' Properties objects and the ribbon's repository items) and DevExpress.XtraEditors.Controls
' (the enums and EditorButton the designers set). Each editor is its plain Windows Forms
' counterpart.

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default]
        Shadow
    End Enum

    ''' <summary>A form whose Appearance.BackColor colours it when Options.UseBackColor is set.</summary>
    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property FormBorderEffect As FormBorderEffect

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Public Property Image As Image
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
    End Class

    ''' <summary>A text box; with EnterMoveNextControl, Enter moves the focus to the next control.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New RepositoryItemTextEdit With {.Owner = Me}
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property EnterMoveNextControl As Boolean

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso keyData = Keys.Enter Then
                Dim form = FindForm()
                If form IsNot Nothing Then form.SelectNextControl(Me, True, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A picture box; EditValue is its image (or Nothing).</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit With {.Owner = Me}
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum BorderStyles
        [Default]
        Simple
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor, shared by the editors bound to it.</summary>
    Public MustInherit Class RepositoryItem
        Implements ISupportInitialize

        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _passwordChar As Char

        ''' <summary>The text box these settings apply to, if any.</summary>
        Friend Owner As TextEdit

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ValidateOnEnterKey As Boolean

        ''' <summary>Masks the owner's input with this character.</summary>
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                If Owner IsNot Nothing Then Owner.PasswordChar = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode

        ''' <summary>The picture box these settings apply to, if any.</summary>
        Friend Owner As PictureEdit

        Public Property PictureAlignment As ContentAlignment
        Public Property ZoomPercent As Double
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility

        ''' <summary>How the owner fits its image.</summary>
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                If Owner Is Nothing Then Return
                Select Case value
                    Case PictureSizeMode.Stretch
                        Owner.SizeMode = PictureBoxSizeMode.StretchImage
                    Case PictureSizeMode.Zoom
                        Owner.SizeMode = PictureBoxSizeMode.Zoom
                    Case Else
                        Owner.SizeMode = PictureBoxSizeMode.Normal
                End Select
            End Set
        End Property
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItem

        Public Property AutoHeight As Boolean
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property ButtonsStyle As BorderStyles
        Public Property SizeMode As PictureSizeMode
    End Class

End Namespace
