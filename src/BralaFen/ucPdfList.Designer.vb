Namespace BralaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPdfList
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlFiles = New DevExpress.XtraTreeList.TreeList()
        Me.colName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExtension = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colState = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.rriFileState = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colSettings = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.rriSettingsState = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        CType(Me.tlFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rriFileState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rriSettingsState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlFiles
        '
        Me.tlFiles.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colName, Me.colExtension, Me.colState, Me.colSettings})
        Me.tlFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlFiles.Name = "tlFiles"
        Me.tlFiles.OptionsView.ShowIndicator = False
        Me.tlFiles.OptionsView.ShowRoot = False
        Me.tlFiles.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rriFileState, Me.rriSettingsState})
        Me.tlFiles.TabIndex = 0
        '
        'colName
        '
        Me.colName.Caption = "Name"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colName.Width = 120
        '
        'colExtension
        '
        Me.colExtension.Caption = "Extension"
        Me.colExtension.FieldName = "Extension"
        Me.colExtension.Name = "colExtension"
        Me.colExtension.OptionsColumn.AllowEdit = False
        Me.colExtension.Visible = True
        Me.colExtension.VisibleIndex = 1
        Me.colExtension.Width = 60
        '
        'colState
        '
        Me.colState.Caption = "State"
        Me.colState.ColumnEdit = Me.rriFileState
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 2
        Me.colState.Width = 50
        '
        'rriFileState
        '
        Me.rriFileState.AutoHeight = False
        Me.rriFileState.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Default", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Apply", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Excluded", 2, 2)})
        Me.rriFileState.Name = "rriFileState"
        '
        'colSettings
        '
        Me.colSettings.Caption = "Settings"
        Me.colSettings.ColumnEdit = Me.rriSettingsState
        Me.colSettings.FieldName = "Settings"
        Me.colSettings.Name = "colSettings"
        Me.colSettings.Visible = True
        Me.colSettings.VisibleIndex = 3
        Me.colSettings.Width = 50
        '
        'rriSettingsState
        '
        Me.rriSettingsState.AutoHeight = False
        Me.rriSettingsState.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Default", False, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Apply", True, 1)})
        Me.rriSettingsState.Name = "rriSettingsState"
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(280, 23)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add"
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "PDF files (*.pdf)|*.pdf"
        Me.dlgOpen.Multiselect = True
        '
        'ucPdfList
        '
        Me.Controls.Add(Me.tlFiles)
        Me.Controls.Add(Me.btnAdd)
        Me.Name = "ucPdfList"
        Me.Size = New System.Drawing.Size(280, 129)
        CType(Me.tlFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rriFileState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rriSettingsState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlFiles As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExtension As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colState As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents rriFileState As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colSettings As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents rriSettingsState As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog

End Class
End Namespace
