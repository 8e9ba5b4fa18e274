' Stand-in for DevExpress.XtraLayout (not served here): a LayoutControl is a panel that shows its
' controls where the designer put them and hides the controls of its HiddenItems; the layout items
' and groups only hold what the designer sets.
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout
    Public Enum SizeConstraintsType
        [Default]
        Custom
    End Enum

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Public Property AllowCustomization As Boolean
        Public Property Root As LayoutControlGroup
        Public ReadOnly Property HiddenItems As New List(Of BaseLayoutItem)
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each item In HiddenItems.OfType(Of LayoutControlItem)()
                If item.Control IsNot Nothing Then item.Control.Visible = False
            Next
        End Sub
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        ''' <summary>
        ''' MaxSize, MinSize and SizeConstraintsType are only stored in this stub, while DevExpress
        ''' applies Custom constraints when it sizes the item.
        ''' </summary>
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        Public Property AllowHotTrack As Boolean
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property AppearanceGroup As New AppearanceObject
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property Padding As Utils.Padding
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
    End Class
End Namespace

Namespace DevExpress.XtraLayout.Utils
    Public Class Padding
        ''' <summary>
        ''' The four values are dropped in this stub, unlike DevExpress, whose Padding keeps them as
        ''' its Left, Right, Top and Bottom.
        ''' </summary>
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
        End Sub
    End Class
End Namespace
