' Stand-in for the DevExpress namespace DevExpress.XtraEditors.Repository: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Enum CalendarView
        [Vista]
    End Enum

    ' The editor that shows a repository item's settings; told when they change.
    Friend Interface IPropertiesOwner
        Sub PropertiesChanged()
    End Interface

    ' The settings of an editor, kept apart from it so that grids can share them.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Friend Owner As IPropertiesOwner
        Private _readOnly As Boolean

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property AccessibleDescription As String
        Public ReadOnly Property Appearance As AppearanceObject

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' Setting BorderStyle does not call OnChanged, so an owning editor is not told. The same
        ''' holds for the other auto-properties. In DevExpress, changing these settings raises the
        ''' item's change notification.
        ''' </summary>
        Public Property BorderStyle As BorderStyles = BorderStyles.Default

        Protected Sub OnChanged()
            If Owner IsNot Nothing Then Owner.PropertiesChanged()
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            OnChanged()
        End Sub

        ''' <summary>
        ''' BeginInit is empty here, so changes made between BeginInit and EndInit still reach the
        ''' owner at once. DevExpress holds such notifications back until EndInit.
        ''' </summary>
        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _casing As CharacterCasing
        Private _passwordChar As Char
        Private _useSystemPasswordChar As Boolean

        Public Sub New()
            AppearanceFocused = New AppearanceObject
            AppearanceReadOnly = New AppearanceObject
            AppearanceDisabled = New AppearanceObject
            Mask = New MaskProperties
            MaskSettings = New MaskSettings(Mask)
            DisplayFormat = New FormatInfo
            EditFormat = New FormatInfo
        End Sub

        Public ReadOnly Property AppearanceFocused As AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As AppearanceObject
        Public ReadOnly Property AppearanceDisabled As AppearanceObject
        Public ReadOnly Property Mask As MaskProperties
        Public ReadOnly Property MaskSettings As MaskSettings
        Public ReadOnly Property DisplayFormat As FormatInfo
        Public ReadOnly Property EditFormat As FormatInfo
        Public Property Padding As Padding
        Public Property NullText As String = ""
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value
                OnChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property TextEditStyle As TextEditStyles
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Property ShowDropDown As ShowDropDown
        Public Property ImmediatePopup As Boolean
        Public Property PopupSizeable As Boolean
        Public Property PopupResizeMode As ResizeMode
        Public Property PopupFormMinSize As Size
        Public Property ValidateOnEnterKey As Boolean
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase

        Public Property Precision As Integer = 6
        Public Property ShowCloseButton As Boolean
        Public Event Leave As EventHandler

        ' For a grid whose cell editor this item is: the editor was left.
        Friend Sub OnLeave(e As EventArgs)
            RaiseEvent Leave(Me, e)
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property IsFloatValue As Boolean = True
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Public Property MinValue As Date
        Public Property NullDate As Object
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property CalendarView As CalendarView
        Public Property VistaDisplayMode As DefaultBoolean
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Property CloseUpKey As KeyShortcut
        Public Property PopupBorderStyle As PopupBorderStyles
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase

        Public Property StoreColorAsInteger As Boolean
    End Class

    ' The items of a combo box; the editor that shows them is told when they change.
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Friend Changed As Action

        Public Sub AddRange(items As Object())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Public Sub New()
            Items = New ComboBoxItemCollection With {.Changed = AddressOf OnChanged}
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
    End Class

    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox

        Public Property AllowRemoveMRUItems As Boolean = True
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ComboBoxItemCollection

        Public Overloads Sub AddRange(items As ImageComboBoxItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemPopupBase

        Public Sub New()
            Items = New ImageComboBoxItemCollection With {.Changed = AddressOf OnChanged}
        End Sub

        Public ReadOnly Property Items As ImageComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property SmallImages As Object
    End Class

    ' Look-up settings: the rows of DataSource, shown by DisplayMember, valued by ValueMember.
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property ShowFooter As Boolean = True

        ' The rows of the data source as a view (DataTable, DataView or anything listed).
        Friend Function Rows() As IList
            Dim t = TryCast(_dataSource, DataTable)
            If t IsNot Nothing Then Return t.DefaultView
            Dim ls = TryCast(_dataSource, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Return TryCast(_dataSource, IList)
        End Function

        Friend Shared Function FieldOf(row As Object, field As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(field) Then Return row
            Dim rv = TryCast(row, DataRowView)
            If rv IsNot Nothing Then Return If(rv.Row.Table.Columns.Contains(field), rv(field), Nothing)
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function

        ' The row whose ValueMember equals the value, or Nothing.
        Friend Function RowByValue(value As Object) As Object
            Dim rs = Rows()
            If rs Is Nothing OrElse value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            For Each r In rs
                If SameValue(FieldOf(r, _valueMember), value) Then Return r
            Next
            Return Nothing
        End Function

        Friend Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(a.ToString(), b.ToString())
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode
        Public Property PopupWidth As Integer
        Public Property PopupWidthMode As PopupWidthMode

        Public Function GetKeyValueByDisplayText(displayText As String) As Object
            Dim rs = Rows()
            If rs Is Nothing Then Return Nothing
            For Each r In rs
                Dim d = FieldOf(r, DisplayMember)
                If d IsNot Nothing AndAlso String.Equals(d.ToString(), displayText) Then Return FieldOf(r, ValueMember)
            Next
            Return Nothing
        End Function
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
        Public Property PopupView As DevExpress.XtraGrid.Views.Grid.GridView
        Public Property PopupFormSize As Size
        Public Property PopupFilterMode As PopupFilterMode

        Public Function GetRowByKeyValue(keyValue As Object) As Object
            Return RowByValue(keyValue)
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property

        Public Property CheckStyle As CheckStyles
        Public Property RadioGroupIndex As Integer = -1
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property FullFocusRect As Boolean
        Public Property DisplayValueChecked As String
        Public Property DisplayValueUnchecked As String
        Public Property DisplayValueGrayed As String
        Public ReadOnly Property ImageOptions As New CheckEditImageOptions
    End Class

    Public Class CheckEditImageOptions
        Public Property ImageChecked As Image
        Public Property ImageUnchecked As Image
        Public Property ImageGrayed As Image
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)

        Friend Changed As Action

        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            item.Changed = Changed
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private _columns As Integer

        Public Sub New()
            Items = New RadioGroupItemCollection With {.Changed = AddressOf OnChanged}
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection

        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(value As Integer)
                _columns = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                OnChanged()
            End Set
        End Property

        Public Property ShowMenu As Boolean = True
        Public Property NullText As String
        Public Property AllowFocused As Boolean = True
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Property [Step] As Integer = 10
        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressViewStyle As ProgressViewStyle
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    Public Class TrackBarLabel
        Public Property Label As String
        Public Property Value As Integer
    End Class

    Public Class TrackBarLabelCollection
        Inherits System.Collections.ObjectModel.Collection(Of TrackBarLabel)

        Public Sub AddRange(labels As TrackBarLabel())
            For Each l In labels
                Add(l)
            Next
        End Sub
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Public Sub New()
            LabelAppearance = New AppearanceObject
        End Sub

        Public ReadOnly Property LabelAppearance As AppearanceObject
        Public ReadOnly Property Labels As New TrackBarLabelCollection
        Public Property LargeChange As Integer = 5
        Public Property SmallChange As Integer = 1
        Public Property Maximum As Integer = 10
        Public Property TickFrequency As Integer = 1
        Public Property ShowLabels As Boolean
        Public Property ShowValueToolTip As Boolean
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem

        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
    End Class

End Namespace
