Partial Class MDIForm
    Inherits GeneralLib.FrmParent

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm))
        Dim GalleryItemGroup113 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RouteMastBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.CustomerBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RouteAssigBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BillRegisBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.OpeningBalBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.AppIssueBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.NameTransferBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.CashCollecBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.ChequeCollBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RouteEntryBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RouteCheckBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.MachineEntryBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.CheckReturnBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.CheckRedepositBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.ChequeClearBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.VoucherPostBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.ChequeCashBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.ShortEntryBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.CashBookCheckBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.ReconcilationBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.DividentPostBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.ChitPayBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.PassBookCheckBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.PettyCashBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RptEntrollementBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExitBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.PassWordChangeBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BranchBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.EmployeesBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.SchemesBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.DividentsBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.EmployeeTransferBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.UserRightsBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.TicketTransferBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.DateChangeBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.UserName = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem = New DevExpress.XtraBars.BarStaticItem()
        Me.EntryDate = New DevExpress.XtraBars.BarStaticItem()
        Me.Lable = New DevExpress.XtraBars.BarStaticItem()
        Me.Branch = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.LiabilityItemBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonGalleryBarItem2 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.RibbonGalleryBarItem3 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RibbonGalleryBarItem4 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarEditItem5 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage12 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPageCategory2 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Dim BarButtonItem87 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarButtonItem87
        '
        BarButtonItem87.Caption = "Download"
        BarButtonItem87.Id = 97
        BarButtonItem87.ImageOptions.Image = CType(resources.GetObject("BarButtonItem87.ImageOptions.Image"), System.Drawing.Image)
        BarButtonItem87.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem87.ImageOptions.LargeImage"), System.Drawing.Image)
        BarButtonItem87.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        BarButtonItem87.ItemAppearance.Hovered.Options.UseFont = True
        BarButtonItem87.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarButtonItem87.ItemAppearance.Normal.Options.UseFont = True
        BarButtonItem87.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarButtonItem87.ItemInMenuAppearance.Normal.Options.UseFont = True
        BarButtonItem87.Name = "BarButtonItem87"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'RibbonControl1
        '
        Me.RibbonControl1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RibbonControl1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("Route Entry", New System.Guid("33afa3c8-4921-432e-84db-a95a04cfe3e6"))})
        Me.RibbonControl1.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(75, 79, 75, 79)
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.RouteMastBtn, Me.CustomerBtn, Me.RouteAssigBtn, Me.BillRegisBtn, Me.OpeningBalBtn, Me.AppIssueBtn, Me.BarButtonItem7, Me.BarButtonItem9, Me.BarButtonItem10, Me.NameTransferBtn, Me.CashCollecBtn, Me.BarButtonItem13, Me.BarButtonItem14, Me.ChequeCollBtn, Me.RouteEntryBtn, Me.RouteCheckBtn, Me.MachineEntryBtn, Me.CheckReturnBtn, Me.CheckRedepositBtn, Me.ChequeClearBtn, Me.BarButtonItem22, Me.BarButtonItem23, Me.VoucherPostBtn, Me.ChequeCashBtn, Me.ShortEntryBtn, Me.CashBookCheckBtn, Me.ReconcilationBtn, Me.DividentPostBtn, Me.BarButtonItem30, Me.BarButtonItem32, Me.ChitPayBtn, Me.BarButtonItem35, Me.PassBookCheckBtn, Me.PettyCashBtn, Me.RptEntrollementBtn, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem63, Me.BarButtonItem64, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.RibbonGalleryBarItem1, Me.BarButtonItem31, Me.BarButtonItem33, Me.ExitBtn, Me.PassWordChangeBtn, Me.BarButtonItem66, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem75, Me.BarButtonItem76, Me.BarButtonItem77, Me.BarButtonItem78, Me.BranchBtn, Me.EmployeesBtn, Me.SchemesBtn, Me.DividentsBtn, Me.EmployeeTransferBtn, Me.UserRightsBtn, Me.BarButtonItem85, Me.BarButtonItem86, BarButtonItem87, Me.TicketTransferBtn, Me.DateChangeBtn, Me.UserName, Me.BarStaticItem, Me.EntryDate, Me.Lable, Me.Branch, Me.BarButtonItem1, Me.LiabilityItemBtn, Me.RibbonGalleryBarItem2, Me.RibbonGalleryBarItem3, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem2, Me.BarEditItem3, Me.RibbonGalleryBarItem4, Me.BarEditItem4, Me.BarEditItem5, Me.BarButtonItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(8, 4, 8, 4)
        Me.RibbonControl1.MaxItemId = 118
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.OptionsMenuMinWidth = 824
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage12, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage5, Me.RibbonPage4})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit2, Me.RepositoryItemPictureEdit3, Me.RepositoryItemPictureEdit4})
        Me.RibbonControl1.Size = New System.Drawing.Size(1354, 158)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RouteMastBtn
        '
        Me.RouteMastBtn.Caption = "Route Master"
        Me.RouteMastBtn.Id = 1
        Me.RouteMastBtn.ImageOptions.Image = CType(resources.GetObject("RouteMastBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.RouteMastBtn.ImageOptions.LargeImage = CType(resources.GetObject("RouteMastBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RouteMastBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.RouteMastBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.RouteMastBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RouteMastBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.RouteMastBtn.Name = "RouteMastBtn"
        Me.RouteMastBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'CustomerBtn
        '
        Me.CustomerBtn.Caption = "Customer Enrollment"
        Me.CustomerBtn.Id = 2
        Me.CustomerBtn.ImageOptions.Image = CType(resources.GetObject("CustomerBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CustomerBtn.ImageOptions.LargeImage = CType(resources.GetObject("CustomerBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CustomerBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.CustomerBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.CustomerBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.CustomerBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.CustomerBtn.Name = "CustomerBtn"
        Me.CustomerBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'RouteAssigBtn
        '
        Me.RouteAssigBtn.Caption = "Route Assingnment "
        Me.RouteAssigBtn.Id = 3
        Me.RouteAssigBtn.ImageOptions.Image = CType(resources.GetObject("RouteAssigBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.RouteAssigBtn.ImageOptions.LargeImage = CType(resources.GetObject("RouteAssigBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RouteAssigBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.RouteAssigBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.RouteAssigBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RouteAssigBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.RouteAssigBtn.Name = "RouteAssigBtn"
        Me.RouteAssigBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BillRegisBtn
        '
        Me.BillRegisBtn.Caption = "Bill Book Register"
        Me.BillRegisBtn.Id = 4
        Me.BillRegisBtn.ImageOptions.Image = CType(resources.GetObject("BillRegisBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.BillRegisBtn.ImageOptions.LargeImage = CType(resources.GetObject("BillRegisBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BillRegisBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BillRegisBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.BillRegisBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BillRegisBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.BillRegisBtn.Name = "BillRegisBtn"
        Me.BillRegisBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'OpeningBalBtn
        '
        Me.OpeningBalBtn.Caption = "Opening Balance"
        Me.OpeningBalBtn.Id = 5
        Me.OpeningBalBtn.ImageOptions.Image = CType(resources.GetObject("OpeningBalBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.OpeningBalBtn.ImageOptions.LargeImage = CType(resources.GetObject("OpeningBalBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.OpeningBalBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.OpeningBalBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.OpeningBalBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.OpeningBalBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.OpeningBalBtn.Name = "OpeningBalBtn"
        Me.OpeningBalBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'AppIssueBtn
        '
        Me.AppIssueBtn.Caption = "Application Issue Register"
        Me.AppIssueBtn.Id = 6
        Me.AppIssueBtn.ImageOptions.Image = CType(resources.GetObject("AppIssueBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.AppIssueBtn.ImageOptions.LargeImage = CType(resources.GetObject("AppIssueBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.AppIssueBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.AppIssueBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.AppIssueBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.AppIssueBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.AppIssueBtn.Name = "AppIssueBtn"
        Me.AppIssueBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Old Ticket Agent Capture"
        Me.BarButtonItem9.Id = 9
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem9.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem9.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Id = 11
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'NameTransferBtn
        '
        Me.NameTransferBtn.Caption = "Name  Transfer"
        Me.NameTransferBtn.Id = 12
        Me.NameTransferBtn.ImageOptions.Image = CType(resources.GetObject("NameTransferBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.NameTransferBtn.ImageOptions.LargeImage = CType(resources.GetObject("NameTransferBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NameTransferBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.NameTransferBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.NameTransferBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.NameTransferBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.NameTransferBtn.Name = "NameTransferBtn"
        Me.NameTransferBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'CashCollecBtn
        '
        Me.CashCollecBtn.Caption = "Cash  Collection"
        Me.CashCollecBtn.Id = 13
        Me.CashCollecBtn.ImageOptions.Image = CType(resources.GetObject("CashCollecBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CashCollecBtn.ImageOptions.LargeImage = CType(resources.GetObject("CashCollecBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CashCollecBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.CashCollecBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.CashCollecBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.CashCollecBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.CashCollecBtn.Name = "CashCollecBtn"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.ActAsDropDown = True
        Me.BarButtonItem13.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem13.Caption = "Cheque Collection"
        Me.BarButtonItem13.Id = 14
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        Me.BarButtonItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.ActAsDropDown = True
        Me.BarButtonItem14.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem14.Caption = "Route Collection"
        Me.BarButtonItem14.DropDownControl = Me.PopupMenu1
        Me.BarButtonItem14.Id = 16
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'ChequeCollBtn
        '
        Me.ChequeCollBtn.Caption = "Cheque Collection"
        Me.ChequeCollBtn.Id = 17
        Me.ChequeCollBtn.ImageOptions.Image = CType(resources.GetObject("ChequeCollBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ChequeCollBtn.ImageOptions.LargeImage = CType(resources.GetObject("ChequeCollBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChequeCollBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ChequeCollBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChequeCollBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ChequeCollBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ChequeCollBtn.Name = "ChequeCollBtn"
        Me.ChequeCollBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RouteEntryBtn
        '
        Me.RouteEntryBtn.Caption = "Route Entry"
        Me.RouteEntryBtn.Id = 18
        Me.RouteEntryBtn.ImageOptions.Image = CType(resources.GetObject("RouteEntryBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.RouteEntryBtn.ImageOptions.LargeImage = CType(resources.GetObject("RouteEntryBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RouteEntryBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.RouteEntryBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.RouteEntryBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RouteEntryBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.RouteEntryBtn.Name = "RouteEntryBtn"
        Me.RouteEntryBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'RouteCheckBtn
        '
        Me.RouteCheckBtn.Caption = "Route Checking"
        Me.RouteCheckBtn.Id = 19
        Me.RouteCheckBtn.ImageOptions.Image = CType(resources.GetObject("RouteCheckBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.RouteCheckBtn.ImageOptions.LargeImage = CType(resources.GetObject("RouteCheckBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RouteCheckBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.RouteCheckBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.RouteCheckBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RouteCheckBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.RouteCheckBtn.Name = "RouteCheckBtn"
        '
        'MachineEntryBtn
        '
        Me.MachineEntryBtn.Caption = "Machine Entry"
        Me.MachineEntryBtn.Id = 20
        Me.MachineEntryBtn.ImageOptions.Image = CType(resources.GetObject("MachineEntryBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.MachineEntryBtn.ImageOptions.LargeImage = CType(resources.GetObject("MachineEntryBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.MachineEntryBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.MachineEntryBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.MachineEntryBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.MachineEntryBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.MachineEntryBtn.Name = "MachineEntryBtn"
        '
        'CheckReturnBtn
        '
        Me.CheckReturnBtn.Caption = "Cheque Return"
        Me.CheckReturnBtn.Id = 21
        Me.CheckReturnBtn.ImageOptions.Image = CType(resources.GetObject("CheckReturnBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckReturnBtn.ImageOptions.LargeImage = CType(resources.GetObject("CheckReturnBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CheckReturnBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.CheckReturnBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.CheckReturnBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.CheckReturnBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.CheckReturnBtn.Name = "CheckReturnBtn"
        Me.CheckReturnBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'CheckRedepositBtn
        '
        Me.CheckRedepositBtn.Caption = "Cheque Redeposit"
        Me.CheckRedepositBtn.Id = 22
        Me.CheckRedepositBtn.ImageOptions.Image = CType(resources.GetObject("CheckRedepositBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckRedepositBtn.ImageOptions.LargeImage = CType(resources.GetObject("CheckRedepositBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CheckRedepositBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.CheckRedepositBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.CheckRedepositBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.CheckRedepositBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.CheckRedepositBtn.Name = "CheckRedepositBtn"
        Me.CheckRedepositBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'ChequeClearBtn
        '
        Me.ChequeClearBtn.Caption = "Cheque Clearance"
        Me.ChequeClearBtn.Id = 23
        Me.ChequeClearBtn.ImageOptions.Image = CType(resources.GetObject("ChequeClearBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ChequeClearBtn.ImageOptions.LargeImage = CType(resources.GetObject("ChequeClearBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChequeClearBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ChequeClearBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChequeClearBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ChequeClearBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ChequeClearBtn.Name = "ChequeClearBtn"
        Me.ChequeClearBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Cheque Withheld"
        Me.BarButtonItem22.Id = 24
        Me.BarButtonItem22.ImageOptions.Image = CType(resources.GetObject("BarButtonItem22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem22.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem22.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem22.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem22.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem22.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem22.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem22.Name = "BarButtonItem22"
        Me.BarButtonItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Collection Cheque Cancel"
        Me.BarButtonItem23.Id = 25
        Me.BarButtonItem23.ImageOptions.Image = CType(resources.GetObject("BarButtonItem23.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem23.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem23.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem23.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem23.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem23.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem23.Name = "BarButtonItem23"
        Me.BarButtonItem23.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'VoucherPostBtn
        '
        Me.VoucherPostBtn.Caption = "Voucher Posting"
        Me.VoucherPostBtn.Id = 26
        Me.VoucherPostBtn.ImageOptions.Image = CType(resources.GetObject("VoucherPostBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.VoucherPostBtn.ImageOptions.LargeImage = CType(resources.GetObject("VoucherPostBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.VoucherPostBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.VoucherPostBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.VoucherPostBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.VoucherPostBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.VoucherPostBtn.Name = "VoucherPostBtn"
        Me.VoucherPostBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'ChequeCashBtn
        '
        Me.ChequeCashBtn.Caption = "Check Cash Collections"
        Me.ChequeCashBtn.Id = 27
        Me.ChequeCashBtn.ImageOptions.SvgImage = CType(resources.GetObject("ChequeCashBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ChequeCashBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ChequeCashBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChequeCashBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ChequeCashBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ChequeCashBtn.Name = "ChequeCashBtn"
        '
        'ShortEntryBtn
        '
        Me.ShortEntryBtn.Caption = "Short Excess Entry Screen"
        Me.ShortEntryBtn.Id = 28
        Me.ShortEntryBtn.ImageOptions.Image = CType(resources.GetObject("ShortEntryBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ShortEntryBtn.ImageOptions.LargeImage = CType(resources.GetObject("ShortEntryBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShortEntryBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ShortEntryBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ShortEntryBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ShortEntryBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ShortEntryBtn.Name = "ShortEntryBtn"
        '
        'CashBookCheckBtn
        '
        Me.CashBookCheckBtn.Caption = "Cash Book Checking"
        Me.CashBookCheckBtn.Id = 29
        Me.CashBookCheckBtn.ImageOptions.Image = CType(resources.GetObject("CashBookCheckBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CashBookCheckBtn.ImageOptions.LargeImage = CType(resources.GetObject("CashBookCheckBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CashBookCheckBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.CashBookCheckBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.CashBookCheckBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.CashBookCheckBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.CashBookCheckBtn.Name = "CashBookCheckBtn"
        '
        'ReconcilationBtn
        '
        Me.ReconcilationBtn.Caption = "Final Reconcilation"
        Me.ReconcilationBtn.Id = 30
        Me.ReconcilationBtn.ImageOptions.Image = CType(resources.GetObject("ReconcilationBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ReconcilationBtn.ImageOptions.LargeImage = CType(resources.GetObject("ReconcilationBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ReconcilationBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ReconcilationBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ReconcilationBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ReconcilationBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ReconcilationBtn.Name = "ReconcilationBtn"
        '
        'DividentPostBtn
        '
        Me.DividentPostBtn.Caption = "Dividend Posting"
        Me.DividentPostBtn.Id = 31
        Me.DividentPostBtn.ImageOptions.Image = CType(resources.GetObject("DividentPostBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.DividentPostBtn.ImageOptions.LargeImage = CType(resources.GetObject("DividentPostBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DividentPostBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.DividentPostBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.DividentPostBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.DividentPostBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.DividentPostBtn.Name = "DividentPostBtn"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "DMJ Dividend (10,00,000)"
        Me.BarButtonItem30.Id = 32
        Me.BarButtonItem30.ImageOptions.Image = CType(resources.GetObject("BarButtonItem30.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem30.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem30.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem30.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem30.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem30.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem30.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Chit Payment Voucher"
        Me.BarButtonItem32.Id = 34
        Me.BarButtonItem32.ImageOptions.Image = CType(resources.GetObject("BarButtonItem32.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem32.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem32.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'ChitPayBtn
        '
        Me.ChitPayBtn.Caption = "Chit Payment Voucher"
        Me.ChitPayBtn.Id = 36
        Me.ChitPayBtn.ImageOptions.SvgImage = CType(resources.GetObject("ChitPayBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ChitPayBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ChitPayBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChitPayBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.ChitPayBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ChitPayBtn.Name = "ChitPayBtn"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "Surity Document Details"
        Me.BarButtonItem35.Id = 37
        Me.BarButtonItem35.ImageOptions.Image = CType(resources.GetObject("BarButtonItem35.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem35.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem35.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem35.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem35.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem35.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem35.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'PassBookCheckBtn
        '
        Me.PassBookCheckBtn.Caption = "Pass Book Checking"
        Me.PassBookCheckBtn.Id = 38
        Me.PassBookCheckBtn.ImageOptions.Image = CType(resources.GetObject("PassBookCheckBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.PassBookCheckBtn.ImageOptions.LargeImage = CType(resources.GetObject("PassBookCheckBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.PassBookCheckBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.PassBookCheckBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.PassBookCheckBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.PassBookCheckBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.PassBookCheckBtn.Name = "PassBookCheckBtn"
        '
        'PettyCashBtn
        '
        Me.PettyCashBtn.Caption = "Petty Cash Entry"
        Me.PettyCashBtn.Id = 39
        Me.PettyCashBtn.ImageOptions.Image = CType(resources.GetObject("PettyCashBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.PettyCashBtn.ImageOptions.LargeImage = CType(resources.GetObject("PettyCashBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.PettyCashBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.PettyCashBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.PettyCashBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.PettyCashBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.PettyCashBtn.Name = "PettyCashBtn"
        '
        'RptEntrollementBtn
        '
        Me.RptEntrollementBtn.Caption = "Enrollment Report"
        Me.RptEntrollementBtn.Id = 40
        Me.RptEntrollementBtn.ImageOptions.Image = CType(resources.GetObject("RptEntrollementBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.RptEntrollementBtn.ImageOptions.LargeImage = CType(resources.GetObject("RptEntrollementBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RptEntrollementBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.RptEntrollementBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.RptEntrollementBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RptEntrollementBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.RptEntrollementBtn.Name = "RptEntrollementBtn"
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "Bussiness Report"
        Me.BarButtonItem39.Id = 41
        Me.BarButtonItem39.ImageOptions.Image = CType(resources.GetObject("BarButtonItem39.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem39.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem39.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem39.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem39.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem39.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem39.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem39.Name = "BarButtonItem39"
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "Other Reports"
        Me.BarButtonItem40.Id = 42
        Me.BarButtonItem40.ImageOptions.Image = CType(resources.GetObject("BarButtonItem40.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem40.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem40.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem40.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem40.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem40.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem40.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem40.Name = "BarButtonItem40"
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "Service Tax Report"
        Me.BarButtonItem41.Id = 43
        Me.BarButtonItem41.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem41.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem41.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem41.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem41.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem41.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem41.Name = "BarButtonItem41"
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "Route Collection Chart"
        Me.BarButtonItem42.Id = 44
        Me.BarButtonItem42.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem42.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem42.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem42.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem42.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem42.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem42.Name = "BarButtonItem42"
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "Daily Collection Report"
        Me.BarButtonItem43.Id = 45
        Me.BarButtonItem43.ImageOptions.Image = CType(resources.GetObject("BarButtonItem43.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem43.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem43.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem43.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem43.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem43.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem43.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem43.Name = "BarButtonItem43"
        Me.BarButtonItem43.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "Cheques Not Cleared"
        Me.BarButtonItem46.Id = 46
        Me.BarButtonItem46.ImageOptions.Image = CType(resources.GetObject("BarButtonItem46.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem46.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem46.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem46.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem46.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem46.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem46.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem46.Name = "BarButtonItem46"
        Me.BarButtonItem46.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "Ledger View"
        Me.BarButtonItem47.Id = 47
        Me.BarButtonItem47.ImageOptions.Image = CType(resources.GetObject("BarButtonItem47.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem47.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem47.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem47.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem47.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem47.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem47.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem47.Name = "BarButtonItem47"
        Me.BarButtonItem47.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "Ledger Extract"
        Me.BarButtonItem48.Id = 48
        Me.BarButtonItem48.ImageOptions.Image = CType(resources.GetObject("BarButtonItem48.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem48.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem48.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem48.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem48.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem48.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem48.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem48.Name = "BarButtonItem48"
        Me.BarButtonItem48.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "Ledger Extract With Interest"
        Me.BarButtonItem49.Id = 49
        Me.BarButtonItem49.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem49.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem49.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem49.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem49.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem49.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem49.Name = "BarButtonItem49"
        Me.BarButtonItem49.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem50
        '
        Me.BarButtonItem50.Caption = "Remittance Report"
        Me.BarButtonItem50.Id = 50
        Me.BarButtonItem50.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem50.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem50.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem50.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem50.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem50.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem50.Name = "BarButtonItem50"
        Me.BarButtonItem50.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "Voucher Posting"
        Me.BarButtonItem51.Id = 51
        Me.BarButtonItem51.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem51.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem51.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem51.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem51.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem51.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem51.Name = "BarButtonItem51"
        Me.BarButtonItem51.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "Arrears Collection Report"
        Me.BarButtonItem52.Id = 52
        Me.BarButtonItem52.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem52.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem52.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem52.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem52.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem52.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem52.Name = "BarButtonItem52"
        Me.BarButtonItem52.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Route Collection Analyse"
        Me.BarButtonItem53.Id = 53
        Me.BarButtonItem53.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem53.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem53.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem53.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem53.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem53.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem53.Name = "BarButtonItem53"
        Me.BarButtonItem53.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "FortNight Statement"
        Me.BarButtonItem54.Id = 54
        Me.BarButtonItem54.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem54.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem54.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem54.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem54.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem54.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem54.Name = "BarButtonItem54"
        Me.BarButtonItem54.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "Running Balance"
        Me.BarButtonItem55.Id = 55
        Me.BarButtonItem55.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem55.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem55.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem55.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem55.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem55.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem55.Name = "BarButtonItem55"
        Me.BarButtonItem55.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "Terminated Arrears"
        Me.BarButtonItem56.Id = 56
        Me.BarButtonItem56.ImageOptions.Image = CType(resources.GetObject("BarButtonItem56.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem56.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem56.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem56.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem56.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem56.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem56.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem56.Name = "BarButtonItem56"
        Me.BarButtonItem56.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "Application Status"
        Me.BarButtonItem57.Id = 57
        Me.BarButtonItem57.ImageOptions.Image = CType(resources.GetObject("BarButtonItem57.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem57.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem57.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem57.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem57.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem57.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem57.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem57.Name = "BarButtonItem57"
        Me.BarButtonItem57.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Caption = "Application Sent to HO"
        Me.BarButtonItem58.Id = 58
        Me.BarButtonItem58.ImageOptions.Image = CType(resources.GetObject("BarButtonItem58.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem58.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem58.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem58.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem58.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem58.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem58.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem58.Name = "BarButtonItem58"
        Me.BarButtonItem58.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem59
        '
        Me.BarButtonItem59.Caption = "Dividend Details"
        Me.BarButtonItem59.Id = 59
        Me.BarButtonItem59.ImageOptions.Image = CType(resources.GetObject("BarButtonItem59.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem59.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem59.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem59.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem59.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem59.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem59.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem59.Name = "BarButtonItem59"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "Pending Pass Book Checking"
        Me.BarButtonItem60.Id = 60
        Me.BarButtonItem60.ImageOptions.Image = CType(resources.GetObject("BarButtonItem60.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem60.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem60.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem60.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem60.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem60.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem60.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem60.Name = "BarButtonItem60"
        Me.BarButtonItem60.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "Document Charge Pending"
        Me.BarButtonItem61.Id = 61
        Me.BarButtonItem61.ImageOptions.Image = CType(resources.GetObject("BarButtonItem61.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem61.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem61.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem61.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem61.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem61.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem61.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem61.Name = "BarButtonItem61"
        '
        'BarButtonItem62
        '
        Me.BarButtonItem62.Caption = "Payment Details"
        Me.BarButtonItem62.Id = 62
        Me.BarButtonItem62.ImageOptions.Image = CType(resources.GetObject("BarButtonItem62.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem62.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem62.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem62.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem62.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem62.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem62.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem62.Name = "BarButtonItem62"
        '
        'BarButtonItem63
        '
        Me.BarButtonItem63.Caption = "Day Book Ledger"
        Me.BarButtonItem63.Id = 63
        Me.BarButtonItem63.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem63.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem63.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem63.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem63.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem63.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem63.Name = "BarButtonItem63"
        '
        'BarButtonItem64
        '
        Me.BarButtonItem64.Caption = "Surity Form"
        Me.BarButtonItem64.Id = 64
        Me.BarButtonItem64.ImageOptions.Image = CType(resources.GetObject("BarButtonItem64.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem64.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem64.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem64.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem64.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem64.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem64.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem64.Name = "BarButtonItem64"
        '
        'BarButtonItem67
        '
        Me.BarButtonItem67.Caption = "Date Change"
        Me.BarButtonItem67.Id = 69
        Me.BarButtonItem67.ImageOptions.Image = CType(resources.GetObject("BarButtonItem67.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem67.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem67.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem67.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem67.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem67.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem67.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem67.Name = "BarButtonItem67"
        '
        'BarButtonItem68
        '
        Me.BarButtonItem68.Caption = "&Upload"
        Me.BarButtonItem68.Id = 70
        Me.BarButtonItem68.ImageOptions.Image = CType(resources.GetObject("BarButtonItem68.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem68.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem68.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem68.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem68.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem68.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem68.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem68.Name = "BarButtonItem68"
        '
        'BarButtonItem69
        '
        Me.BarButtonItem69.Caption = "Backup"
        Me.BarButtonItem69.Id = 71
        Me.BarButtonItem69.ImageOptions.Image = CType(resources.GetObject("BarButtonItem69.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem69.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem69.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem69.Name = "BarButtonItem69"
        '
        'RibbonGalleryBarItem1
        '
        Me.RibbonGalleryBarItem1.Caption = "InplaceGallery1"
        '
        '
        '
        GalleryItemGroup113.Caption = "Group6"
        Me.RibbonGalleryBarItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup113})
        Me.RibbonGalleryBarItem1.Id = 75
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem31.Id = 76
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarButtonItem33.Id = 77
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'ExitBtn
        '
        Me.ExitBtn.Caption = "Exit"
        Me.ExitBtn.Id = 78
        Me.ExitBtn.ImageOptions.Image = CType(resources.GetObject("ExitBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ExitBtn.ImageOptions.LargeImage = CType(resources.GetObject("ExitBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ExitBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.ExitBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.ExitBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.ExitBtn.Name = "ExitBtn"
        '
        'PassWordChangeBtn
        '
        Me.PassWordChangeBtn.Caption = "Password Change"
        Me.PassWordChangeBtn.Id = 79
        Me.PassWordChangeBtn.ImageOptions.Image = CType(resources.GetObject("PassWordChangeBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.PassWordChangeBtn.ImageOptions.LargeImage = CType(resources.GetObject("PassWordChangeBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.PassWordChangeBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWordChangeBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.PassWordChangeBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWordChangeBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.PassWordChangeBtn.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.PassWordChangeBtn.ItemAppearance.Pressed.Options.UseFont = True
        Me.PassWordChangeBtn.Name = "PassWordChangeBtn"
        '
        'BarButtonItem66
        '
        Me.BarButtonItem66.Caption = "Create New Group"
        Me.BarButtonItem66.Id = 80
        Me.BarButtonItem66.ImageOptions.Image = CType(resources.GetObject("BarButtonItem66.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem66.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem66.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem66.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem66.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem66.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem66.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem66.Name = "BarButtonItem66"
        Me.BarButtonItem66.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem71
        '
        Me.BarButtonItem71.Caption = "Grouping"
        Me.BarButtonItem71.Id = 81
        Me.BarButtonItem71.ImageOptions.Image = CType(resources.GetObject("BarButtonItem71.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem71.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem71.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem71.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem71.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem71.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem71.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem71.Name = "BarButtonItem71"
        '
        'BarButtonItem72
        '
        Me.BarButtonItem72.Caption = "Running Balance"
        Me.BarButtonItem72.Id = 82
        Me.BarButtonItem72.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem72.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem72.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem72.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem72.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem72.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem72.Name = "BarButtonItem72"
        '
        'BarButtonItem73
        '
        Me.BarButtonItem73.Caption = "FortNight Statement"
        Me.BarButtonItem73.Id = 83
        Me.BarButtonItem73.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem73.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem73.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem73.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem73.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem73.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem73.Name = "BarButtonItem73"
        '
        'BarButtonItem74
        '
        Me.BarButtonItem74.Caption = "Monthly Ticket List"
        Me.BarButtonItem74.Id = 84
        Me.BarButtonItem74.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem74.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem74.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem74.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem74.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem74.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem74.Name = "BarButtonItem74"
        Me.BarButtonItem74.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem75
        '
        Me.BarButtonItem75.Caption = "Paid NonPaid Collection"
        Me.BarButtonItem75.Id = 85
        Me.BarButtonItem75.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem75.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem75.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem75.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem75.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem75.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem75.Name = "BarButtonItem75"
        Me.BarButtonItem75.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem76
        '
        Me.BarButtonItem76.Caption = "Terminated paid Chits"
        Me.BarButtonItem76.Id = 86
        Me.BarButtonItem76.ImageOptions.Image = CType(resources.GetObject("BarButtonItem76.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem76.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem76.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem76.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem76.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem76.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem76.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem76.Name = "BarButtonItem76"
        Me.BarButtonItem76.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem77
        '
        Me.BarButtonItem77.Caption = "Monthly Report"
        Me.BarButtonItem77.Id = 87
        Me.BarButtonItem77.ImageOptions.Image = CType(resources.GetObject("BarButtonItem77.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem77.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem77.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem77.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem77.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem77.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem77.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem77.Name = "BarButtonItem77"
        Me.BarButtonItem77.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem78
        '
        Me.BarButtonItem78.Caption = "Zero Collection and not grouped tickets"
        Me.BarButtonItem78.Id = 88
        Me.BarButtonItem78.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem78.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem78.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BarButtonItem78.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem78.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem78.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem78.Name = "BarButtonItem78"
        '
        'BranchBtn
        '
        Me.BranchBtn.Caption = "Branches"
        Me.BranchBtn.Id = 89
        Me.BranchBtn.ImageOptions.SvgImage = CType(resources.GetObject("BranchBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BranchBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.BranchBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.BranchBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BranchBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.BranchBtn.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchBtn.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BranchBtn.Name = "BranchBtn"
        Me.BranchBtn.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'EmployeesBtn
        '
        Me.EmployeesBtn.Caption = "Employees"
        Me.EmployeesBtn.Id = 90
        Me.EmployeesBtn.ImageOptions.SvgImage = CType(resources.GetObject("EmployeesBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.EmployeesBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.EmployeesBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.EmployeesBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.EmployeesBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.EmployeesBtn.Name = "EmployeesBtn"
        '
        'SchemesBtn
        '
        Me.SchemesBtn.Caption = "Schemes"
        Me.SchemesBtn.Id = 91
        Me.SchemesBtn.ImageOptions.SvgImage = CType(resources.GetObject("SchemesBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SchemesBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.SchemesBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.SchemesBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.SchemesBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.SchemesBtn.Name = "SchemesBtn"
        '
        'DividentsBtn
        '
        Me.DividentsBtn.Caption = "Dividends"
        Me.DividentsBtn.Id = 92
        Me.DividentsBtn.ImageOptions.Image = CType(resources.GetObject("DividentsBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.DividentsBtn.ImageOptions.LargeImage = CType(resources.GetObject("DividentsBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DividentsBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.DividentsBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.DividentsBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.DividentsBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.DividentsBtn.Name = "DividentsBtn"
        '
        'EmployeeTransferBtn
        '
        Me.EmployeeTransferBtn.Caption = "Employee Transfer"
        Me.EmployeeTransferBtn.Id = 93
        Me.EmployeeTransferBtn.ImageOptions.SvgImage = CType(resources.GetObject("EmployeeTransferBtn.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.EmployeeTransferBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.EmployeeTransferBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.EmployeeTransferBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.EmployeeTransferBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.EmployeeTransferBtn.Name = "EmployeeTransferBtn"
        '
        'UserRightsBtn
        '
        Me.UserRightsBtn.Caption = "User Rights"
        Me.UserRightsBtn.Id = 94
        Me.UserRightsBtn.ImageOptions.Image = CType(resources.GetObject("UserRightsBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.UserRightsBtn.ImageOptions.LargeImage = CType(resources.GetObject("UserRightsBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.UserRightsBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.UserRightsBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.UserRightsBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.UserRightsBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.UserRightsBtn.Name = "UserRightsBtn"
        '
        'BarButtonItem85
        '
        Me.BarButtonItem85.Caption = "BarButtonItem85"
        Me.BarButtonItem85.Id = 95
        Me.BarButtonItem85.Name = "BarButtonItem85"
        '
        'BarButtonItem86
        '
        Me.BarButtonItem86.Caption = "BarButtonItem86"
        Me.BarButtonItem86.Id = 96
        Me.BarButtonItem86.Name = "BarButtonItem86"
        '
        'TicketTransferBtn
        '
        Me.TicketTransferBtn.Caption = "Ticket Transfer"
        Me.TicketTransferBtn.Id = 99
        Me.TicketTransferBtn.ImageOptions.Image = CType(resources.GetObject("TicketTransferBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.TicketTransferBtn.ImageOptions.LargeImage = CType(resources.GetObject("TicketTransferBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.TicketTransferBtn.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.TicketTransferBtn.ItemAppearance.Disabled.Options.UseFont = True
        Me.TicketTransferBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.TicketTransferBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.TicketTransferBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketTransferBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.TicketTransferBtn.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.TicketTransferBtn.ItemAppearance.Pressed.Options.UseFont = True
        Me.TicketTransferBtn.Name = "TicketTransferBtn"
        '
        'DateChangeBtn
        '
        Me.DateChangeBtn.Caption = "Date Change"
        Me.DateChangeBtn.Id = 100
        Me.DateChangeBtn.ImageOptions.Image = CType(resources.GetObject("DateChangeBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.DateChangeBtn.ImageOptions.LargeImage = CType(resources.GetObject("DateChangeBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DateChangeBtn.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateChangeBtn.ItemAppearance.Disabled.Options.UseFont = True
        Me.DateChangeBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.DateChangeBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.DateChangeBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.DateChangeBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.DateChangeBtn.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.DateChangeBtn.ItemAppearance.Pressed.Options.UseFont = True
        Me.DateChangeBtn.Name = "DateChangeBtn"
        '
        'UserName
        '
        Me.UserName.Id = 101
        Me.UserName.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.UserName.ItemAppearance.Disabled.Options.UseFont = True
        Me.UserName.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.UserName.ItemAppearance.Hovered.Options.UseFont = True
        Me.UserName.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.UserName.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Black
        Me.UserName.ItemAppearance.Normal.Options.UseFont = True
        Me.UserName.ItemAppearance.Normal.Options.UseForeColor = True
        Me.UserName.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.UserName.ItemAppearance.Pressed.Options.UseFont = True
        Me.UserName.Name = "UserName"
        '
        'BarStaticItem
        '
        Me.BarStaticItem.Id = 102
        Me.BarStaticItem.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.BarStaticItem.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.BarStaticItem.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.BarStaticItem.ItemAppearance.Normal.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BarStaticItem.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 9.75!)
        Me.BarStaticItem.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem.Name = "BarStaticItem"
        '
        'EntryDate
        '
        Me.EntryDate.Id = 103
        Me.EntryDate.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.EntryDate.ItemAppearance.Disabled.Options.UseFont = True
        Me.EntryDate.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.EntryDate.ItemAppearance.Hovered.Options.UseFont = True
        Me.EntryDate.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.EntryDate.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Black
        Me.EntryDate.ItemAppearance.Normal.Options.UseFont = True
        Me.EntryDate.ItemAppearance.Normal.Options.UseForeColor = True
        Me.EntryDate.Name = "EntryDate"
        '
        'Lable
        '
        Me.Lable.Id = 104
        Me.Lable.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Lable.ItemAppearance.Disabled.Options.UseFont = True
        Me.Lable.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Lable.ItemAppearance.Hovered.Options.UseFont = True
        Me.Lable.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Lable.ItemAppearance.Normal.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Lable.ItemAppearance.Normal.Options.UseFont = True
        Me.Lable.ItemAppearance.Normal.Options.UseForeColor = True
        Me.Lable.Name = "Lable"
        '
        'Branch
        '
        Me.Branch.Id = 105
        Me.Branch.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Branch.ItemAppearance.Disabled.Options.UseFont = True
        Me.Branch.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Branch.ItemAppearance.Hovered.Options.UseFont = True
        Me.Branch.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Branch.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Black
        Me.Branch.ItemAppearance.Normal.Options.UseFont = True
        Me.Branch.ItemAppearance.Normal.Options.UseForeColor = True
        Me.Branch.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.Branch.ItemAppearance.Pressed.Options.UseFont = True
        Me.Branch.Name = "Branch"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Liability Report"
        Me.BarButtonItem1.Id = 106
        Me.BarButtonItem1.ImageOptions.Image = My.Resources.Resources.buy_16x16
        Me.BarButtonItem1.ImageOptions.LargeImage = My.Resources.Resources.buy_32x32
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'LiabilityItemBtn
        '
        Me.LiabilityItemBtn.Caption = "Liability Report"
        Me.LiabilityItemBtn.Id = 107
        Me.LiabilityItemBtn.ImageOptions.Image = My.Resources.Resources.buy_16x161
        Me.LiabilityItemBtn.ImageOptions.LargeImage = My.Resources.Resources.buy_32x321
        Me.LiabilityItemBtn.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiabilityItemBtn.ItemAppearance.Disabled.Options.UseFont = True
        Me.LiabilityItemBtn.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.LiabilityItemBtn.ItemAppearance.Hovered.Options.UseFont = True
        Me.LiabilityItemBtn.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.LiabilityItemBtn.ItemAppearance.Normal.Options.UseFont = True
        Me.LiabilityItemBtn.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 9.0!)
        Me.LiabilityItemBtn.ItemAppearance.Pressed.Options.UseFont = True
        Me.LiabilityItemBtn.Name = "LiabilityItemBtn"
        '
        'RibbonGalleryBarItem2
        '
        Me.RibbonGalleryBarItem2.Caption = "RibbonGalleryBarItem2"
        Me.RibbonGalleryBarItem2.Gallery.ImageSize = New System.Drawing.Size(100, 0)
        Me.RibbonGalleryBarItem2.Id = 108
        Me.RibbonGalleryBarItem2.ImageOptions.Image = CType(resources.GetObject("RibbonGalleryBarItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.RibbonGalleryBarItem2.Name = "RibbonGalleryBarItem2"
        '
        'RibbonGalleryBarItem3
        '
        Me.RibbonGalleryBarItem3.Caption = "RibbonGalleryBarItem3"
        Me.RibbonGalleryBarItem3.Gallery.ImageSize = New System.Drawing.Size(50, 50)
        Me.RibbonGalleryBarItem3.Gallery.ShowItemText = True
        Me.RibbonGalleryBarItem3.Id = 109
        Me.RibbonGalleryBarItem3.Name = "RibbonGalleryBarItem3"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RepositoryItemPictureEdit1
        Me.BarEditItem1.Id = 110
        Me.BarEditItem1.ImageOptions.Image = CType(resources.GetObject("BarEditItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.PictureAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.RepositoryItemPictureEdit1.ZoomPercent = 200.0R
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.RepositoryItemImageEdit1
        Me.BarEditItem2.EditWidth = 2
        Me.BarEditItem2.Id = 111
        Me.BarEditItem2.ImageOptions.Image = CType(resources.GetObject("BarEditItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarEditItem2.Name = "BarEditItem2"
        Me.BarEditItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        Me.RepositoryItemImageEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 112
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Edit = Me.RepositoryItemPictureEdit2
        Me.BarEditItem3.Id = 113
        Me.BarEditItem3.Name = "BarEditItem3"
        Me.BarEditItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        '
        'RibbonGalleryBarItem4
        '
        Me.RibbonGalleryBarItem4.Caption = "RibbonGalleryBarItem4"
        Me.RibbonGalleryBarItem4.Id = 114
        Me.RibbonGalleryBarItem4.Name = "RibbonGalleryBarItem4"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Edit = Me.RepositoryItemPictureEdit3
        Me.BarEditItem4.Id = 115
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        '
        'BarEditItem5
        '
        Me.BarEditItem5.Edit = Me.RepositoryItemPictureEdit4
        Me.BarEditItem5.Id = 116
        Me.BarEditItem5.Name = "BarEditItem5"
        '
        'RepositoryItemPictureEdit4
        '
        Me.RepositoryItemPictureEdit4.Name = "RepositoryItemPictureEdit4"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Message Running Balance"
        Me.BarButtonItem3.Id = 117
        Me.BarButtonItem3.ImageOptions.Image = My.Resources.Resources.currency_16x16
        Me.BarButtonItem3.ImageOptions.LargeImage = My.Resources.Resources.currency_32x32
        Me.BarButtonItem3.ItemAppearance.Disabled.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem3.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Hovered.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem3.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Pressed.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.BarButtonItem3.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.AppearanceHovered.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage1.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage1.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage1.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.KeyTip = "H"
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "HOME"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.PassWordChangeBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ExitBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DateChangeBtn)
        Me.RibbonPageGroup1.KeyTip = "R"
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPage12
        '
        Me.RibbonPage12.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage12.Appearance.Options.UseFont = True
        Me.RibbonPage12.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage12.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup22})
        Me.RibbonPage12.Name = "RibbonPage12"
        Me.RibbonPage12.Text = "CONTROL PANEL"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BranchBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.EmployeesBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.SchemesBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.DividentsBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.NameTransferBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.EmployeeTransferBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.UserRightsBtn)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.TicketTransferBtn)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage2.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.KeyTip = "M"
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "MASTER"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.RouteMastBtn, "RO")
        Me.RibbonPageGroup2.ItemLinks.Add(Me.RouteAssigBtn, "RU")
        Me.RibbonPageGroup2.ItemLinks.Add(Me.CustomerBtn)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BillRegisBtn, "BI")
        Me.RibbonPageGroup2.ItemLinks.Add(Me.OpeningBalBtn, "OP")
        Me.RibbonPageGroup2.ItemLinks.Add(Me.AppIssueBtn, "A")
        Me.RibbonPageGroup2.KeyTip = "0"
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage3.Appearance.Options.UseFont = True
        Me.RibbonPage3.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage3.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9})
        Me.RibbonPage3.KeyTip = "T"
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "TRANSACTIONS"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.CashCollecBtn, "CA")
        Me.RibbonPageGroup3.ItemLinks.Add(Me.ChequeCollBtn, "CH")
        Me.RibbonPageGroup3.KeyTip = "CO"
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.MachineEntryBtn)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.RouteEntryBtn, "RU")
        Me.RibbonPageGroup7.ItemLinks.Add(Me.RouteCheckBtn, "RT")
        Me.RibbonPageGroup7.KeyTip = "RO"
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.CheckReturnBtn, "CQ")
        Me.RibbonPageGroup8.ItemLinks.Add(Me.CheckRedepositBtn, "CU")
        Me.RibbonPageGroup8.ItemLinks.Add(Me.ChequeClearBtn)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.VoucherPostBtn, "V")
        Me.RibbonPageGroup8.KeyTip = "CE"
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.ChequeCashBtn, "CK")
        Me.RibbonPageGroup9.ItemLinks.Add(Me.ReconcilationBtn)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.ShortEntryBtn)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.CashBookCheckBtn, "CS")
        Me.RibbonPageGroup9.KeyTip = "CT"
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage5.Appearance.Options.UseFont = True
        Me.RibbonPage5.AppearanceHovered.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage5.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage5.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage5.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup12, Me.RibbonPageGroup13})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "OTHERS"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.DividentPostBtn)
        Me.RibbonPageGroup10.KeyTip = "DI"
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.ChitPayBtn, "CP")
        Me.RibbonPageGroup12.KeyTip = "CI"
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.PassBookCheckBtn, "PA")
        Me.RibbonPageGroup13.ItemLinks.Add(Me.PettyCashBtn, "PE")
        Me.RibbonPageGroup13.KeyTip = "CN"
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage4.Appearance.Options.UseFont = True
        Me.RibbonPage4.AppearanceSelected.Font = New System.Drawing.Font("Cambria", 8.25!)
        Me.RibbonPage4.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup16})
        Me.RibbonPage4.KeyTip = "R"
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "REPORTS"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonPageGroup4.ItemLinks.Add(Me.RptEntrollementBtn, "E")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem39, "B")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem42, "RO")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem59, "DI")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem60, "PE")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem61, "DO")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem62, "PA")
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem63, "DA")
        Me.RibbonPageGroup4.KeyTip = "RE"
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem43, "DL")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem47, "LE")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem48, "LD")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem49, "LG")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem50, "RM")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem51, "V")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem52, "AR")
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem53, "RU")
        Me.RibbonPageGroup14.KeyTip = "CO"
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem55, "RN")
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem56, "T")
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup15.KeyTip = "AE"
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem57, "AP")
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem58, "AL")
        Me.RibbonPageGroup16.KeyTip = "DE"
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.BackColor = System.Drawing.SystemColors.Info
        Me.RibbonStatusBar1.ItemLinks.Add(Me.UserName)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.EntryDate)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.Lable)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.Branch)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 803)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1354, 24)
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Chit Payment"
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "BarButtonItem43"
        Me.BarButtonItem44.Id = 45
        Me.BarButtonItem44.Name = "BarButtonItem44"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "BarButtonItem43"
        Me.BarButtonItem45.Id = 45
        Me.BarButtonItem45.Name = "BarButtonItem45"
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Text = "RibbonPageCategory1"
        '
        'RibbonPageCategory2
        '
        Me.RibbonPageCategory2.Name = "RibbonPageCategory2"
        Me.RibbonPageCategory2.Text = "RibbonPageCategory2"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "RibbonPageGroup18"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup18})
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "RibbonPage8"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup17})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "RibbonPage7"
        '
        'BarButtonItem70
        '
        Me.BarButtonItem70.Caption = "Exit"
        Me.BarButtonItem70.Id = 72
        Me.BarButtonItem70.ImageOptions.Image = CType(resources.GetObject("BarButtonItem70.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem70.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem70.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem70.Name = "BarButtonItem70"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(1360, 18)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 12)
        Me.LabelControl1.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(1360, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(0, 12)
        Me.LabelControl2.TabIndex = 12
        '
        'MDIForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.Appearance.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 161.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1354, 827)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Font = New System.Drawing.Font("Cambria Math", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(8, 25, 8, 25)
        Me.Name = "MDIForm"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
