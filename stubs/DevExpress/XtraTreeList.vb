' Stand-in for DevExpress.XtraTreeList (not served here): a flat list shown in a Windows Forms
' ListView. It shows its visible columns and rows, a cell edited by an image combo shows the
' description of its value, rows may carry check boxes, and one row is focused.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList
    Public Class TreeListOptionsView
        Private ReadOnly _owner As TreeList
        Private _showCheckBoxes As Boolean

        Friend Sub New(owner As TreeList)
            _owner = owner
        End Sub

        ''' <summary>
        ''' ShowIndicator and ShowRoot are only stored in this stub, while DevExpress hides the row
        ''' indicator and the root lines when they are False.
        ''' </summary>
        Public Property ShowIndicator As Boolean = True
        Public Property ShowRoot As Boolean = True

        Public Property ShowCheckBoxes As Boolean
            Get
                Return _showCheckBoxes
            End Get
            Set(value As Boolean)
                _showCheckBoxes = value
                _owner.RefreshView()
            End Set
        End Property
    End Class

    Public Class TreeListColumnCollection
        Inherits Collection(Of TreeListColumn)

        Private ReadOnly _owner As TreeList

        Friend Sub New(owner As TreeList)
            _owner = owner
        End Sub

        Public Sub AddRange(columns As TreeListColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TreeListColumn)
            MyBase.InsertItem(index, item)
            item.TreeList = _owner
            _owner.RefreshView()
        End Sub
    End Class

    ''' <summary>
    ''' These arguments carry nothing in this stub, unlike DevExpress, whose
    ''' FocusedNodeChangedEventArgs give the new Node and the OldNode.
    ''' </summary>
    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _view As New ListView With {
            .Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False}
        Private _focusedNode As TreeListNode
        Private _refreshing As Boolean

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            OptionsView = New TreeListOptionsView(Me)
            Controls.Add(_view)
            AddHandler _view.ItemChecked, AddressOf OnItemChecked
            AddHandler _view.SelectedIndexChanged, AddressOf OnSelectedIndexChanged
        End Sub

        Public ReadOnly Property Columns As TreeListColumnCollection
        Public ReadOnly Property OptionsView As TreeListOptionsView
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property Nodes As New List(Of TreeListNode)

        Public Property FocusedNode As TreeListNode
            Get
                Return _focusedNode
            End Get
            Set(value As TreeListNode)
                If value Is _focusedNode Then Return
                _focusedNode = value
                If value IsNot Nothing AndAlso value.Item IsNot Nothing AndAlso Not value.Item.Selected Then
                    _refreshing = True
                    value.Item.Selected = True
                    _refreshing = False
                End If
                RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs())
            End Set
        End Property

        ''' <summary>Adds a row whose values stand in the order of Columns; the first row of an empty list takes the focus.</summary>
        Public Function AppendNode(nodeData As Object, parentNode As TreeListNode, tag As Object) As TreeListNode
            ' parentNode is ignored here, so every node becomes a top-level row, whereas the
            ' DevExpress TreeList adds the node as a child of parentNode when one is given.
            Dim node As New TreeListNode(Me, CType(nodeData, Object())) With {.Tag = tag}
            Nodes.Add(node)
            RefreshView()
            If _focusedNode Is Nothing Then FocusedNode = node
            Return node
        End Function

        Friend Sub RefreshView()
            _refreshing = True
            _view.BeginUpdate()
            _view.Items.Clear()
            _view.Columns.Clear()
            _view.CheckBoxes = OptionsView.ShowCheckBoxes
            Dim shown = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            For Each column In shown
                _view.Columns.Add(column.Caption, column.Width)
            Next
            For Each node In Nodes
                Dim cells = shown.Select(Function(c) c.DisplayText(node.GetValue(c))).ToArray()
                node.Item = New ListViewItem(If(cells.Length = 0, {""}, cells)) With {.Checked = node.Checked, .Tag = node}
                _view.Items.Add(node.Item)
                node.Item.Selected = node Is _focusedNode
            Next
            _view.EndUpdate()
            _refreshing = False
        End Sub

        Private Sub OnItemChecked(sender As Object, e As ItemCheckedEventArgs)
            If Not _refreshing Then CType(e.Item.Tag, TreeListNode).Checked = e.Item.Checked
        End Sub

        Private Sub OnSelectedIndexChanged(sender As Object, e As EventArgs)
            If Not _refreshing AndAlso _view.SelectedItems.Count > 0 Then FocusedNode = CType(_view.SelectedItems(0).Tag, TreeListNode)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        Private ReadOnly _owner As TreeList
        Private ReadOnly _values As Object()
        Private _checked As Boolean

        Friend Sub New(owner As TreeList, values As Object())
            _owner = owner
            _values = values
        End Sub

        Friend Property Item As ListViewItem
        Public Property Tag As Object

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                If Item IsNot Nothing AndAlso Item.Checked <> value Then Item.Checked = value
            End Set
        End Property

        Public Function GetValue(column As TreeListColumn) As Object
            Dim index = _owner.Columns.IndexOf(column)
            Return If(index >= 0 AndAlso index < _values.Length, _values(index), Nothing)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListOptionsColumn
        ''' <summary>
        ''' AllowEdit and AllowFocus have no effect in this stub, whose ListView has no in-place
        ''' editors, while DevExpress uses them to keep a column from being edited or focused.
        ''' </summary>
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
    End Class

    Public Class TreeListColumn
        Inherits Component

        Private _visible As Boolean

        Friend Property TreeList As TreeList
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        ''' <summary>
        ''' Here VisibleIndex only orders the visible columns and does not refresh the view, whereas
        ''' in DevExpress a VisibleIndex of -1 hides the column and a non-negative one shows it.
        ''' </summary>
        Public Property VisibleIndex As Integer
        Public Property Width As Integer = 75
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If TreeList IsNot Nothing Then TreeList.RefreshView()
            End Set
        End Property

        Friend Function DisplayText(value As Object) As String
            Dim imageCombo = TryCast(ColumnEdit, RepositoryItemImageComboBox)
            Dim item = If(imageCombo Is Nothing, Nothing, imageCombo.Items.FirstOrDefault(Function(i) Equals(i.Value, value)))
            Return If(item Is Nothing, If(value Is Nothing, "", value.ToString()), item.Description)
        End Function
    End Class
End Namespace
