<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MDIForm
    Inherits GeneralLib.FrmParent

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field below can be reached by any code in the same assembly. Because
    ''' of WithEvents, a method in this class can attach to the field's events with a Handles
    ''' clause. Assigning a new object to the field moves those handlers onto it, and setting it to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents PettyCashBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RptEntrollementBtn As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The numbered BarButtonItem fields that follow have names that say nothing of their use.
    ''' Trace the Handles clauses and ribbon links that name one before renaming or removing it,
    ''' because each of those references breaks with the old name.
    ''' </summary>
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem67 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem68 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem69 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonGalleryBarItem hosts a gallery inside the ribbon, so it presents a set of selectable
    ''' items rather than a single command like the BarButtonItem fields around it.
    ''' </summary>
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Renaming a WithEvents field such as ExitBtn invalidates every Handles clause that names it,
    ''' so the field and its handlers must be renamed together.
    ''' </summary>
    Friend WithEvents ExitBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PassWordChangeBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem71 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem72 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem73 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem74 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem75 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem76 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem77 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem78 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BranchBtn is a separate object from the Branch status bar item declared further down,
    ''' although the two names differ only by the Btn suffix, so handlers and captions must
    ''' reference the intended one.
    ''' </summary>
    Friend WithEvents BranchBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmployeesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SchemesBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DividentsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmployeeTransferBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UserRightsBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem85 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem86 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TicketTransferBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DateChangeBtn As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage is one tab of the ribbon and holds RibbonPageGroup objects, which in turn hold
    ''' links to bar items. The numbers in these names do not set tab or group order. That order
    ''' comes from how the pages and groups are added to the ribbon, not from the order of
    ''' declarations here.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage12 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A RibbonStatusBar shows only the items linked to it, so declaring a BarStaticItem field
    ''' alone puts nothing on screen.
    ''' </summary>
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    ''' <summary>
    ''' BarStaticItem only displays text, so the user cannot edit the values shown in the status
    ''' bar.
    ''' </summary>
    Friend WithEvents UserName As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' BarStaticItem, EntryDate, Lable and Branch display text only, like UserName, so code changes
    ''' what they show by setting their captions. Because one field is named BarStaticItem, an
    ''' unqualified BarStaticItem inside this class resolves to that field, and references to the
    ''' type need the full DevExpress.XtraBars namespace.
    ''' </summary>
    Friend WithEvents BarStaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents EntryDate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Lable As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Branch As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LiabilityItemBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonGalleryBarItem2 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents RibbonGalleryBarItem3 As DevExpress.XtraBars.RibbonGalleryBarItem
    ''' <summary>
    ''' A BarEditItem embeds an editor in a bar. Its Edit property names the repository item that
    ''' supplies the editor, and its EditValue holds that item's own current value. Each of
    ''' BarEditItem1 to BarEditItem5 therefore keeps a separate value, while its editor settings
    ''' come from whichever repository item it is bound to.
    ''' </summary>
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A repository item sets the editor for every BarEditItem bound to it. Changing one of these
    ''' changes all bar edit items that use it.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A RepositoryItemImageEdit shows its image in a drop-down window rather than inline, as the
    ''' picture-edit repository items do. A bar edit item bound to this one therefore behaves
    ''' differently from those bound to a picture edit.
    ''' </summary>
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' RepositoryItemPictureEdit2, 3 and 4 are separate objects from RepositoryItemPictureEdit1.
    ''' Changing settings on one affects only the bar edit items bound to that one.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPictureEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    ''' <summary>
    ''' RibbonGalleryBarItem4 is a separate gallery from RibbonGalleryBarItem1 to
    ''' RibbonGalleryBarItem3, so its item collection and events are handled on their own.
    ''' </summary>
    Friend WithEvents RibbonGalleryBarItem4 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents BarEditItem5 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPictureEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    ''' <summary>
    ''' BarButtonItem3 is the last WithEvents field. The fields declared after it are plain members,
    ''' so their events cannot be bound with a Handles clause, and any handlers for them would have
    ''' to be attached with AddHandler instead.
    ''' </summary>
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' A class-level Dim is Private, so other forms cannot reach this instance, unlike ClsFunc
    ''' below. It stays Nothing until an instance is assigned to it.
    ''' </summary>
    Dim ClsGetData As GeneralLib.ClsGetData
    ''' <summary>
    ''' This is Public, so any code holding a reference to this window can use this same instance.
    ''' </summary>
    Public ClsFunc As GeneralLib.ClsFunctions

    ''' <summary>
    ''' This is a plain public field, so writing it raises no event and updates none of the status
    ''' bar items shown here. Until it is assigned, it holds the default DateTime value, not an
    ''' entry date.
    ''' </summary>
    Public entrydt As DateTime

End Class
