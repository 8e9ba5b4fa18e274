Imports System.IO
Imports DevExpress.XtraTreeList

Namespace BralaFen
    ''' <summary>
    ''' A list of PDF files: name, extension, state and settings of each, check boxes when ShowCheck
    ''' is set, and an Add button that picks files. The form reads the files in order, the checked
    ''' ones and the focused one, and hears when the focus moves.
    ''' </summary>
    Public Class ucPdfList

        Public Event FocusedFileChanged As EventHandler

        Public Property ShowCheck As Boolean
            Get
                Return tlFiles.OptionsView.ShowCheckBoxes
            End Get
            Set(value As Boolean)
                tlFiles.OptionsView.ShowCheckBoxes = value
            End Set
        End Property

        Public Property ShowState As Boolean
            Get
                Return colState.Visible
            End Get
            Set(value As Boolean)
                colState.Visible = value
            End Set
        End Property

        Public Property ShowSettings As Boolean
            Get
                Return colSettings.Visible
            End Get
            Set(value As Boolean)
                colSettings.Visible = value
            End Set
        End Property

        Public ReadOnly Property Files As List(Of String)
            Get
                Return tlFiles.Nodes.Select(Function(node) CStr(node.Tag)).ToList()
            End Get
        End Property

        Public ReadOnly Property CheckedFiles As List(Of String)
            Get
                Return tlFiles.Nodes.Where(Function(node) node.Checked).Select(Function(node) CStr(node.Tag)).ToList()
            End Get
        End Property

        ''' <summary>
        ''' Nothing while the list is empty.
        ''' </summary>
        Public ReadOnly Property FocusedFile As String
            Get
                Return If(tlFiles.FocusedNode Is Nothing, Nothing, CStr(tlFiles.FocusedNode.Tag))
            End Get
        End Property

        Public Sub AddFiles(paths As IEnumerable(Of String))
            For Each filePath In paths
                ' State 0 is "Default" in rriFileState, and False is "Default" in rriSettingsState.
                tlFiles.AppendNode(New Object() {Path.GetFileNameWithoutExtension(filePath), Path.GetExtension(filePath), 0, False}, Nothing, filePath)
            Next
        End Sub

        Private Sub AddOnClick(sender As Object, e As EventArgs) Handles btnAdd.Click
            If dlgOpen.ShowDialog(Me) = DialogResult.OK Then
                AddFiles(dlgOpen.FileNames)
            End If
        End Sub

        Private Sub OnFocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles tlFiles.FocusedNodeChanged
            RaiseEvent FocusedFileChanged(Me, EventArgs.Empty)
        End Sub

    End Class
End Namespace
