Namespace BralaFen
    Partial Class frmMain
        Inherits DevExpress.XtraEditors.XtraForm

        Friend WithEvents btnFirstSplit As System.Windows.Forms.ToolStripButton
        Friend WithEvents btnPrevSplit As System.Windows.Forms.ToolStripButton
        Friend WithEvents txtPageStatusSplit As System.Windows.Forms.ToolStripTextBox
        Friend WithEvents btnNextSplit As System.Windows.Forms.ToolStripButton
        Friend WithEvents btnLastSplit As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents btnSplitFrom As System.Windows.Forms.ToolStripButton
        Friend WithEvents btnSplitTo As System.Windows.Forms.ToolStripButton
        Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
        Friend WithEvents chkSinglePagePDF As DevExpress.XtraEditors.CheckEdit
        Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
        Friend WithEvents btnGotoSplitMode As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents btnGotoMerge As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
        Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    End Class
End Namespace
