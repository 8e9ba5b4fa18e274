Namespace BralaFen
Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me._components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me._components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me._components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.btnSplitMode = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMergeMode = New DevExpress.XtraBars.BarCheckItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.nfMain = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.npSplit = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnGotoMerge = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSinglePagePDF = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnReloadSplit = New System.Windows.Forms.ToolStripButton()
        Me.btnCloseSplitPdf = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFirstSplit = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevSplit = New System.Windows.Forms.ToolStripButton()
        Me.txtPageStatusSplit = New System.Windows.Forms.ToolStripTextBox()
        Me.btnNextSplit = New System.Windows.Forms.ToolStripButton()
        Me.btnLastSplit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSplitFrom = New System.Windows.Forms.ToolStripButton()
        Me.btnSplitTo = New System.Windows.Forms.ToolStripButton()
        Me.ucSplitList = New BralaFen.ucPdfList()
        Me.chkNotSet = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPath = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtName = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnRemoveRange = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearRanges = New DevExpress.XtraEditors.SimpleButton()
        Me.lstPagesSplit = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtRange = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFiles = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPages = New DevExpress.XtraEditors.SpinEdit()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.btnSplit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.pdfSplitView = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.chkCustom = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoFiles = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEveyPage = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.npMerge = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.btnCloseMergePdf = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFirstMerge = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevMerge = New System.Windows.Forms.ToolStripButton()
        Me.txtPageStateMerge = New System.Windows.Forms.ToolStripTextBox()
        Me.btnNextMerge = New System.Windows.Forms.ToolStripButton()
        Me.btnLastMerge = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnMergeFrom = New System.Windows.Forms.ToolStripButton()
        Me.btnMergeTo = New System.Windows.Forms.ToolStripButton()
        Me.chkClear = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSelectedList = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNone = New DevExpress.XtraEditors.CheckEdit()
        Me.btnTop = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBottom = New DevExpress.XtraEditors.SimpleButton()
        Me.tlSplit = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.rriFileState = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.TreeListColumn4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn13 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.SendToTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveLastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rriSettingsState = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ucMergeList = New BralaFen.ucPdfList()
        Me.btnRemoveItem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearItems = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMergeRange = New DevExpress.XtraEditors.ButtonEdit()
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.btnMerge = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseMerge = New DevExpress.XtraEditors.SimpleButton()
        Me.pdfMergeView = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.chkCustomMerge = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSimpleMerge = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.icImagesList = New DevExpress.Utils.ImageCollection(Me._components)
        Me.mstLicense = New BralaFen.Licenser(Me._components)
        Me.btnGotoSplitMode = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nfMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nfMain.SuspendLayout()
        Me.npSplit.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkSinglePagePDF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.chkNotSet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPagesSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoFiles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEveyPage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npMerge.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.chkClear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSelectedList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rriFileState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.rriSettingsState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMergeRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomMerge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSimpleMerge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icImagesList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Money Twins"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowMoveBarOnToolbar = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem2, Me.BarButtonItem1, Me.btnSplitMode, Me.btnMergeMode, Me.BarSubItem3, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.SkinBarSubItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 21
        '
        'Bar1
        '
        Me.Bar1.BarName = "Main Menu"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3)})
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Main Menu"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "File"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.SkinBarSubItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Close Split"
        Me.BarButtonItem6.Id = 12
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Close Merge"
        Me.BarButtonItem7.Id = 13
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Exit"
        Me.BarButtonItem12.Id = 18
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Switch User"
        Me.BarButtonItem13.Id = 19
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Caption = "Appearance"
        Me.SkinBarSubItem1.Id = 20
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "License"
        Me.BarButtonItem5.Id = 11
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Mode"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSplitMode), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMergeMode)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'btnSplitMode
        '
        Me.btnSplitMode.Caption = "Split"
        Me.btnSplitMode.Id = 3
        Me.btnSplitMode.Name = "btnSplitMode"
        '
        'btnMergeMode
        '
        Me.btnMergeMode.Caption = "Merge"
        Me.btnMergeMode.Id = 4
        Me.btnMergeMode.Name = "btnMergeMode"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Advance"
        Me.BarSubItem3.Id = 5
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8, True)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Preferences"
        Me.BarButtonItem2.Id = 8
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Customer Contact"
        Me.BarButtonItem3.Id = 9
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "MS-Tech Team"
        Me.BarButtonItem4.Id = 10
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Versioning History"
        Me.BarButtonItem9.Id = 15
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "About Product"
        Me.BarButtonItem11.Id = 17
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Help 101"
        Me.BarButtonItem10.Id = 16
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Software Vendor"
        Me.BarButtonItem8.Id = 14
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(840, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 616)
        Me.barDockControlBottom.Size = New System.Drawing.Size(840, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 592)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(840, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 592)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'nfMain
        '
        Me.nfMain.AllowTransitionAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.nfMain.Controls.Add(Me.npSplit)
        Me.nfMain.Controls.Add(Me.npMerge)
        Me.nfMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nfMain.Location = New System.Drawing.Point(0, 24)
        Me.nfMain.Name = "nfMain"
        Me.nfMain.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPage() {Me.npSplit, Me.npMerge})
        Me.nfMain.SelectedPage = Me.npSplit
        Me.nfMain.SelectedPageIndex = 1
        Me.nfMain.Size = New System.Drawing.Size(840, 592)
        Me.nfMain.TabIndex = 4
        '
        'npSplit
        '
        Me.npSplit.Controls.Add(Me.LayoutControl1)
        Me.npSplit.Name = "npSplit"
        Me.npSplit.Size = New System.Drawing.Size(840, 592)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnGotoMerge)
        Me.LayoutControl1.Controls.Add(Me.chkSinglePagePDF)
        Me.LayoutControl1.Controls.Add(Me.ToolStrip2)
        Me.LayoutControl1.Controls.Add(Me.ucSplitList)
        Me.LayoutControl1.Controls.Add(Me.chkNotSet)
        Me.LayoutControl1.Controls.Add(Me.txtPath)
        Me.LayoutControl1.Controls.Add(Me.txtFormat)
        Me.LayoutControl1.Controls.Add(Me.txtName)
        Me.LayoutControl1.Controls.Add(Me.btnRemoveRange)
        Me.LayoutControl1.Controls.Add(Me.btnClearRanges)
        Me.LayoutControl1.Controls.Add(Me.lstPagesSplit)
        Me.LayoutControl1.Controls.Add(Me.txtRange)
        Me.LayoutControl1.Controls.Add(Me.txtFiles)
        Me.LayoutControl1.Controls.Add(Me.txtPages)
        Me.LayoutControl1.Controls.Add(Me.ProgressBarControl1)
        Me.LayoutControl1.Controls.Add(Me.btnSplit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.pdfSplitView)
        Me.LayoutControl1.Controls.Add(Me.chkCustom)
        Me.LayoutControl1.Controls.Add(Me.chkNoFiles)
        Me.LayoutControl1.Controls.Add(Me.chkEveyPage)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(606, 373, 250, 350))
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(840, 592)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnGotoMerge
        '
        Me.btnGotoMerge.Location = New System.Drawing.Point(713, 2)
        Me.btnGotoMerge.Name = "btnGotoMerge"
        Me.btnGotoMerge.Size = New System.Drawing.Size(125, 27)
        Me.btnGotoMerge.StyleController = Me.LayoutControl1
        Me.btnGotoMerge.TabIndex = 21
        Me.btnGotoMerge.Text = "Go to Merge"
        '
        'chkSinglePagePDF
        '
        Me.chkSinglePagePDF.Location = New System.Drawing.Point(7, 245)
        Me.chkSinglePagePDF.MenuManager = Me.BarManager1
        Me.chkSinglePagePDF.Name = "chkSinglePagePDF"
        Me.chkSinglePagePDF.Properties.Caption = "Single Page PDF"
        Me.chkSinglePagePDF.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkSinglePagePDF.Properties.RadioGroupIndex = 1
        Me.chkSinglePagePDF.Size = New System.Drawing.Size(280, 20)
        Me.chkSinglePagePDF.StyleController = Me.LayoutControl1
        Me.chkSinglePagePDF.TabIndex = 9
        Me.chkSinglePagePDF.TabStop = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnReloadSplit, Me.btnCloseSplitPdf, Me.ToolStripSeparator3, Me.btnFirstSplit, Me.btnPrevSplit, Me.txtPageStatusSplit, Me.btnNextSplit, Me.btnLastSplit, Me.ToolStripSeparator4, Me.btnSplitFrom, Me.btnSplitTo})
        Me.ToolStrip2.Location = New System.Drawing.Point(301, 58)
        Me.ToolStrip2.MinimumSize = New System.Drawing.Size(150, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(532, 25)
        Me.ToolStrip2.TabIndex = 29
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnReloadSplit
        '
        Me.btnReloadSplit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReloadSplit.Image = Global.PdfSplitMerge.Resources.AppResources.restart_16px
        Me.btnReloadSplit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReloadSplit.Name = "btnReloadSplit"
        Me.btnReloadSplit.Size = New System.Drawing.Size(23, 22)
        Me.btnReloadSplit.Text = "Re-Loading"
        '
        'btnCloseSplitPdf
        '
        Me.btnCloseSplitPdf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCloseSplitPdf.Image = Global.PdfSplitMerge.Resources.AppResources.close_window_16px
        Me.btnCloseSplitPdf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCloseSplitPdf.Name = "btnCloseSplitPdf"
        Me.btnCloseSplitPdf.Size = New System.Drawing.Size(23, 22)
        Me.btnCloseSplitPdf.Text = "Close PDF"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnFirstSplit
        '
        Me.btnFirstSplit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirstSplit.Image = Global.PdfSplitMerge.Resources.AppResources.double_left_16px
        Me.btnFirstSplit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFirstSplit.Name = "btnFirstSplit"
        Me.btnFirstSplit.Size = New System.Drawing.Size(23, 22)
        Me.btnFirstSplit.Text = "First Page"
        '
        'btnPrevSplit
        '
        Me.btnPrevSplit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevSplit.Image = Global.PdfSplitMerge.Resources.AppResources.back_16px
        Me.btnPrevSplit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrevSplit.Name = "btnPrevSplit"
        Me.btnPrevSplit.Size = New System.Drawing.Size(23, 22)
        Me.btnPrevSplit.Text = "Previous"
        '
        'txtPageStatusSplit
        '
        Me.txtPageStatusSplit.Name = "txtPageStatusSplit"
        Me.txtPageStatusSplit.ReadOnly = True
        Me.txtPageStatusSplit.Size = New System.Drawing.Size(100, 25)
        Me.txtPageStatusSplit.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNextSplit
        '
        Me.btnNextSplit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNextSplit.Image = Global.PdfSplitMerge.Resources.AppResources.forward_16px
        Me.btnNextSplit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNextSplit.Name = "btnNextSplit"
        Me.btnNextSplit.Size = New System.Drawing.Size(23, 22)
        Me.btnNextSplit.Text = "Next"
        '
        'btnLastSplit
        '
        Me.btnLastSplit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLastSplit.Image = Global.PdfSplitMerge.Resources.AppResources.double_right_16px
        Me.btnLastSplit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastSplit.Name = "btnLastSplit"
        Me.btnLastSplit.Size = New System.Drawing.Size(23, 22)
        Me.btnLastSplit.Text = "Last"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnSplitFrom
        '
        Me.btnSplitFrom.Image = Global.PdfSplitMerge.Resources.AppResources.skip_to_start_16px
        Me.btnSplitFrom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSplitFrom.Name = "btnSplitFrom"
        Me.btnSplitFrom.Size = New System.Drawing.Size(109, 22)
        Me.btnSplitFrom.Text = "Select Range"
        '
        'btnSplitTo
        '
        Me.btnSplitTo.Image = Global.PdfSplitMerge.Resources.AppResources.end_16px
        Me.btnSplitTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSplitTo.Name = "btnSplitTo"
        Me.btnSplitTo.Size = New System.Drawing.Size(93, 22)
        Me.btnSplitTo.Text = "Page To Size"
        '
        'ucSplitList
        '
        Me.ucSplitList.Location = New System.Drawing.Point(7, 58)
        Me.ucSplitList.Name = "ucSplitList"
        Me.ucSplitList.ShowCheck = False
        Me.ucSplitList.ShowSettings = True
        Me.ucSplitList.ShowState = True
        Me.ucSplitList.Size = New System.Drawing.Size(280, 129)
        Me.ucSplitList.TabIndex = 25
        '
        'chkNotSet
        '
        Me.chkNotSet.Location = New System.Drawing.Point(7, 221)
        Me.chkNotSet.MenuManager = Me.BarManager1
        Me.chkNotSet.Name = "chkNotSet"
        Me.chkNotSet.Properties.Caption = "Default Name & Format"
        Me.chkNotSet.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkNotSet.Properties.RadioGroupIndex = 1
        Me.chkNotSet.Size = New System.Drawing.Size(280, 20)
        Me.chkNotSet.StyleController = Me.LayoutControl1
        Me.chkNotSet.TabIndex = 9
        Me.chkNotSet.TabStop = False
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(7, 537)
        Me.txtPath.MenuManager = Me.BarManager1
        Me.txtPath.Name = "txtPath"
        ToolTipTitleItem1.Text = "Information"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Choose <B>Out Folder</B> for auto-save intermediate PDF ."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.txtPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtPath.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, SuperToolTip1, True)})
        Me.txtPath.Size = New System.Drawing.Size(280, 22)
        Me.txtPath.StyleController = Me.LayoutControl1
        Me.txtPath.TabIndex = 24
        '
        'txtFormat
        '
        Me.txtFormat.Location = New System.Drawing.Point(149, 481)
        Me.txtFormat.MenuManager = Me.BarManager1
        Me.txtFormat.Name = "txtFormat"
        Me.txtFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtFormat.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.txtFormat.Properties.Items.AddRange(New Object() {"jpg", "png"})
        Me.txtFormat.Size = New System.Drawing.Size(138, 22)
        Me.txtFormat.StyleController = Me.LayoutControl1
        Me.txtFormat.TabIndex = 24
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(7, 481)
        Me.txtName.MenuManager = Me.BarManager1
        Me.txtName.Name = "txtName"
        ToolTipTitleItem2.Text = "Information"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Choose <B>Out Folder</B> for auto-save intermediate PDF ."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.txtName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtName.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, SuperToolTip2, True)})
        Me.txtName.Size = New System.Drawing.Size(138, 22)
        Me.txtName.StyleController = Me.LayoutControl1
        Me.txtName.TabIndex = 23
        '
        'btnRemoveRange
        '
        Me.btnRemoveRange.Location = New System.Drawing.Point(129, 409)
        Me.btnRemoveRange.Name = "btnRemoveRange"
        Me.btnRemoveRange.Size = New System.Drawing.Size(77, 22)
        Me.btnRemoveRange.StyleController = Me.LayoutControl1
        Me.btnRemoveRange.TabIndex = 21
        Me.btnRemoveRange.Text = "Remove"
        '
        'btnClearRanges
        '
        Me.btnClearRanges.Location = New System.Drawing.Point(210, 409)
        Me.btnClearRanges.Name = "btnClearRanges"
        Me.btnClearRanges.Size = New System.Drawing.Size(77, 22)
        Me.btnClearRanges.StyleController = Me.LayoutControl1
        Me.btnClearRanges.TabIndex = 20
        Me.btnClearRanges.Text = "Clear"
        '
        'lstPagesSplit
        '
        Me.lstPagesSplit.Location = New System.Drawing.Point(7, 349)
        Me.lstPagesSplit.Name = "lstPagesSplit"
        Me.lstPagesSplit.Size = New System.Drawing.Size(280, 56)
        Me.lstPagesSplit.StyleController = Me.LayoutControl1
        Me.lstPagesSplit.TabIndex = 19
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(102, 293)
        Me.txtRange.MenuManager = Me.BarManager1
        Me.txtRange.Name = "txtRange"
        ToolTipTitleItem3.Text = "Information"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Choose range to <B>add</B>."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.txtRange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtRange.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, SuperToolTip3, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtRange.Properties.Buttons1"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.txtRange.Size = New System.Drawing.Size(185, 22)
        Me.txtRange.StyleController = Me.LayoutControl1
        Me.txtRange.TabIndex = 18
        '
        'txtFiles
        '
        Me.txtFiles.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtFiles.Location = New System.Drawing.Point(102, 269)
        Me.txtFiles.MenuManager = Me.BarManager1
        Me.txtFiles.Name = "txtFiles"
        Me.txtFiles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFiles.Properties.Mask.EditMask = "99999"
        Me.txtFiles.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtFiles.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.txtFiles.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtFiles.Size = New System.Drawing.Size(144, 20)
        Me.txtFiles.StyleController = Me.LayoutControl1
        Me.txtFiles.TabIndex = 15
        '
        'txtPages
        '
        Me.txtPages.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPages.Location = New System.Drawing.Point(102, 245)
        Me.txtPages.MenuManager = Me.BarManager1
        Me.txtPages.Name = "txtPages"
        Me.txtPages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPages.Properties.Mask.EditMask = "99999"
        Me.txtPages.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPages.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.txtPages.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPages.Size = New System.Drawing.Size(144, 20)
        Me.txtPages.StyleController = Me.LayoutControl1
        Me.txtPages.TabIndex = 14
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(2, 568)
        Me.ProgressBarControl1.MenuManager = Me.BarManager1
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(122, 22)
        Me.ProgressBarControl1.StyleController = Me.LayoutControl1
        Me.ProgressBarControl1.TabIndex = 13
        '
        'btnSplit
        '
        Me.btnSplit.Location = New System.Drawing.Point(128, 568)
        Me.btnSplit.MinimumSize = New System.Drawing.Size(80, 22)
        Me.btnSplit.Name = "btnSplit"
        Me.btnSplit.Size = New System.Drawing.Size(80, 22)
        Me.btnSplit.StyleController = Me.LayoutControl1
        Me.btnSplit.TabIndex = 12
        Me.btnSplit.Text = "Split"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(212, 568)
        Me.btnClose.MinimumSize = New System.Drawing.Size(80, 22)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 22)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'pdfSplitView
        '
        Me.pdfSplitView.Location = New System.Drawing.Point(301, 87)
        Me.pdfSplitView.Name = "pdfSplitView"
        Me.pdfSplitView.Size = New System.Drawing.Size(532, 498)
        Me.pdfSplitView.TabIndex = 10
        '
        'chkCustom
        '
        Me.chkCustom.Location = New System.Drawing.Point(7, 293)
        Me.chkCustom.MenuManager = Me.BarManager1
        Me.chkCustom.Name = "chkCustom"
        Me.chkCustom.Properties.AutoHeight = False
        Me.chkCustom.Properties.Caption = "Customer"
        Me.chkCustom.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkCustom.Properties.RadioGroupIndex = 1
        Me.chkCustom.Size = New System.Drawing.Size(91, 22)
        Me.chkCustom.StyleController = Me.LayoutControl1
        Me.chkCustom.TabIndex = 9
        Me.chkCustom.TabStop = False
        '
        'chkNoFiles
        '
        Me.chkNoFiles.Location = New System.Drawing.Point(7, 269)
        Me.chkNoFiles.MenuManager = Me.BarManager1
        Me.chkNoFiles.Name = "chkNoFiles"
        Me.chkNoFiles.Properties.Caption = "No. Files"
        Me.chkNoFiles.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkNoFiles.Properties.RadioGroupIndex = 1
        Me.chkNoFiles.Size = New System.Drawing.Size(91, 20)
        Me.chkNoFiles.StyleController = Me.LayoutControl1
        Me.chkNoFiles.TabIndex = 8
        Me.chkNoFiles.TabStop = False
        '
        'chkEveyPage
        '
        Me.chkEveyPage.Location = New System.Drawing.Point(7, 245)
        Me.chkEveyPage.MenuManager = Me.BarManager1
        Me.chkEveyPage.Name = "chkEveyPage"
        Me.chkEveyPage.Properties.Caption = "Single Page PDF"
        Me.chkEveyPage.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkEveyPage.Properties.RadioGroupIndex = 1
        Me.chkEveyPage.Size = New System.Drawing.Size(91, 20)
        Me.chkEveyPage.StyleController = Me.LayoutControl1
        Me.chkEveyPage.TabIndex = 7
        Me.chkEveyPage.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Size = New System.Drawing.Size(707, 27)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Step 01: Choose Selected List PDFs for Spliting..."
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkSinglePagePDF
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(284, 23)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup5, Me.LayoutControlGroup6, Me.LayoutControlGroup7, Me.LayoutControlGroup9, Me.LayoutControlItem2, Me.LayoutControlGroup8, Me.LayoutControlItem9, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem42})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(840, 592)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem38})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(294, 163)
        Me.LayoutControlGroup2.Text = "On selected List"
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.ucSplitList
        Me.LayoutControlItem38.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(284, 133)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem32})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 194)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(294, 128)
        Me.LayoutControlGroup5.Text = "Page Range"
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtRange
        Me.LayoutControlItem15.Location = New System.Drawing.Point(95, 72)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.chkCustom
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(95, 26)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(95, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(95, 26)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.chkNoFiles
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(95, 24)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.chkEveyPage
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(95, 24)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtPages
        Me.LayoutControlItem11.Location = New System.Drawing.Point(95, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(189, 24)
        Me.LayoutControlItem11.Text = "Pages"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(38, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtFiles
        Me.LayoutControlItem12.Location = New System.Drawing.Point(95, 48)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(189, 24)
        Me.LayoutControlItem12.Text = "Files"
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(38, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.chkNotSet
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17, Me.LayoutControlItem18, Me.EmptySpaceItem2, Me.LayoutControlItem16})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 322)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(294, 116)
        Me.LayoutControlGroup6.Text = "Selected List"
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnClearRanges
        Me.LayoutControlItem17.Location = New System.Drawing.Point(203, 60)
        Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnRemoveRange
        Me.LayoutControlItem18.Location = New System.Drawing.Point(122, 60)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 60)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(122, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.lstPagesSplit
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(284, 60)
        Me.LayoutControlItem16.Text = "Selecetd Ranges"
        Me.LayoutControlItem16.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem27})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 438)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(294, 72)
        Me.LayoutControlGroup7.Text = "Output File"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtName
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem1.Text = "Name"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(38, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.txtFormat
        Me.LayoutControlItem27.Location = New System.Drawing.Point(142, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem27.Text = "Format"
        Me.LayoutControlItem27.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(38, 13)
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem41})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(294, 31)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(546, 561)
        Me.LayoutControlGroup9.Text = "Viewer"
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.pdfSplitView
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 29)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(536, 502)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.ToolStrip2
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem41.Name = "LayoutControlItem41"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(536, 29)
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem41.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(711, 31)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem31})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 510)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(294, 56)
        Me.LayoutControlGroup8.Text = "Save To"
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.txtPath
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(284, 26)
        Me.LayoutControlItem31.Text = " Folder"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnSplit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(126, 566)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnClose
        Me.LayoutControlItem8.Location = New System.Drawing.Point(210, 566)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ProgressBarControl1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 566)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(126, 26)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(126, 26)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(126, 26)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.Control = Me.btnGotoMerge
        Me.LayoutControlItem42.Location = New System.Drawing.Point(711, 0)
        Me.LayoutControlItem42.MaxSize = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem42.MinSize = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem42.Name = "LayoutControlItem42"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem42.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem42.TextVisible = False
        '
        'npMerge
        '
        Me.npMerge.Controls.Add(Me.LayoutControl2)
        Me.npMerge.Name = "npMerge"
        Me.npMerge.Size = New System.Drawing.Size(840, 592)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.btnGotoSplitMode)
        Me.LayoutControl2.Controls.Add(Me.ToolStrip1)
        Me.LayoutControl2.Controls.Add(Me.chkClear)
        Me.LayoutControl2.Controls.Add(Me.chkSelectedList)
        Me.LayoutControl2.Controls.Add(Me.chkNone)
        Me.LayoutControl2.Controls.Add(Me.btnTop)
        Me.LayoutControl2.Controls.Add(Me.btnDown)
        Me.LayoutControl2.Controls.Add(Me.btnUp)
        Me.LayoutControl2.Controls.Add(Me.btnBottom)
        Me.LayoutControl2.Controls.Add(Me.tlSplit)
        Me.LayoutControl2.Controls.Add(Me.ucMergeList)
        Me.LayoutControl2.Controls.Add(Me.btnRemoveItem)
        Me.LayoutControl2.Controls.Add(Me.btnClearItems)
        Me.LayoutControl2.Controls.Add(Me.txtMergeRange)
        Me.LayoutControl2.Controls.Add(Me.ProgressBarControl2)
        Me.LayoutControl2.Controls.Add(Me.btnMerge)
        Me.LayoutControl2.Controls.Add(Me.btnCloseMerge)
        Me.LayoutControl2.Controls.Add(Me.pdfMergeView)
        Me.LayoutControl2.Controls.Add(Me.chkCustomMerge)
        Me.LayoutControl2.Controls.Add(Me.chkSimpleMerge)
        Me.LayoutControl2.Controls.Add(Me.LabelControl2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(840, 592)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton8, Me.btnCloseMergePdf, Me.ToolStripSeparator1, Me.btnFirstMerge, Me.btnPrevMerge, Me.txtPageStateMerge, Me.btnNextMerge, Me.btnLastMerge, Me.ToolStripSeparator2, Me.btnMergeFrom, Me.btnMergeTo})
        Me.ToolStrip1.Location = New System.Drawing.Point(303, 56)
        Me.ToolStrip1.MinimumSize = New System.Drawing.Size(150, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(532, 25)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = Global.PdfSplitMerge.Resources.AppResources.restart_16px
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Re-Loading"
        '
        'btnCloseMergePdf
        '
        Me.btnCloseMergePdf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCloseMergePdf.Image = Global.PdfSplitMerge.Resources.AppResources.close_window_16px
        Me.btnCloseMergePdf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCloseMergePdf.Name = "btnCloseMergePdf"
        Me.btnCloseMergePdf.Size = New System.Drawing.Size(23, 22)
        Me.btnCloseMergePdf.Text = "Close PDF"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnFirstMerge
        '
        Me.btnFirstMerge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirstMerge.Image = Global.PdfSplitMerge.Resources.AppResources.double_left_16px
        Me.btnFirstMerge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFirstMerge.Name = "btnFirstMerge"
        Me.btnFirstMerge.Size = New System.Drawing.Size(23, 22)
        Me.btnFirstMerge.Text = "First Page"
        '
        'btnPrevMerge
        '
        Me.btnPrevMerge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevMerge.Image = Global.PdfSplitMerge.Resources.AppResources.back_16px
        Me.btnPrevMerge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrevMerge.Name = "btnPrevMerge"
        Me.btnPrevMerge.Size = New System.Drawing.Size(23, 22)
        Me.btnPrevMerge.Text = "Previous"
        '
        'txtPageStateMerge
        '
        Me.txtPageStateMerge.Name = "txtPageStateMerge"
        Me.txtPageStateMerge.ReadOnly = True
        Me.txtPageStateMerge.Size = New System.Drawing.Size(100, 25)
        Me.txtPageStateMerge.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNextMerge
        '
        Me.btnNextMerge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNextMerge.Image = Global.PdfSplitMerge.Resources.AppResources.forward_16px
        Me.btnNextMerge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNextMerge.Name = "btnNextMerge"
        Me.btnNextMerge.Size = New System.Drawing.Size(23, 22)
        Me.btnNextMerge.Text = "Next"
        '
        'btnLastMerge
        '
        Me.btnLastMerge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLastMerge.Image = Global.PdfSplitMerge.Resources.AppResources.double_right_16px
        Me.btnLastMerge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastMerge.Name = "btnLastMerge"
        Me.btnLastMerge.Size = New System.Drawing.Size(23, 22)
        Me.btnLastMerge.Text = "Last"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnMergeFrom
        '
        Me.btnMergeFrom.Image = Global.PdfSplitMerge.Resources.AppResources.skip_to_start_16px
        Me.btnMergeFrom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMergeFrom.Name = "btnMergeFrom"
        Me.btnMergeFrom.Size = New System.Drawing.Size(120, 22)
        Me.btnMergeFrom.Text = "Select Settings"
        '
        'btnMergeTo
        '
        Me.btnMergeTo.Image = Global.PdfSplitMerge.Resources.AppResources.end_16px
        Me.btnMergeTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMergeTo.Name = "btnMergeTo"
        Me.btnMergeTo.Size = New System.Drawing.Size(104, 22)
        Me.btnMergeTo.Text = "Page To Size"
        '
        'chkClear
        '
        Me.chkClear.Location = New System.Drawing.Point(2, 519)
        Me.chkClear.MenuManager = Me.BarManager1
        Me.chkClear.Name = "chkClear"
        Me.chkClear.Properties.Caption = "Clear All"
        Me.chkClear.Size = New System.Drawing.Size(294, 19)
        Me.chkClear.StyleController = Me.LayoutControl2
        Me.chkClear.TabIndex = 9
        Me.chkClear.TabStop = False
        '
        'chkSelectedList
        '
        Me.chkSelectedList.Location = New System.Drawing.Point(5, 311)
        Me.chkSelectedList.MenuManager = Me.BarManager1
        Me.chkSelectedList.Name = "chkSelectedList"
        Me.chkSelectedList.Properties.Caption = "Selected List"
        Me.chkSelectedList.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkSelectedList.Properties.RadioGroupIndex = 2
        Me.chkSelectedList.Size = New System.Drawing.Size(288, 20)
        Me.chkSelectedList.StyleController = Me.LayoutControl2
        Me.chkSelectedList.TabIndex = 9
        Me.chkSelectedList.TabStop = False
        '
        'chkNone
        '
        Me.chkNone.EditValue = True
        Me.chkNone.Location = New System.Drawing.Point(5, 263)
        Me.chkNone.MenuManager = Me.BarManager1
        Me.chkNone.Name = "chkNone"
        Me.chkNone.Properties.Caption = "Default Name & Format"
        Me.chkNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkNone.Properties.RadioGroupIndex = 2
        Me.chkNone.Size = New System.Drawing.Size(288, 20)
        Me.chkNone.StyleController = Me.LayoutControl2
        Me.chkNone.TabIndex = 9
        '
        'btnTop
        '
        Me.btnTop.Image = Global.PdfSplitMerge.Resources.AppResources.double_up_16px
        Me.btnTop.Location = New System.Drawing.Point(15, 490)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(26, 22)
        Me.btnTop.StyleController = Me.LayoutControl2
        Me.btnTop.TabIndex = 24
        '
        'btnDown
        '
        Me.btnDown.Image = Global.PdfSplitMerge.Resources.AppResources.expand_arrow_16px
        Me.btnDown.Location = New System.Drawing.Point(75, 490)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(26, 22)
        Me.btnDown.StyleController = Me.LayoutControl2
        Me.btnDown.TabIndex = 22
        '
        'btnUp
        '
        Me.btnUp.Image = Global.PdfSplitMerge.Resources.AppResources.collapse_arrow_16px
        Me.btnUp.Location = New System.Drawing.Point(45, 490)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(26, 22)
        Me.btnUp.StyleController = Me.LayoutControl2
        Me.btnUp.TabIndex = 23
        '
        'btnBottom
        '
        Me.btnBottom.Image = Global.PdfSplitMerge.Resources.AppResources.double_down_16px
        Me.btnBottom.Location = New System.Drawing.Point(105, 490)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(26, 22)
        Me.btnBottom.StyleController = Me.LayoutControl2
        Me.btnBottom.TabIndex = 21
        '
        'tlSplit
        '
        Me.tlSplit.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.TreeListColumn2, Me.TreeListColumn3, Me.TreeListColumn4, Me.TreeListColumn5, Me.TreeListColumn11, Me.TreeListColumn12, Me.TreeListColumn13})
        Me.tlSplit.ContextMenuStrip = Me.ContextMenuStrip1
        Me.tlSplit.Cursor = System.Windows.Forms.Cursors.Default
        Me.tlSplit.Location = New System.Drawing.Point(5, 361)
        Me.tlSplit.Name = "tlSplit"
        Me.tlSplit.OptionsView.ShowIndicator = False
        Me.tlSplit.OptionsView.ShowRoot = False
        Me.tlSplit.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rriSettingsState, Me.rriFileState})
        Me.tlSplit.Size = New System.Drawing.Size(288, 125)
        Me.tlSplit.TabIndex = 27
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "Name"
        Me.TreeListColumn1.FieldName = "Name"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.OptionsColumn.AllowEdit = False
        Me.TreeListColumn1.OptionsColumn.AllowFocus = False
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        Me.TreeListColumn1.Width = 154
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "Extension"
        Me.TreeListColumn2.FieldName = "Extension"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.OptionsColumn.AllowEdit = False
        Me.TreeListColumn2.OptionsColumn.AllowFocus = False
        Me.TreeListColumn2.Visible = True
        Me.TreeListColumn2.VisibleIndex = 1
        Me.TreeListColumn2.Width = 49
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "State"
        Me.TreeListColumn3.ColumnEdit = Me.rriFileState
        Me.TreeListColumn3.FieldName = "State"
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.OptionsColumn.AllowEdit = False
        Me.TreeListColumn3.OptionsColumn.AllowFocus = False
        Me.TreeListColumn3.Visible = True
        Me.TreeListColumn3.VisibleIndex = 2
        Me.TreeListColumn3.Width = 47
        '
        'rriFileState
        '
        Me.rriFileState.AutoHeight = False
        Me.rriFileState.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rriFileState.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rriFileState.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Default", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Apply", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Excluded", 2, 2)})
        Me.rriFileState.Name = "rriFileState"
        '
        'TreeListColumn4
        '
        Me.TreeListColumn4.Caption = "Settings.PageRanges"
        Me.TreeListColumn4.FieldName = "Settings.PageRanges"
        Me.TreeListColumn4.Name = "TreeListColumn4"
        '
        'TreeListColumn5
        '
        Me.TreeListColumn5.Caption = "Settings.PageNumbers"
        Me.TreeListColumn5.FieldName = "Settings.PageNumbers"
        Me.TreeListColumn5.Name = "TreeListColumn5"
        '
        'TreeListColumn11
        '
        Me.TreeListColumn11.Caption = "Settings.Name"
        Me.TreeListColumn11.FieldName = "Settings.Name"
        Me.TreeListColumn11.Name = "TreeListColumn11"
        '
        'TreeListColumn12
        '
        Me.TreeListColumn12.Caption = "Settings.Directory"
        Me.TreeListColumn12.FieldName = "Settings.Directory"
        Me.TreeListColumn12.Name = "TreeListColumn12"
        '
        'TreeListColumn13
        '
        Me.TreeListColumn13.Caption = "Settings.Format"
        Me.TreeListColumn13.FieldName = "Settings.Format"
        Me.TreeListColumn13.Name = "TreeListColumn13"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendToTopToolStripMenuItem, Me.SendUpToolStripMenuItem, Me.MoveDownToolStripMenuItem, Me.MoveLastToolStripMenuItem, Me.ToolStripMenuItem1, Me.RemoveToolStripMenuItem, Me.ClearListToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "TreeContextMenuStrip"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(174, 142)
        '
        'SendToTopToolStripMenuItem
        '
        Me.SendToTopToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.double_up_16px
        Me.SendToTopToolStripMenuItem.Name = "SendToTopToolStripMenuItem"
        Me.SendToTopToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SendToTopToolStripMenuItem.Text = "Send To Top"
        '
        'SendUpToolStripMenuItem
        '
        Me.SendUpToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.collapse_arrow_16px
        Me.SendUpToolStripMenuItem.Name = "SendUpToolStripMenuItem"
        Me.SendUpToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SendUpToolStripMenuItem.Text = "Move Up"
        '
        'MoveDownToolStripMenuItem
        '
        Me.MoveDownToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.expand_arrow_16px
        Me.MoveDownToolStripMenuItem.Name = "MoveDownToolStripMenuItem"
        Me.MoveDownToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.MoveDownToolStripMenuItem.Text = "Send Down to Next"
        '
        'MoveLastToolStripMenuItem
        '
        Me.MoveLastToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.double_down_16px
        Me.MoveLastToolStripMenuItem.Name = "MoveLastToolStripMenuItem"
        Me.MoveLastToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.MoveLastToolStripMenuItem.Text = "Send To Bottom"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(170, 6)
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.delete_16px
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RemoveToolStripMenuItem.Text = "Remove"
        '
        'ClearListToolStripMenuItem
        '
        Me.ClearListToolStripMenuItem.Image = Global.PdfSplitMerge.Resources.AppResources.delete_document_16px
        Me.ClearListToolStripMenuItem.Name = "ClearListToolStripMenuItem"
        Me.ClearListToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ClearListToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ClearListToolStripMenuItem.Text = "Clear List"
        '
        'rriSettingsState
        '
        Me.rriSettingsState.AutoHeight = False
        Me.rriSettingsState.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rriSettingsState.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rriSettingsState.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Default", False, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Apply", True, 1)})
        Me.rriSettingsState.Name = "rriSettingsState"
        '
        'ucMergeList
        '
        Me.ucMergeList.Location = New System.Drawing.Point(5, 56)
        Me.ucMergeList.Name = "ucMergeList"
        Me.ucMergeList.ShowCheck = True
        Me.ucMergeList.ShowSettings = False
        Me.ucMergeList.ShowState = False
        Me.ucMergeList.Size = New System.Drawing.Size(288, 177)
        Me.ucMergeList.TabIndex = 22
        '
        'btnRemoveItem
        '
        Me.btnRemoveItem.Location = New System.Drawing.Point(135, 490)
        Me.btnRemoveItem.Name = "btnRemoveItem"
        Me.btnRemoveItem.Size = New System.Drawing.Size(77, 22)
        Me.btnRemoveItem.StyleController = Me.LayoutControl2
        Me.btnRemoveItem.TabIndex = 21
        Me.btnRemoveItem.Text = "Remove"
        '
        'btnClearItems
        '
        Me.btnClearItems.Location = New System.Drawing.Point(216, 490)
        Me.btnClearItems.Name = "btnClearItems"
        Me.btnClearItems.Size = New System.Drawing.Size(77, 22)
        Me.btnClearItems.StyleController = Me.LayoutControl2
        Me.btnClearItems.TabIndex = 20
        Me.btnClearItems.Text = "Clear"
        '
        'txtMergeRange
        '
        Me.txtMergeRange.Location = New System.Drawing.Point(107, 335)
        Me.txtMergeRange.MenuManager = Me.BarManager1
        Me.txtMergeRange.Name = "txtMergeRange"
        Me.txtMergeRange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Auto Merge", 14, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtMergeRange.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "First Page", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "File", 14, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "Select Files As Merging", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Folder", 14, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtMergeRange.Properties.Buttons2"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Select Folder As Merging", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtMergeRange.Properties.Buttons3"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("txtMergeRange.Properties.Buttons4"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        Me.txtMergeRange.Size = New System.Drawing.Size(186, 22)
        Me.txtMergeRange.StyleController = Me.LayoutControl2
        Me.txtMergeRange.TabIndex = 18
        '
        'ProgressBarControl2
        '
        Me.ProgressBarControl2.Location = New System.Drawing.Point(2, 542)
        Me.ProgressBarControl2.MenuManager = Me.BarManager1
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Size = New System.Drawing.Size(294, 22)
        Me.ProgressBarControl2.StyleController = Me.LayoutControl2
        Me.ProgressBarControl2.TabIndex = 13
        '
        'btnMerge
        '
        Me.btnMerge.Location = New System.Drawing.Point(132, 568)
        Me.btnMerge.MinimumSize = New System.Drawing.Size(80, 22)
        Me.btnMerge.Name = "btnMerge"
        Me.btnMerge.Size = New System.Drawing.Size(80, 22)
        Me.btnMerge.StyleController = Me.LayoutControl2
        Me.btnMerge.TabIndex = 12
        Me.btnMerge.Text = "Merge"
        '
        'btnCloseMerge
        '
        Me.btnCloseMerge.Location = New System.Drawing.Point(216, 568)
        Me.btnCloseMerge.MinimumSize = New System.Drawing.Size(80, 22)
        Me.btnCloseMerge.Name = "btnCloseMerge"
        Me.btnCloseMerge.Size = New System.Drawing.Size(80, 22)
        Me.btnCloseMerge.StyleController = Me.LayoutControl2
        Me.btnCloseMerge.TabIndex = 11
        Me.btnCloseMerge.Text = "Close"
        '
        'pdfMergeView
        '
        Me.pdfMergeView.Location = New System.Drawing.Point(303, 85)
        Me.pdfMergeView.Name = "pdfMergeView"
        Me.pdfMergeView.Size = New System.Drawing.Size(532, 502)
        Me.pdfMergeView.TabIndex = 10
        '
        'chkCustomMerge
        '
        Me.chkCustomMerge.Location = New System.Drawing.Point(5, 335)
        Me.chkCustomMerge.MenuManager = Me.BarManager1
        Me.chkCustomMerge.Name = "chkCustomMerge"
        Me.chkCustomMerge.Properties.AutoHeight = False
        Me.chkCustomMerge.Properties.Caption = "Customer"
        Me.chkCustomMerge.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkCustomMerge.Properties.RadioGroupIndex = 2
        Me.chkCustomMerge.Size = New System.Drawing.Size(98, 22)
        Me.chkCustomMerge.StyleController = Me.LayoutControl2
        Me.chkCustomMerge.TabIndex = 9
        Me.chkCustomMerge.TabStop = False
        '
        'chkSimpleMerge
        '
        Me.chkSimpleMerge.Location = New System.Drawing.Point(5, 287)
        Me.chkSimpleMerge.MenuManager = Me.BarManager1
        Me.chkSimpleMerge.Name = "chkSimpleMerge"
        Me.chkSimpleMerge.Properties.Caption = "Auto-Merge PDF's"
        Me.chkSimpleMerge.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkSimpleMerge.Properties.RadioGroupIndex = 2
        Me.chkSimpleMerge.Size = New System.Drawing.Size(288, 20)
        Me.chkSimpleMerge.StyleController = Me.LayoutControl2
        Me.chkSimpleMerge.TabIndex = 6
        Me.chkSimpleMerge.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Size = New System.Drawing.Size(707, 27)
        Me.LabelControl2.StyleController = Me.LayoutControl2
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Step 01: Choose Setting Selector for Merging..."
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlItem19, Me.LayoutControlItem30, Me.EmptySpaceItem6, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.LayoutControlGroup10, Me.LayoutControlItem39, Me.LayoutControlGroup11, Me.LayoutControlItem43})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(840, 592)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(298, 207)
        Me.LayoutControlGroup4.Text = "On selected List"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.ucMergeList
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(292, 181)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.LabelControl2
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem2"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(711, 31)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.ProgressBarControl2
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 540)
        Me.LayoutControlItem30.MaxSize = New System.Drawing.Size(298, 26)
        Me.LayoutControlItem30.MinSize = New System.Drawing.Size(298, 26)
        Me.LayoutControlItem30.Name = "LayoutControlItem10"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(298, 26)
        Me.LayoutControlItem30.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 566)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(130, 26)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.btnCloseMerge
        Me.LayoutControlItem28.Location = New System.Drawing.Point(214, 566)
        Me.LayoutControlItem28.MaxSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem28.MinSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem28.Name = "LayoutControlItem8"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem28.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnMerge
        Me.LayoutControlItem29.Location = New System.Drawing.Point(130, 566)
        Me.LayoutControlItem29.MaxSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem29.MinSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem29.Name = "LayoutControlItem9"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem26, Me.EmptySpaceItem5, Me.LayoutControlItem36, Me.LayoutControlItem35, Me.LayoutControlItem33, Me.LayoutControlItem14, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem25, Me.LayoutControlItem34, Me.LayoutControlItem37})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 238)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup10.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(298, 279)
        Me.LayoutControlGroup10.Text = "Extension"
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.chkSimpleMerge
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem24.Name = "LayoutControlItem3"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(292, 24)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.chkCustomMerge
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem26.MaxSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem26.MinSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem26.Name = "LayoutControlItem6"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem26.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 227)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(10, 26)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.btnRemoveItem
        Me.LayoutControlItem36.Location = New System.Drawing.Point(130, 227)
        Me.LayoutControlItem36.MaxSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem36.MinSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem36.Name = "LayoutControlItem18"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem36.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.btnClearItems
        Me.LayoutControlItem35.Location = New System.Drawing.Point(211, 227)
        Me.LayoutControlItem35.MaxSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem35.MinSize = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem35.Name = "LayoutControlItem17"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(81, 26)
        Me.LayoutControlItem35.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.txtMergeRange
        Me.LayoutControlItem33.Location = New System.Drawing.Point(102, 72)
        Me.LayoutControlItem33.Name = "LayoutControlItem15"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(190, 26)
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tlSplit
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(292, 129)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnBottom
        Me.LayoutControlItem20.Location = New System.Drawing.Point(100, 227)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.btnDown
        Me.LayoutControlItem21.Location = New System.Drawing.Point(70, 227)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.btnUp
        Me.LayoutControlItem22.Location = New System.Drawing.Point(40, 227)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.btnTop
        Me.LayoutControlItem25.Location = New System.Drawing.Point(10, 227)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.chkNone
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem34.Name = "LayoutControlItem10"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(292, 24)
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextVisible = False
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.chkSelectedList
        Me.LayoutControlItem37.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem37.Name = "LayoutControlItem13"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(292, 24)
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.chkClear
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 517)
        Me.LayoutControlItem39.Name = "LayoutControlItem23"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(298, 23)
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem23, Me.LayoutControlItem40})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(298, 31)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup11.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(542, 561)
        Me.LayoutControlGroup11.Text = "Viewer"
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.pdfMergeView
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 29)
        Me.LayoutControlItem23.Name = "LayoutControlItem7"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(536, 506)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.ToolStrip1
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(536, 29)
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem40.TextVisible = False
        '
        'icImagesList
        '
        Me.icImagesList.ImageStream = CType(resources.GetObject("icImagesList.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.icImagesList.Images.SetKeyName(0, "folder-16.png")
        Me.icImagesList.Images.SetKeyName(1, "Select-All-16.png")
        Me.icImagesList.Images.SetKeyName(2, "unselected-16.png")
        '
        'mstLicense
        '
        Me.mstLicense.LicenseExtension = "lic"
        Me.mstLicense.SoftwareIcon = CType(resources.GetObject("mstLicense.SoftwareIcon"), System.Drawing.Icon)
        Me.mstLicense.SoftwareLogo = CType(resources.GetObject("mstLicense.SoftwareLogo"), System.Drawing.Image)
        '
        'btnGotoSplitMode
        '
        Me.btnGotoSplitMode.Location = New System.Drawing.Point(713, 2)
        Me.btnGotoSplitMode.Name = "btnGotoSplitMode"
        Me.btnGotoSplitMode.Size = New System.Drawing.Size(125, 27)
        Me.btnGotoSplitMode.StyleController = Me.LayoutControl2
        Me.btnGotoSplitMode.TabIndex = 22
        Me.btnGotoSplitMode.Text = "Go to Split Mode"
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.btnGotoSplitMode
        Me.LayoutControlItem43.Location = New System.Drawing.Point(711, 0)
        Me.LayoutControlItem43.MaxSize = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem43.MinSize = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem43.Name = "LayoutControlItem11"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(129, 31)
        Me.LayoutControlItem43.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextVisible = False
        '
        'frmMain
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 616)
        Me.Controls.Add(Me.nfMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDF Tool"
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nfMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nfMain.ResumeLayout(False)
        Me.npSplit.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkSinglePagePDF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.chkNotSet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPagesSplit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoFiles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEveyPage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npMerge.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.chkClear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSelectedList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlSplit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rriFileState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.rriSettingsState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMergeRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustomMerge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSimpleMerge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icImagesList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
