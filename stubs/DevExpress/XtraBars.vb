' Stand-in for the DevExpress WinForms controls (commercial, not served here).
' This file covers DevExpress.XtraBars: the bar items (BarItem, BarButtonItem, BarStaticItem,
' BarEditItem, RibbonGalleryBarItem), their links (BarItemLink, BarItemLinkCollection), the
' ItemClick event, PopupMenu, BarManagerCategory and the designer-only option classes and enums.
' An item's Caption is shown by every ribbon button or status bar label that links to it, and a
' click on such a control raises the item's ItemClick event.

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        ''' <summary>The item that was clicked.</summary>
        Public ReadOnly Property Item As BarItem

        ''' <summary>The link (ribbon button or status bar label) that was clicked.</summary>
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarButtonStyle
        [Default]
        DropDown
    End Enum

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As SvgImage
    End Class

    ''' <summary>Appearances of an item in each of its states.</summary>
    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class

    ''' <summary>A command shown on a ribbon or status bar through its links.</summary>
    Public MustInherit Class BarItem
        Private _caption As String = ""

        ''' <summary>Raised when a control showing this item is clicked.</summary>
        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>Raised when Caption is set, so the controls showing it can update.</summary>
        Public Event CaptionChanged As EventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Id As Integer
        Public Property Name As String
        Public Property RibbonStyle As RibbonItemStyles
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearances
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearances

        Friend Sub RaiseItemClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property ActAsDropDown As Boolean
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As PopupMenu
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class BarEditItem
        Inherits BarItem

        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Public ReadOnly Property Gallery As New RibbonGallery
    End Class

    ''' <summary>One appearance of an item in a ribbon group or status bar.</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem, keyTip As String)
            Me.Item = item
            Me.KeyTip = keyTip
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property KeyTip As String
    End Class

    Public Class BarItemLinkCollection
        Inherits ObservableCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, "")
        End Function

        Public Overloads Function Add(item As BarItem, keyTip As String) As BarItemLink
            Dim link As New BarItemLink(item, keyTip)
            Add(link)
            Return link
        End Function
    End Class

    Public Class BarManagerCategory
        Public Sub New(name As String, guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid
    End Class

    ''' <summary>A drop-down menu; it is only configured, never shown.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property Ribbon As RibbonControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
