' Stand-in for DevExpress.Utils and DevExpress.LookAndFeel (not served here): inert holders of what
' the designer sets. Nothing here draws or changes the look of a control.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
    End Enum

    Public Enum Locations
        Left
        Top
    End Enum

    Public Enum HorzAlignment
        Center
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
    End Class

    ''' <summary>
    ''' The key is dropped; DevExpress's KeyShortcut keeps it as its Key.
    ''' </summary>
    Public Class KeyShortcut
        Public Sub New(key As Keys)
        End Sub
    End Class

    Public Class ImageCollectionStreamer
    End Class

    ''' <summary>
    ''' Only names by index are kept and no image is ever loaded, unlike DevExpress's
    ''' ImageCollection, which holds the images read from ImageStream.
    ''' </summary>
    Public Class ImageKeys
        Private ReadOnly _keys As New Dictionary(Of Integer, String)

        Public Sub SetKeyName(index As Integer, name As String)
            _keys(index) = name
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As New ImageKeys

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class
End Namespace
