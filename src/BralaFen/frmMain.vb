Imports BralaFen.License
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports TelvaLin.Toolbox
Imports DevExpress.Utils
Imports PageAlignTool
Imports BralaFen.ucPdfList
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Frames

Namespace BralaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds Nothing, not an empty string, until it is assigned, so tests on it should treat both
    ''' the same.
    ''' </summary>
    Private _selectedFilePath As String

    ''' <summary>
    ''' Defaults to False like any Visual Basic Boolean field. Because it is Public, code outside
    ''' this form can also set it.
    ''' </summary>
    Public _Loading As Boolean

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As with every WithEvents field below, Handles clauses bind to whatever object the field
    ''' currently holds. Assigning a new instance moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    ''' <summary>
    ''' A DefaultLookAndFeel sets the skin used by every DevExpress control whose own LookAndFeel is
    ''' left at its default, so changing it restyles all such controls at once.
    ''' </summary>
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    ''' <summary>
    ''' A PopupMenu can only show links to items owned by the BarManager set as its Manager, so any
    ''' item it displays must belong to that manager.
    ''' </summary>
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' The BarManager owns every bar and bar item on this form. It raises a shared ItemClick for
    ''' all of them in addition to each item's own ItemClick, so one click can reach two handlers.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    ''' <summary>
    ''' A Bar is drawn inside one of the four dock controls declared below, which the BarManager
    ''' uses to place docked bars along the form's edges.
    ''' </summary>
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' A BarSubItem only opens a submenu; the actions belong to the items linked inside it, each of
    ''' which raises its own ItemClick.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' Each BarCheckItem keeps its own Checked value, so checking one does not clear the other
    ''' unless both share a nonzero GroupIndex or handler code unchecks the other.
    ''' </summary>
    Friend WithEvents btnSplitMode As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMergeMode As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' Each dock control is docked to one edge of the form, so the space that bars take inside it
    ''' is removed from the area left for the other docked and filled controls.
    ''' </summary>
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A BarButtonItem reacts through ItemClick, not Click. One item can appear through several
    ''' links, and every link raises the same item event.
    ''' </summary>
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A NavigationFrame shows only its SelectedPage. Hidden pages keep their child controls and
    ''' the values in them, so switching pages does not reset their state.
    ''' </summary>
    Friend WithEvents nfMain As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents npSplit As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npMerge As DevExpress.XtraBars.Navigation.NavigationPage
    ''' <summary>
    ''' A LayoutControl sizes and places each hosted control through the LayoutControlItem that
    ''' wraps it, so position and size are changed on the item rather than on the control itself.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' Each CheckEdit keeps its own Checked value. The boxes act as one exclusive set only when
    ''' their properties give them a shared RadioGroupIndex.
    ''' </summary>
    Friend WithEvents chkCustom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNoFiles As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEveyPage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A LayoutControlGroup holds items and nested groups, and moving an item from one group to
    ''' another changes where its control appears on screen.
    ''' </summary>
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' ProgressBarControl.Position is measured against its Properties.Minimum and Maximum, so a
    ''' running count has to be scaled to that range before it is shown.
    ''' </summary>
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnSplit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A PdfViewer shows one document at a time, and loading another document replaces the one
    ''' shown.
    ''' </summary>
    Friend WithEvents pdfSplitView As DevExpress.XtraPdfViewer.PdfViewer
    ''' <summary>
    ''' An EmptySpaceItem only fills space in the layout and hosts no control.
    ''' </summary>
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' SpinEdit.Value is a Decimal, so it needs an explicit conversion before it is used as a whole
    ''' file count.
    ''' </summary>
    Friend WithEvents txtFiles As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' The same Decimal conversion applies here before the value is used as a page count.
    ''' </summary>
    Friend WithEvents txtPages As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' Each LayoutControlItem can show a text label beside its control, and hiding the item hides
    ''' the label and the control together.
    ''' </summary>
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRemoveRange As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearRanges As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ListBoxControl.SelectedIndex is -1 when nothing is selected, so any use of it as an index
    ''' into Items needs that case handled first.
    ''' </summary>
    Friend WithEvents lstPagesSplit As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' A ButtonEdit raises ButtonClick for its embedded buttons separately from its edit events, so
    ''' text typed directly reaches handlers only through those edit events.
    ''' </summary>
    Friend WithEvents txtRange As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' LayoutControl2 arranges its own controls apart from LayoutControl1, and its items and groups
    ''' belong only to it.
    ''' </summary>
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnRemoveItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearItems As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' txtMergeRange is a separate editor from txtRange, so text entered in one never reaches the
    ''' other.
    ''' </summary>
    Friend WithEvents txtMergeRange As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' This progress bar has its own Minimum and Maximum, separate from ProgressBarControl1.
    ''' </summary>
    Friend WithEvents ProgressBarControl2 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnMerge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseMerge As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This viewer is a separate instance from pdfSplitView, so each one keeps its own document and
    ''' current page.
    ''' </summary>
    Friend WithEvents pdfMergeView As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents chkCustomMerge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSimpleMerge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A ButtonEdit's text is whatever the user types or code assigns, so a path held here is not
    ''' known to exist until it is checked.
    ''' </summary>
    Friend WithEvents txtPath As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' A ComboBoxEdit accepts typed text that is not in its Items unless its TextEditStyle blocks
    ''' editing, so its value can fall outside the listed choices.
    ''' </summary>
    Friend WithEvents txtFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtName As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' Images in this collection are looked up by position, so inserting or reordering images
    ''' changes which picture any index-based reference shows.
    ''' </summary>
    Friend WithEvents icImagesList As DevExpress.Utils.ImageCollection
    Friend WithEvents chkNotSet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ucSplitList and ucMergeList are two instances of the same ucPdfList type. Each keeps its own
    ''' state, so items added to one do not appear in the other.
    ''' </summary>
    Friend WithEvents ucSplitList As BralaFen.ucPdfList
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ucMergeList As BralaFen.ucPdfList
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A TreeList cell is read through a node and a column, so code that reads a node's value needs
    ''' the matching TreeListColumn object or its FieldName.
    ''' </summary>
    Friend WithEvents tlSplit As DevExpress.XtraTreeList.TreeList

    ''' <summary>
    ''' TreeListColumns are found by reference or FieldName, not by screen position. VisibleIndex
    ''' alone sets the display order, and a value of -1 hides the column.
    ''' </summary>
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' A repository item is an editor template that any number of tree list columns can share, so a
    ''' change to it affects every column that uses it.
    ''' </summary>
    Friend WithEvents rriFileState As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' A column whose FieldName matches no field in the data shows empty cells instead of raising
    ''' an error.
    ''' </summary>
    Friend WithEvents TreeListColumn4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn13 As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' A change to this shared editor template likewise reaches every column that uses it.
    ''' </summary>
    Friend WithEvents rriSettingsState As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each SimpleButton raises its own Click. A button and a context menu item act alike only when
    ''' handler code sends both to the same action.
    ''' </summary>
    Friend WithEvents btnBottom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnTop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkSelectedList As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkClear As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or shown from code, and each ToolStripMenuItem in it raises its own Click.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SendToTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveLastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider and raises no click of its own.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A bar item appears on screen only through a link placed in a bar, submenu or popup menu. An
    ''' item with no link stays in the manager but is never shown.
    ''' </summary>
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mstLicense As Licenser
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A ToolStrip lays out its items in order and, by default, moves any that do not fit into its
    ''' overflow button, so buttons can drop out of direct view when the strip is narrow.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnCloseMergePdf As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFirstMerge As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevMerge As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNextMerge As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ToolStripTextBox.Text is a plain string, so a page number typed here arrives unparsed and
    ''' may be empty, non-numeric or beyond the document's page count.
    ''' </summary>
    Friend WithEvents txtPageStateMerge As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnLastMerge As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMergeFrom As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMergeTo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A SkinBarSubItem fills itself with the available skins and applies the one the user picks.
    ''' That changes the look of every control that follows the default look and feel.
    ''' </summary>
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    ''' <summary>
    ''' ToolStrip2 is a separate strip from ToolStrip1, so its buttons have their own Enabled states
    ''' and their own handlers.
    ''' </summary>
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnReloadSplit As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A ToolStripButton raises Click only while it is Enabled, so disabling it is enough to block
    ''' its action.
    ''' </summary>
    Friend WithEvents btnCloseSplitPdf As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
End Namespace
