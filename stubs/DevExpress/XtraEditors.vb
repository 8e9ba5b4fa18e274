' Stand-in for DevExpress.XtraEditors (not served here): each editor is its Windows Forms kin, with
' the members the program's designer and code use. MenuManager and StyleController are only held.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        MiddleCenter
    End Enum

    Public Enum LabelAutoSizeMode
        Vertical
    End Enum

    Public Class XtraForm
        Inherits Form

        ''' <summary>
        ''' Only held: its Font is never applied to the form, unlike DevExpress's XtraForm.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Property StyleController As Object
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AutoSizeMode As LabelAutoSizeMode
        Public Property LineVisible As Boolean
        Public Property StyleController As Object
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Property StyleController As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Properties = New RepositoryItemProgressBar(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(position As Integer)
                Value = Math.Min(Maximum, Math.Max(Minimum, position))
            End Set
        End Property
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property MenuManager As Object
        Public Property StyleController As Object
    End Class

    ''' <summary>A check box; with CheckStyle Radio, checking it unchecks the others of its RadioGroupIndex in its container.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
            UseMnemonic = False
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property

        Private ReadOnly Property IsRadio As Boolean
            Get
                Return Properties.CheckStyle = CheckStyles.Radio
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If IsRadio AndAlso Checked Then Return
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso IsRadio AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of CheckEdit)()
                    If other IsNot Me AndAlso other.IsRadio AndAlso other.Properties.RadioGroupIndex = Properties.RadioGroupIndex Then
                        other.Checked = False
                    End If
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A text box whose Properties.Buttons stand at its right and raise ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextBox

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Properties = New RepositoryItemButtonEdit()
            AddHandler Properties.Buttons.Added, AddressOf AddButton
        End Sub

        Public ReadOnly Property Properties As RepositoryItemButtonEdit
        Public Property MenuManager As Object
        Public Property StyleController As Object

        ''' <summary>
        ''' The kind is ignored. An empty caption always shows "..." and a width of -1 or 0 gives 20
        ''' pixels, whereas DevExpress draws the kind's glyph, such as a drop-down arrow for Combo,
        ''' and sizes the button itself.
        ''' </summary>
        Private Sub AddButton(button As EditorButton)
            Dim shown As New Button With {
                .Dock = DockStyle.Right,
                .Text = If(button.Caption = "", "...", button.Caption),
                .Width = If(button.Width > 0, button.Width, 20),
                .Cursor = Cursors.Default}
            AddHandler shown.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
            ' Buttons are only ever added: removing one from Properties.Buttons leaves its shown
            ' button and the other buttons' Index unchanged, while DevExpress's editor updates
            ' both.
            Controls.Add(shown)
        End Sub
    End Class

    ''' <summary>A number box whose Value (a Decimal) stays between Properties.MinValue and MaxValue.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public Sub New()
            Properties = New RepositoryItemSpinEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Shadows Property Value As Decimal
            Get
                Return MyBase.Value
            End Get
            Set(value As Decimal)
                MyBase.Value = Math.Min(Maximum, Math.Max(Minimum, value))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = CDec(value)
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Combo
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Caption = ""
        End Sub

        ''' <summary>
        ''' Only caption and width are kept. Enabled, visible, isLeft, image, shortcut, tooltip and
        ''' tag are dropped, so each button shows enabled at the right, while DevExpress honours
        ''' them.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            Me.Caption = caption
            Me.Width = width
        End Sub

        Public ReadOnly Property Caption As String
        ''' <summary>The button's width; -1 lets the editor choose.</summary>
        Public ReadOnly Property Width As Integer = -1
        ''' <summary>The button's place in its collection.</summary>
        Public Property Index As Integer
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Public Event Added(button As EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each button In buttons
                Add(button)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            item.Index = index
            RaiseEvent Added(item)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ImageComboBoxItem
        ''' <summary>
        ''' imageIndex is dropped, unlike DevExpress's ImageComboBoxItem, which keeps it as
        ''' ImageIndex.
        ''' </summary>
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
        End Sub

        Public ReadOnly Property Description As String
        Public ReadOnly Property Value As Object
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private ReadOnly _owner As CheckEdit

        Public Sub New(owner As CheckEdit)
            _owner = owner
        End Sub

        Public Property Caption As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property CheckStyle As CheckStyles
        Public Property RadioGroupIndex As Integer = -1
    End Class

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Private ReadOnly _owner As SpinEdit

        Public Sub New(owner As SpinEdit)
            _owner = owner
        End Sub

        ''' <summary>
        ''' Only held: no edit mask formats or limits the input, whereas DevExpress applies EditMask
        ''' to the editor.
        ''' </summary>
        Public ReadOnly Property Mask As New MaskProperties

        Public Property MinValue As Decimal
            Get
                Return _owner.Minimum
            End Get
            Set(value As Decimal)
                _owner.Minimum = value
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return _owner.Maximum
            End Get
            Set(value As Decimal)
                _owner.Maximum = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private ReadOnly _owner As ComboBoxEdit

        Public Sub New(owner As ComboBoxEdit)
            _owner = owner
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _owner.Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private ReadOnly _owner As ProgressBarControl

        Public Sub New(owner As ProgressBarControl)
            _owner = owner
        End Sub

        Public Property Maximum As Integer
            Get
                Return _owner.Maximum
            End Get
            Set(value As Integer)
                _owner.Maximum = value
            End Set
        End Property
    End Class

    ''' <summary>An editor template: a cell that uses it shows the Description of the item whose Value it holds.</summary>
    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit

        Public Property GlyphAlignment As HorzAlignment
        Public ReadOnly Property Items As New List(Of ImageComboBoxItem)
    End Class
End Namespace
