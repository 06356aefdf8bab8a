' Stand-in for DevExpress (DevExpress.XtraEditors and its Controls, Repository and Mask parts): the
' editors NCov uses, each built on the nearest System.Windows.Forms control.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, allowHtmlText As DefaultBoolean) As DialogResult
            ' allowHtmlText is ignored and a plain MessageBox is shown, so HTML tags in text
            ' appear as written; the DevExpress XtraMessageBox draws its own skinned dialog and
            ' renders such tags when allowHtmlText is True.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Enum ImageAlignToText
        None
        LeftCenter
    End Enum

    ''' <summary>
    ''' A label that sizes itself to its text unless AutoSizeMode is None.
    ''' </summary>
    Public Class LabelControl
        Inherits Label

        Private autoSizeModeValue As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return autoSizeModeValue
            End Get
            Set(value As LabelAutoSizeMode)
                autoSizeModeValue = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property

        Public Property ImageAlignToText As ImageAlignToText
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' This is only stored, so the button still takes the focus when clicked or tabbed to; in
        ''' DevExpress, False keeps the focus away from the button.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Shows a picture; EditValue is the picture.
    ''' </summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                ' Anything but an Image, such as a byte array, clears the picture here; the
                ' DevExpress PictureEdit also takes image bytes as its EditValue.
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An editor made of one inner Windows Forms control that fills it; Text is the inner control's.
    ''' </summary>
    Public MustInherit Class BaseEdit
        Inherits Panel

        Protected ReadOnly Editor As Control

        Protected Sub New(editor As Control)
            Me.Editor = editor
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Editor.Text
            End Get
            Set(value As String)
                Editor.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Here EditValue keeps no object of its own and is the text. Setting 5 reads back as the
        ''' string "5", and Nothing reads back as an empty string, whereas DevExpress keeps the
        ''' value that was set.
        ''' </summary>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, String.Empty, value.ToString())
            End Set
        End Property

        Public Property MenuManager As Object
    End Class

    ''' <summary>
    ''' A text box with the buttons of Properties.Buttons at its right; a click raises ButtonClick.
    ''' </summary>
    Public Class ButtonEdit
        Inherits BaseEdit

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            MyBase.New(New TextBox)
            Properties = New RepositoryItemButtonEdit(Me)
            AddHandler Properties.Buttons.Added, AddressOf AddButton
        End Sub

        Public ReadOnly Property Properties As RepositoryItemButtonEdit

        Private Sub AddButton(button As EditorButton)
            Dim glyph As String
            Select Case button.Kind
                Case ButtonPredefines.Delete
                    glyph = "×"
                Case ButtonPredefines.Combo
                    glyph = "▼"
                Case Else
                    glyph = "…"
            End Select
            Dim glyphButton As New Button With {.Text = glyph, .Dock = DockStyle.Right, .Width = 26, .TabStop = False}
            AddHandler glyphButton.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
            Controls.Add(glyphButton)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits BaseEdit

        Public Sub New()
            MyBase.New(New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical})
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemMemoEdit
    End Class

    ''' <summary>
    ''' A date picker. EditValue is the date (Nothing when none is set), Text the date written with
    ''' Properties.DisplayFormat, and Properties.MinValue and MaxValue bound the days it offers.
    ''' </summary>
    Public Class DateEdit
        Inherits BaseEdit

        Private hasValue As Boolean

        Public Sub New()
            MyBase.New(New DateTimePicker With {.Format = DateTimePickerFormat.Custom})
            Properties = New RepositoryItemDateEdit(Picker)
            AddHandler Picker.ValueChanged, Sub() hasValue = True
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit

        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return CType(Editor, DateTimePicker)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                If Not hasValue Then Return Nothing
                Return Picker.Value
            End Get
            Set(value As Object)
                If value IsNot Nothing Then Picker.Value = CDate(value)
                hasValue = value IsNot Nothing
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If Not hasValue Then Return String.Empty
                Return Picker.Value.ToString(Properties.DisplayFormat.FormatString)
            End Get
            Set(value As String)
                ' The text is read with Date.Parse in the current culture, not through
                ' Properties.EditFormat or Mask, which are only stored here; text that does not
                ' parse throws FormatException.
                EditValue = If(String.IsNullOrEmpty(value), Nothing, CObj(Date.Parse(value)))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A drop-down list of Properties.Items; EditValue is the chosen item's value.
    ''' </summary>
    Public Class ImageComboBoxEdit
        Inherits BaseEdit

        Private pendingValue As Object

        Public Sub New()
            MyBase.New(New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList})
            Properties = New RepositoryItemImageComboBox(Combo)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemImageComboBox

        Private ReadOnly Property Combo As ComboBox
            Get
                Return CType(Editor, ComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(value As Integer)
                Combo.SelectedIndex = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Dim item As ImageComboBoxItem = TryCast(Combo.SelectedItem, ImageComboBoxItem)
                Return If(item Is Nothing, pendingValue, item.Value)
            End Get
            Set(value As Object)
                pendingValue = value
                Combo.SelectedItem = Combo.Items.Cast(Of ImageComboBoxItem).FirstOrDefault(Function(item) Equals(item.Value, value))
            End Set
        End Property
    End Class

    Public Class ImageComboBoxItem
        ''' <summary>
        ''' imageIndex is dropped, so no item shows an image; DevExpress keeps it as the item's
        ''' ImageIndex.
        ''' </summary>
        Public Sub New(description As Object, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
        End Sub

        Public ReadOnly Property Description As Object
        Public ReadOnly Property Value As Object

        Public Overrides Function ToString() As String
            Return If(Description Is Nothing, String.Empty, Description.ToString())
        End Function
    End Class

    ''' <summary>
    ''' The items of an image combo, kept in its drop-down list.
    ''' </summary>
    Public Class ImageComboBoxItemCollection
        Private ReadOnly list As ComboBox

        Friend Sub New(list As ComboBox)
            Me.list = list
        End Sub

        Public Sub Clear()
            list.Items.Clear()
        End Sub

        Public Sub Add(description As Object, value As Object, imageIndex As Integer)
            list.Items.Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Delete
        Ellipsis
        Combo
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    ''' <summary>
    ''' The buttons of an editor; Added tells the editor of each new one.
    ''' </summary>
    Public Class EditorButtonCollection
        Inherits RangeCollection(Of EditorButton)

        Public Event Added As Action(Of EditorButton)

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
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

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Class MaskProperties
        Public Property EditMask As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' An editor's settings. Where they belong to a control, its font and text colour follow
    ''' Appearance; the rest is only stored.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Friend Sub New(owner As Control)
            Appearance = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public Property AllowFocused As Boolean = True
        Public Property AutoHeight As Boolean = True
        Public Property Name As String
        Public Property [ReadOnly] As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private ReadOnly box As PictureBox
        Private sizeModeValue As PictureSizeMode

        Friend Sub New(box As PictureBox)
            MyBase.New(box)
            Me.box = box
        End Sub

        Public Property BorderStyle As BorderStyles
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowMenu As Boolean = True

        Public Property SizeMode As PictureSizeMode
            Get
                Return sizeModeValue
            End Get
            Set(value As PictureSizeMode)
                sizeModeValue = value
                Select Case value
                    Case PictureSizeMode.Stretch
                        box.SizeMode = PictureBoxSizeMode.StretchImage
                    Case PictureSizeMode.Zoom
                        box.SizeMode = PictureBoxSizeMode.Zoom
                    Case Else
                        box.SizeMode = PictureBoxSizeMode.Normal
                End Select
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public Sub New()
        End Sub

        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Private ReadOnly picker As DateTimePicker
        Private minValueValue As Date
        Private maxValueValue As Date

        Friend Sub New(picker As DateTimePicker)
            MyBase.New(picker.Parent)
            Me.picker = picker
            AddHandler DisplayFormat.Changed, Sub() picker.CustomFormat = DisplayFormat.FormatString
        End Sub

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
        Public Property AllowNullInput As DefaultBoolean
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property ShowToday As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property TextEditStyle As TextEditStyles

        Public Property MinValue As Date
            Get
                Return minValueValue
            End Get
            Set(value As Date)
                minValueValue = value
                ' DateTimePicker throws ArgumentOutOfRangeException for a day before
                ' DateTimePicker.MinimumDateTime, so Date.MinValue cannot be set as MinValue here
                ' as it can in DevExpress.
                picker.MinDate = value.Date
            End Set
        End Property

        ''' <summary>
        ''' The last day offered; the whole of that day can be picked.
        ''' </summary>
        Public Property MaxValue As Date
            Get
                Return maxValueValue
            End Get
            Set(value As Date)
                maxValueValue = value
                ' For the last day Date allows, AddDays(1) overflows and throws. A result after
                ' DateTimePicker.MaximumDateTime, or before the picker's MinDate, throws
                ' ArgumentOutOfRangeException too.
                picker.MaxDate = value.Date.AddDays(1).AddTicks(-1)
            End Set
        End Property
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit

        Friend Sub New(list As ComboBox)
            MyBase.New(list.Parent)
            Items = New ImageComboBoxItemCollection(list)
        End Sub

        Public ReadOnly Property Items As ImageComboBoxItemCollection
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property DropDownItemHeight As Integer
    End Class

End Namespace
