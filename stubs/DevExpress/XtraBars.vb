' Stand-in for DevExpress.XtraBars (not served here): the bar manager, its bars, items and dock
' controls only hold what the designer sets and show no menu. NavigationFrame shows its selected page.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    Public Enum BarCanDockStyle
        Top
    End Enum

    Public Enum BarDockStyle
        Top
    End Enum

    Public Class FormAssistant
        Inherits Component
    End Class

    Public Class BarItem
        Inherits Component

        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    Public Class SkinBarSubItem
        Inherits BarSubItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub

        ''' <summary>
        ''' Both arguments are ignored, so no bar or menu gets a link; DevExpress's LinkPersistInfo
        ''' records the item and where a group begins.
        ''' </summary>
        Public Sub New(item As BarItem, beginGroup As Boolean)
        End Sub
    End Class

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property CanDockStyle As BarCanDockStyle
        Public Property DockStyle As BarDockStyle
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowCustomization As Boolean
        Public Property AllowMoveBarOnToolbar As Boolean
        Public Property AllowQuickCustomization As Boolean
        Public Property AllowShowToolbarsPopup As Boolean
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Class NavigationPage
        Inherits Panel
    End Class

    ''' <summary>Shows only its selected page, filling the frame.</summary>
    Public Class NavigationFrame
        Inherits Panel
        Implements ISupportInitialize

        Private _selectedPage As NavigationPage

        ''' <summary>
        ''' Only held: pages switch here with no animation, whereas DevExpress's NavigationFrame can
        ''' animate the change.
        ''' </summary>
        Public Property AllowTransitionAnimation As DefaultBoolean
        Public ReadOnly Property Pages As New List(Of NavigationPage)

        Public Property SelectedPage As NavigationPage
            Get
                Return _selectedPage
            End Get
            Set(value As NavigationPage)
                _selectedPage = value
                For Each page In Pages
                    page.Dock = DockStyle.Fill
                    page.Visible = page Is value
                Next
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(_selectedPage)
            End Get
            Set(value As Integer)
                SelectedPage = Pages(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
