' Stand-in for the DevExpress WinForms controls (commercial, not served here).
' This file covers DevExpress.XtraBars.Ribbon: RibbonForm, RibbonControl (its pages shown as the
' tabs of a TabControl, each group as a captioned column of RibbonItemButton buttons),
' RibbonStatusBar (its links shown as RibbonStatusLabel labels in a row), RibbonPage,
' RibbonPageGroup, RibbonPageCategory, the gallery holders and RibbonItemStyles.

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        All = Large Or SmallWithText
    End Enum

    Public Class GalleryItemGroup
        Public Property Caption As String
    End Class

    Public Class RibbonGallery
        Public ReadOnly Property Groups As New List(Of GalleryItemGroup)
        Public Property ImageSize As Size
        Public Property ShowItemText As Boolean
    End Class

    Public Class RibbonEmptyAreaImageOptions
        Public Property ImagePadding As Padding
    End Class

    Public Class RibbonPageCategory
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPageCollection
        Inherits ObservableCollection(Of RibbonPage)

        Public Sub AddRange(pages As IEnumerable(Of RibbonPage))
            For Each page In pages
                Add(page)
            Next
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits ObservableCollection(Of RibbonPageGroup)

        Public Sub AddRange(groups As IEnumerable(Of RibbonPageGroup))
            For Each group In groups
                Add(group)
            Next
        End Sub
    End Class

    ''' <summary>A form that docks its Ribbon at the top and its StatusBar at the bottom.</summary>
    Public Class RibbonForm
        Inherits XtraForm

        Private _ribbon As RibbonControl
        Private _statusBar As RibbonStatusBar

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Top
                    If Not Controls.Contains(value) Then Controls.Add(value)
                End If
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
            Get
                Return _statusBar
            End Get
            Set(value As RibbonStatusBar)
                _statusBar = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Bottom
                    If Not Controls.Contains(value) Then Controls.Add(value)
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shows each page of Pages as a tab of a TabControl. Its height follows its font, whatever
    ''' size it is given.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Font = Control.DefaultFont
            Dock = DockStyle.Top
            Controls.Add(_tabs)
            AddHandler Pages.CollectionChanged, AddressOf OnPagesChanged
        End Sub

        Public ReadOnly Property Pages As New RibbonPageCollection
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property SearchEditItem As New BarEditItem
        Public ReadOnly Property EmptyAreaImageOptions As New RibbonEmptyAreaImageOptions
        Public Property MaxItemId As Integer
        Public Property OptionsMenuMinWidth As Integer
        Public Property StatusBar As RibbonStatusBar

        Friend Shared Function ButtonHeight(font As Font) As Integer
            Return font.Height + 12
        End Function

        Friend Shared Function GroupHeight(font As Font) As Integer
            Return RibbonGroupView.Rows * (ButtonHeight(font) + 2) + font.Height + 6
        End Function

        Private Function RibbonHeight() As Integer
            ' Tab strip, the groups, and the borders of the tab page.
            Return Font.Height + 10 + GroupHeight(Font) + 12
        End Function

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, RibbonHeight(), specified)
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Height = RibbonHeight()
        End Sub

        Private Sub OnPagesChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            _tabs.TabPages.Clear()
            For Each page In Pages
                _tabs.TabPages.Add(page.View)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A ribbon tab; its view is a TabPage showing its groups left to right.</summary>
    Public Class RibbonPage
        Friend ReadOnly View As New TabPage
        Private ReadOnly _groupsPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}

        Public Sub New()
            View.Controls.Add(_groupsPanel)
            AddHandler Groups.CollectionChanged, AddressOf OnGroupsChanged
        End Sub

        Public ReadOnly Property Groups As New RibbonPageGroupCollection
        Public Property Name As String
        Public Property KeyTip As String
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceSelected As New AppearanceObject

        ''' <summary>The tab text.</summary>
        Public Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Private Sub OnGroupsChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            _groupsPanel.Controls.Clear()
            For Each group In Groups
                _groupsPanel.Controls.Add(group.View)
            Next
        End Sub
    End Class

    ''' <summary>A group of item links on a page, shown as buttons above its caption.</summary>
    Public Class RibbonPageGroup
        Friend ReadOnly View As New RibbonGroupView

        Public Sub New()
            AddHandler ItemLinks.CollectionChanged, AddressOf OnLinksChanged
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property KeyTip As String
        Public Property CaptionButtonVisible As DefaultBoolean

        ''' <summary>The caption shown under the group's buttons.</summary>
        Public Property Text As String
            Get
                Return View.Caption
            End Get
            Set(value As String)
                View.Caption = value
            End Set
        End Property

        Private Sub OnLinksChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            View.ShowLinks(ItemLinks)
        End Sub
    End Class

    ''' <summary>Lays out a group's buttons in columns of three, with the caption below.</summary>
    Friend Class RibbonGroupView
        Inherits Panel

        Friend Const Rows As Integer = 3

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Bottom, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = SystemColors.GrayText}

        Public Sub New()
            Controls.Add(_caption)
        End Sub

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
                PerformLayout()
            End Set
        End Property

        Public Sub ShowLinks(links As IEnumerable(Of BarItemLink))
            SuspendLayout()
            For Each button In Controls.OfType(Of RibbonItemButton)().ToList()
                button.Dispose()
            Next
            For Each link In links
                Controls.Add(New RibbonItemButton(link))
            Next
            ResumeLayout(True)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim buttons = Controls.OfType(Of RibbonItemButton)().ToList()
            Dim height = RibbonControl.ButtonHeight(Font)
            Dim x = 4
            For first = 0 To buttons.Count - 1 Step Rows
                Dim column = buttons.Skip(first).Take(Rows).ToList()
                Dim width = Math.Max(60, column.Max(Function(b) TextRenderer.MeasureText(b.Text, b.Font).Width + 16))
                For row = 0 To column.Count - 1
                    column(row).SetBounds(x, 2 + row * (height + 2), width, height)
                Next
                x += width + 4
            Next
            _caption.Height = Font.Height + 4
            Dim captionWidth = TextRenderer.MeasureText(_caption.Text, Font).Width + 12
            Size = New Size(Math.Max(x + 2, captionWidth), RibbonControl.GroupHeight(Font))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, Width - 1, 2, Width - 1, Height - 3)
        End Sub
    End Class

    ''' <summary>
    ''' The button shown for one item link in a ribbon group. Its Text is the item's Caption and
    ''' follows it; clicking it raises the item's ItemClick event.
    ''' </summary>
    Public Class RibbonItemButton
        Inherits Button

        Public Sub New(link As BarItemLink)
            Me.Link = link
            LinkCaption.Follow(Me, link)
        End Sub

        Public ReadOnly Property Link As BarItemLink

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Link.Item.RaiseItemClick(Link)
        End Sub
    End Class

    ''' <summary>A bar along the bottom of the form showing its item links as labels in a row.</summary>
    Public Class RibbonStatusBar
        Inherits Control

        Private ReadOnly _row As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public Sub New()
            Font = Control.DefaultFont
            Dock = DockStyle.Bottom
            Controls.Add(_row)
            AddHandler ItemLinks.CollectionChanged, AddressOf OnLinksChanged
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, Font.Height + 10, specified)
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Height = Font.Height + 10
        End Sub

        Private Sub OnLinksChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            For Each label In _row.Controls.OfType(Of RibbonStatusLabel)().ToList()
                label.Dispose()
            Next
            For Each link In ItemLinks
                _row.Controls.Add(New RibbonStatusLabel(link))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The label shown for one item link in a status bar. Its Text is the item's Caption and
    ''' follows it; clicking it raises the item's ItemClick event.
    ''' </summary>
    Public Class RibbonStatusLabel
        Inherits Label

        Public Sub New(link As BarItemLink)
            Me.Link = link
            AutoSize = True
            Margin = New Padding(3, 5, 3, 0)
            LinkCaption.Follow(Me, link)
        End Sub

        Public ReadOnly Property Link As BarItemLink

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Link.Item.RaiseItemClick(Link)
        End Sub
    End Class

    Friend Module LinkCaption
        ''' <summary>Shows the link's item Caption as the control's Text, and again each time it is set, until the control is disposed.</summary>
        Public Sub Follow(view As Control, link As BarItemLink)
            Dim show As EventHandler =
                Sub(sender, e)
                    view.Text = link.Item.Caption
                    If view.Parent IsNot Nothing Then view.Parent.PerformLayout()
                End Sub
            show(link.Item, EventArgs.Empty)
            AddHandler link.Item.CaptionChanged, show
            AddHandler view.Disposed, Sub() RemoveHandler link.Item.CaptionChanged, show
        End Sub
    End Module

End Namespace
