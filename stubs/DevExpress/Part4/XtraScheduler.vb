' Stand-in for the DevExpress namespace DevExpress.XtraScheduler: only the types and members that LineWin uses, on Windows Forms.
' SchedulerControl draws a plain timeline: one row per resource of its storage, one column per day
' from Start, the storage's appointments as boxes. Clicks select, a double click or the menu's
' open item raises EditAppointmentFormShowing, a right click raises PopupMenuShowing.
Imports System.Xml.Linq

Namespace DevExpress.XtraScheduler

    Public Enum AllowDisplayAppointmentForm
        [Never]
    End Enum

    Public Enum AppointmentSnapToCellsMode
        [Never]
    End Enum

    Public Enum AppointmentTimeVisibility
        [Never]
    End Enum

    Public Enum FieldValueType
        [Integer]
        [String]
    End Enum

    Public Enum HeaderImageSizeMode
        [Normal]
    End Enum

    Public Enum MouseWheelScrollAction
        [Interval]
    End Enum

    Public Enum NavigationButtonVisibility
        [Never]
    End Enum

    Public Enum SchedulerGroupType
        [Resource]
    End Enum

    Public Enum SchedulerMenuItemId
        [OpenAppointment]
        [DefaultMenu]
        [NewRecurringAppointment]
        [NewRecurringEvent]
        [NewAllDayEvent]
        [GotoDate]
        [GotoToday]
        [TimeScaleEnable]
        [TimeScaleVisible]
        [SwitchViewMenu]
        [NewAppointment]
        [AppointmentMenu]
        [LabelSubMenu]
        [StatusSubMenu]
    End Enum

    Public Enum SchedulerViewType
        [Timeline]
    End Enum

    Public Enum UsedAppointmentType
        [None]
    End Enum

    <Flags>
    Public Enum WeekDays
        [Sunday] = 1
        [Monday] = 2
        [Tuesday] = 4
        [Wednesday] = 8
        [Thursday] = 16
        [Friday] = 32
        [Saturday] = 64
        [WeekendDays] = Sunday Or Saturday
        [WorkDays] = Monday Or Tuesday Or Wednesday Or Thursday Or Friday
        [EveryDay] = WeekendDays Or WorkDays
    End Enum

    Public Enum WeekOfMonth
        [None] = 0
        [First] = 1
        [Second] = 2
        [Third] = 3
        [Fourth] = 4
        [Last] = 5
    End Enum

#Region "Storage"

    ''' <summary>A custom field: its name and the data column it is read from.</summary>
    Public MustInherit Class CustomFieldMapping
        Friend ReadOnly Name As String
        Friend ReadOnly Member As String

        Protected Sub New(name As String, member As String)
            Me.Name = name
            Me.Member = member
        End Sub
    End Class

    Public Class AppointmentCustomFieldMapping
        Inherits CustomFieldMapping

        ''' <summary>
        ''' The value type is ignored: CustomFields returns whatever the data column holds, where
        ''' DevExpress takes the given FieldValueType as the type of the field's values.
        ''' </summary>
        Public Sub New(name As String, member As String, valueType As FieldValueType)
            MyBase.New(name, member)
        End Sub
    End Class

    Public Class ResourceCustomFieldMapping
        Inherits CustomFieldMapping

        ''' <summary>
        ''' The value type is ignored here too, as for appointment custom fields.
        ''' </summary>
        Public Sub New(name As String, member As String, valueType As FieldValueType)
            MyBase.New(name, member)
        End Sub
    End Class

    ''' <summary>Data-bound items of a storage: a row of DataSource read through the mappings.</summary>
    Public MustInherit Class StorageItem
        Friend ReadOnly Row As DataRow
        Private ReadOnly customMappings As List(Of CustomFieldMapping)

        Friend Sub New(row As DataRow, customMappings As List(Of CustomFieldMapping))
            Me.Row = row
            Me.customMappings = customMappings
        End Sub

        Friend Function Field(member As String) As Object
            If Row Is Nothing OrElse String.IsNullOrEmpty(member) OrElse Not Row.Table.Columns.Contains(member) Then Return Nothing
            Dim v As Object = Row(member)
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function

        ''' <summary>The value of the data column mapped to this custom field name.</summary>
        Public ReadOnly Property CustomFields(name As String) As Object
            Get
                Dim m = customMappings.FirstOrDefault(Function(x) x.Name = name)
                Return If(m Is Nothing, Nothing, Field(m.Member))
            End Get
        End Property
    End Class

    Public Class Appointment
        Inherits StorageItem

        Private ReadOnly mappings As AppointmentMappings
        Private ReadOnly newStart, newEnd As Date
        Private ReadOnly newResource As Object

        Friend Sub New(row As DataRow, storage As AppointmentStorage)
            MyBase.New(row, storage.CustomFieldMappings)
            mappings = storage.Mappings
        End Sub

        ''' <summary>A new appointment over an interval, not yet in the data.</summary>
        Friend Sub New(storage As AppointmentStorage, start As Date, [end] As Date, resourceId As Object)
            Me.New(DirectCast(Nothing, DataRow), storage)
            newStart = start
            newEnd = [end]
            newResource = resourceId
        End Sub

        Public ReadOnly Property Start As Date
            Get
                Return If(Row Is Nothing, newStart, CDate(If(Field(mappings.Start), Date.MinValue)))
            End Get
        End Property

        Public ReadOnly Property [End] As Date
            Get
                Return If(Row Is Nothing, newEnd, CDate(If(Field(mappings.End), Start)))
            End Get
        End Property

        Public ReadOnly Property ResourceId As Object
            Get
                Return If(Row Is Nothing, newResource, Field(mappings.ResourceId))
            End Get
        End Property

        Friend ReadOnly Property Subject As String
            Get
                Return Convert.ToString(Field(mappings.Subject))
            End Get
        End Property
    End Class

    Public Class Resource
        Inherits StorageItem

        Private ReadOnly mappings As ResourceMappings

        Friend Sub New(row As DataRow, storage As ResourceStorage)
            MyBase.New(row, storage.CustomFieldMappings)
            mappings = storage.Mappings
        End Sub

        Public ReadOnly Property Id As Object
            Get
                Return Field(mappings.Id)
            End Get
        End Property

        Friend ReadOnly Property Caption As String
            Get
                Return Convert.ToString(Field(mappings.Caption))
            End Get
        End Property
    End Class

    Public Class AppointmentMappings
        Public Property Start As String
        Public Property [End] As String
        Public Property Label As String
        Public Property Subject As String
        Public Property Location As String
        Public Property ResourceId As String
        Public Property Description As String
        Public Property RecurrenceInfo As String
    End Class

    Public Class ResourceMappings
        Public Property Caption As String
        Public Property Id As String
        Public Property Image As String
    End Class

    Public Class AppointmentStorage
        Private ReadOnly owner As SchedulerStorage
        Private mySource As Object

        Friend Sub New(owner As SchedulerStorage)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Mappings As New AppointmentMappings
        Public ReadOnly Property CustomFieldMappings As New List(Of CustomFieldMapping)

        Public Property DataSource As Object
            Get
                Return mySource
            End Get
            Set(value As Object)
                mySource = value
                ' Only assigning DataSource raises Changed. Later edits to rows of the same table
                ' do not repaint the control, where DevExpress follows the bound source's change
                ' notifications.
                owner.OnChanged()
            End Set
        End Property

        Friend Function Items() As List(Of Appointment)
            Return SchedulerStorage.RowsOf(mySource).Select(Function(r) New Appointment(r, Me)).ToList()
        End Function
    End Class

    Public Class ResourceStorage
        Private ReadOnly owner As SchedulerStorage
        Private mySource As Object

        Friend Sub New(owner As SchedulerStorage)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Mappings As New ResourceMappings
        Public ReadOnly Property CustomFieldMappings As New List(Of CustomFieldMapping)

        Public Property DataSource As Object
            Get
                Return mySource
            End Get
            Set(value As Object)
                mySource = value
                owner.OnChanged()
            End Set
        End Property

        ''' <summary>One resource per distinct Id (the same table may also hold the appointments).</summary>
        Friend Function Items() As List(Of Resource)
            Dim list As New List(Of Resource)
            Dim seen As New HashSet(Of String)
            For Each r In SchedulerStorage.RowsOf(mySource)
                Dim res As New Resource(r, Me)
                ' DevExpress makes a resource of every data row; this stub drops any row whose Id
                ' text repeats one already seen.
                If seen.Add(Convert.ToString(res.Id)) Then list.Add(res)
            Next
            Return list
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items().Count
            End Get
        End Property

        Public Function GetResourceById(id As Object) As Resource
            ' Gives Nothing when no Id matches (Ids are compared as text), where DevExpress
            ' returns its empty resource object instead of null.
            Return Items().FirstOrDefault(Function(r) Object.Equals(Convert.ToString(r.Id), Convert.ToString(id)))
        End Function
    End Class

    Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize

        Friend Event Changed As EventHandler

        Public Sub New(container As IContainer)
            Appointments = New AppointmentStorage(Me)
            Resources = New ResourceStorage(Me)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As ResourceStorage

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Shared Function RowsOf(source As Object) As IEnumerable(Of DataRow)
            Dim table As DataTable = TryCast(source, DataTable)
            If table Is Nothing AndAlso TypeOf source Is DataView Then table = DirectCast(source, DataView).ToTable()
            ' Any source other than a DataTable or DataView, such as a list or a BindingSource,
            ' gives no items here, while DevExpress binds to any list data source.
            If table Is Nothing Then Return Enumerable.Empty(Of DataRow)()
            Return table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

#End Region

#Region "Views and options"

    Public Class TimeRuler
    End Class

    Public Class WorkTimeInterval
        Public Sub New(start As TimeSpan, [end] As TimeSpan)
            Me.Start = start
            Me.End = [end]
        End Sub

        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan
    End Class

    Public Class SchedulerColorSchema
        Public Property Cell As Color
        Public Property CellBorder As Color
        Public Property CellBorderDark As Color
        Public Property CellLight As Color
        Public Property CellLightBorder As Color
        Public Property CellLightBorderDark As Color
    End Class

    ''' <summary>A timeline scale; Width is the pixel width of one of its cells.</summary>
    Public MustInherit Class TimeScale
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 60
        Friend MustOverride ReadOnly Property Span As TimeSpan
    End Class

    Public Class TimeScaleYear
        Inherits TimeScale
        ''' <summary>
        ''' A fixed 365 days, where the DevExpress year scale follows calendar years, so leap years
        ''' come out differently in the day width that DayWidth derives.
        ''' </summary>
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromDays(365)
    End Class

    Public Class TimeScaleQuarter
        Inherits TimeScale
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromDays(91)
    End Class

    Public Class TimeScaleMonth
        Inherits TimeScale
        ''' <summary>
        ''' A fixed 30 days. If this is the last enabled scale of a day or more, a Width of 60 makes
        ''' DayWidth give 60 / 30 = 2, which is raised to its minimum of 8. The DevExpress month
        ''' scale follows calendar months of 28 to 31 days.
        ''' </summary>
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromDays(30)
    End Class

    Public Class TimeScaleWeek
        Inherits TimeScale
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromDays(7)
    End Class

    Public Class TimeScaleDay
        Inherits TimeScale
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromDays(1)
    End Class

    Public Class TimeScaleHour
        Inherits TimeScale
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromHours(1)
    End Class

    Public Class TimeScaleFixedInterval
        Inherits TimeScale
        Friend Overrides ReadOnly Property Span As TimeSpan = TimeSpan.FromMinutes(15)
    End Class

#End Region

#Region "Event args and menu"

    Public Class AppointmentFormEventArgs
        Inherits EventArgs

        Friend Sub New(appointment As Appointment)
            Me.Appointment = appointment
        End Sub

        Public ReadOnly Property Appointment As Appointment
        Public Property Handled As Boolean
    End Class

    Public Class AppointmentViewInfoCustomizingEventArgs
        Inherits EventArgs

        Friend Sub New(viewInfo As SchedulerControl.AppointmentViewInfo)
            Me.ViewInfo = viewInfo
        End Sub

        Public ReadOnly Property ViewInfo As SchedulerControl.AppointmentViewInfo
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Friend Sub New(menu As SchedulerPopupMenu)
            Me.Menu = menu
        End Sub

        Public ReadOnly Property Menu As SchedulerPopupMenu
    End Class

    ''' <summary>The scheduler's context menu: its standard items by id. Items the handler adds go into the base menu.</summary>
    Public Class SchedulerPopupMenu
        Inherits DevExpress.Utils.Menu.DXSubMenuItem

        ''' <summary>
        ''' The standard items sit in this list, apart from the base menu's Items, so a
        ''' PopupMenuShowing handler that walks Items finds only what it added. In DevExpress the
        ''' standard items are part of Items.
        ''' </summary>
        Friend ReadOnly Entries As New List(Of SchedulerMenuEntry)

        Friend Sub New(id As SchedulerMenuItemId, ParamArray ids As SchedulerMenuItemId())
            Me.Id = id
            For Each i In ids
                Entries.Add(New SchedulerMenuEntry(i))
            Next
        End Sub

        Public ReadOnly Property Id As SchedulerMenuItemId

        Public Sub RemoveMenuItem(id As SchedulerMenuItemId)
            Entries.RemoveAll(Function(e) e.Id = id)
        End Sub

        Public Function GetMenuItemById(id As SchedulerMenuItemId) As SchedulerMenuEntry
            Return Entries.FirstOrDefault(Function(e) e.Id = id)
        End Function
    End Class

    Public Class SchedulerMenuEntry
        Friend Sub New(id As SchedulerMenuItemId)
            Me.Id = id
            ' Captions are the enum names, such as "OpenAppointment", where DevExpress shows
            ' localized texts.
            Caption = id.ToString()
        End Sub

        Friend ReadOnly Id As SchedulerMenuItemId
        Public Property Caption As String
        Public Property Image As Image
    End Class

#End Region

    Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderWidth As Integer = 140
        Private Const HeaderHeight As Integer = 24
        Private Const RowHeight As Integer = 28

        Private WithEvents myStorage As SchedulerStorage
        Private updateDepth As Integer
        Private selectedItems As New List(Of Appointment)

        Public Event AppointmentViewInfoCustomizing As EventHandler(Of AppointmentViewInfoCustomizingEventArgs)
        Public Event EditAppointmentFormShowing As EventHandler(Of AppointmentFormEventArgs)
        Public Event PopupMenuShowing As EventHandler(Of PopupMenuShowingEventArgs)

        Public Sub New()
            DoubleBuffered = True
            BackColor = SystemColors.Window
            Views = New SchedulerViews()
        End Sub

        Public Property Storage As SchedulerStorage
            Get
                Return myStorage
            End Get
            Set(value As SchedulerStorage)
                myStorage = value
                Invalidate()
            End Set
        End Property

        Public Property Start As Date = Date.Today
        Public Property ActiveViewType As SchedulerViewType
        Public Property GroupType As SchedulerGroupType
        Public Property MenuManager As Object
        Public ReadOnly Property Views As SchedulerViews
        Public ReadOnly Property ActiveView As New ViewState
        ''' <summary>
        ''' Stored only: nothing here keeps navigation or drawing within this interval, where
        ''' DevExpress limits the dates that can be shown to LimitInterval.
        ''' </summary>
        Public ReadOnly Property LimitInterval As New TimeInterval
        Public ReadOnly Property SelectedInterval As New TimeInterval
        Public ReadOnly Property OptionsCustomization As New CustomizationOptions
        Public ReadOnly Property OptionsView As New ViewOptions
        Public ReadOnly Property OptionsBehavior As New BehaviorOptions
        Public ReadOnly Property OptionsPrint As New PrintOptions
        Public ReadOnly Property ResourceColorSchemas As New List(Of SchedulerColorSchema)

        Public ReadOnly Property TimelineView As TimelineViewOptions
            Get
                Return Views.TimelineView
            End Get
        End Property

        Public ReadOnly Property SelectedAppointments As List(Of Appointment)
            Get
                Return selectedItems
            End Get
        End Property

        Public ReadOnly Property SelectedResource As Resource

        Public Sub GoToDate([date] As Date)
            Start = [date].Date
            Invalidate()
        End Sub

        Public Sub BeginUpdate()
            updateDepth += 1
        End Sub

        Public Sub EndUpdate()
            If updateDepth > 0 Then updateDepth -= 1
            If updateDepth = 0 Then Invalidate()
        End Sub

        ''' <summary>Writes the view's start, scale widths and resources per page.</summary>
        Public Sub SaveLayoutToXml(path As String)
            ' Writes only the start, the resources per page and each scale's type, Enabled and
            ' Width under a SchedulerLayout element. This is not the layout format that DevExpress
            ' writes and restores.
            Dim x As New XElement("SchedulerLayout",
                New XAttribute("Start", Start.ToString("o")),
                New XAttribute("ResourcesPerPage", Views.TimelineView.ResourcesPerPage),
                Views.TimelineView.Scales.Select(Function(s) New XElement("Scale", New XAttribute("Type", s.GetType().Name), New XAttribute("Enabled", s.Enabled), New XAttribute("Width", s.Width))))
            x.Save(path)
        End Sub

        ''' <summary>
        ''' Empty: nothing is deferred between BeginInit and EndInit here, where DevExpress holds
        ''' back layout and updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub Storage_Changed(sender As Object, e As EventArgs) Handles myStorage.Changed
            selectedItems = New List(Of Appointment)
            _SelectedResource = Nothing
            If updateDepth = 0 Then Invalidate()
        End Sub

#Region "Layout and painting"

        Private Function DayWidth() As Integer
            Dim day = Views.TimelineView.Scales.LastOrDefault(Function(s) s.Enabled AndAlso s.Span >= TimeSpan.FromDays(1))
            Dim w As Integer = If(day Is Nothing, 60, day.Width)
            If day IsNot Nothing AndAlso day.Span > TimeSpan.FromDays(1) Then w = CInt(w / day.Span.TotalDays)
            Return Math.Max(w, 8)
        End Function

        Private Function VisibleResources() As List(Of Resource)
            If myStorage Is Nothing Then Return New List(Of Resource)
            ' Only the first FirstVisibleResourceIndex resources are skipped. ResourcesPerPage is
            ' not read, so every remaining resource gets a fixed 28-pixel row, where DevExpress
            ' shows ResourcesPerPage rows stretched to the control's height.
            Return myStorage.Resources.Items().Skip(Math.Max(ActiveView.FirstVisibleResourceIndex, 0)).ToList()
        End Function

        Private Function RowOf(resources As List(Of Resource), resourceId As Object) As Integer
            Return resources.FindIndex(Function(r) Convert.ToString(r.Id) = Convert.ToString(resourceId))
        End Function

        Private Function BoundsOf(a As Appointment, row As Integer) As Rectangle
            Dim dw As Integer = DayWidth()
            Dim x1 As Integer = HeaderWidth + CInt((a.Start - Start).TotalDays * dw)
            Dim x2 As Integer = HeaderWidth + CInt((a.End - Start).TotalDays * dw)
            Return New Rectangle(x1, HeaderHeight + row * RowHeight + 3, Math.Max(x2 - x1, 4), RowHeight - 6)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim dw As Integer = DayWidth()
            Dim resources As List(Of Resource) = VisibleResources()
            Dim rows As Integer = Math.Max(resources.Count, 1)
            Using gridPen As New Pen(SystemColors.ControlDark), headerBrush As New SolidBrush(SystemColors.Control)
                g.FillRectangle(headerBrush, 0, 0, Width, HeaderHeight)
                g.FillRectangle(headerBrush, 0, 0, HeaderWidth, Height)
                Dim days As Integer = (Width - HeaderWidth) \ dw + 1
                For d As Integer = 0 To days
                    Dim x As Integer = HeaderWidth + d * dw
                    g.DrawLine(gridPen, x, 0, x, Height)
                    TextRenderer.DrawText(g, Start.AddDays(d).ToString("dd.MM."), Font, New Rectangle(x, 0, dw, HeaderHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Next
                For r As Integer = 0 To rows
                    g.DrawLine(gridPen, 0, HeaderHeight + r * RowHeight, Width, HeaderHeight + r * RowHeight)
                Next
                For r As Integer = 0 To resources.Count - 1
                    Dim cell As New Rectangle(0, HeaderHeight + r * RowHeight, HeaderWidth, RowHeight)
                    If resources(r) Is SelectedResource OrElse (SelectedResource IsNot Nothing AndAlso Object.Equals(resources(r).Id, SelectedResource.Id)) Then g.FillRectangle(SystemBrushes.Highlight, cell)
                    TextRenderer.DrawText(g, resources(r).Caption, Font, cell, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Next
            End Using
            If myStorage Is Nothing Then Return
            ' Appointments of one resource that overlap in time are drawn over each other in the
            ' same row, where DevExpress stacks them one below another.
            For Each a In myStorage.Appointments.Items()
                Dim row As Integer = If(resources.Count = 0, 0, RowOf(resources, a.ResourceId))
                If row < 0 Then Continue For
                Dim info As New AppointmentViewInfo(a)
                RaiseEvent AppointmentViewInfoCustomizing(Me, New AppointmentViewInfoCustomizingEventArgs(info))
                Dim box As Rectangle = BoundsOf(a, row)
                Using b As New SolidBrush(info.Appearance.BackColor)
                    g.FillRectangle(b, box)
                End Using
                g.DrawRectangle(If(selectedItems.Any(Function(s) s.Row Is a.Row), Pens.Black, Pens.Gray), box)
                TextRenderer.DrawText(g, a.Subject, Font, box, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        ''' <summary>Selects the appointment, resource and day under the mouse; a right click then shows the menu.</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim resources As List(Of Resource) = VisibleResources()
            Dim row As Integer = (e.Y - HeaderHeight) \ RowHeight
            _SelectedResource = If(e.Y >= HeaderHeight AndAlso row < resources.Count, resources(row), Nothing)
            If e.X >= HeaderWidth Then
                Dim day As Date = Start.AddDays((e.X - HeaderWidth) \ DayWidth())
                SelectedInterval.Start = day
                SelectedInterval.End = day.AddDays(1)
            End If
            selectedItems = New List(Of Appointment)
            If myStorage IsNot Nothing Then
                Dim hit = myStorage.Appointments.Items().FirstOrDefault(Function(a)
                                                                             Dim r As Integer = If(resources.Count = 0, 0, RowOf(resources, a.ResourceId))
                                                                             Return r >= 0 AndAlso BoundsOf(a, r).Contains(e.Location)
                                                                         End Function)
                If hit IsNot Nothing Then selectedItems.Add(hit)
            End If
            Invalidate()
            If e.Button = MouseButtons.Right Then ShowMenu(e.Location)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If selectedItems.Count > 0 Then
                If OptionsCustomization.AllowAppointmentEdit <> UsedAppointmentType.None Then OpenAppointment(selectedItems(0))
            ElseIf OptionsCustomization.AllowAppointmentCreate <> UsedAppointmentType.None Then
                OpenAppointment(NewAppointment())
            End If
        End Sub

        Private Function NewAppointment() As Appointment
            Dim first As Date = If(SelectedInterval.Start = Date.MinValue, Start, SelectedInterval.Start)
            Dim last As Date = If(SelectedInterval.End = Date.MinValue, first.AddDays(1), SelectedInterval.End)
            Return New Appointment(myStorage.Appointments, first, last, If(SelectedResource Is Nothing, Nothing, SelectedResource.Id))
        End Function

        Private Sub OpenAppointment(a As Appointment)
            ' Handled is never read and nothing opens after the event. DevExpress shows its own
            ' appointment form unless the handler sets Handled or AllowDisplayAppointmentForm is
            ' Never.
            RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(a))
        End Sub

        Private Sub ShowMenu(location As Point)
            Dim menu As SchedulerPopupMenu
            If selectedItems.Count > 0 Then
                menu = New SchedulerPopupMenu(SchedulerMenuItemId.AppointmentMenu, SchedulerMenuItemId.OpenAppointment, SchedulerMenuItemId.LabelSubMenu, SchedulerMenuItemId.StatusSubMenu)
            Else
                menu = New SchedulerPopupMenu(SchedulerMenuItemId.DefaultMenu, SchedulerMenuItemId.NewAppointment, SchedulerMenuItemId.NewAllDayEvent,
                                              SchedulerMenuItemId.NewRecurringAppointment, SchedulerMenuItemId.NewRecurringEvent, SchedulerMenuItemId.GotoToday,
                                              SchedulerMenuItemId.GotoDate, SchedulerMenuItemId.TimeScaleEnable, SchedulerMenuItemId.TimeScaleVisible, SchedulerMenuItemId.SwitchViewMenu)
            End If
            RaiseEvent PopupMenuShowing(Me, New PopupMenuShowingEventArgs(menu))
            Dim strip As New ContextMenuStrip()
            For Each entry In menu.Entries
                Dim id As SchedulerMenuItemId = entry.Id
                Dim item = strip.Items.Add(entry.Caption, entry.Image)
                Select Case id
                    Case SchedulerMenuItemId.OpenAppointment
                        AddHandler item.Click, Sub() If selectedItems.Count > 0 Then OpenAppointment(selectedItems(0))
                    Case SchedulerMenuItemId.NewAppointment, SchedulerMenuItemId.NewAllDayEvent, SchedulerMenuItemId.NewRecurringAppointment, SchedulerMenuItemId.NewRecurringEvent
                        AddHandler item.Click, Sub() OpenAppointment(NewAppointment())
                    Case SchedulerMenuItemId.GotoToday
                        AddHandler item.Click, Sub() GoToDate(Date.Today)
                    Case Else
                        ' Every other standard item, the submenus included, is shown disabled and
                        ' does nothing, where DevExpress carries out each item's command.
                        item.Enabled = False
                End Select
            Next
            AddedMenuItems(menu, strip)
            If strip.Items.Count > 0 Then strip.Show(Me, location)
        End Sub

        ''' <summary>Items that the PopupMenuShowing handler added to the menu (late bound: they belong to the menu types of DevExpress.Utils.Menu).</summary>
        Private Shared Sub AddedMenuItems(menu As SchedulerPopupMenu, strip As ContextMenuStrip)
            Dim items As Object = Nothing
            Try
                items = CObj(menu).Items
            Catch ex As MissingMemberException
                Return
            End Try
            If items Is Nothing Then Return
            For Each added As Object In CType(items, IEnumerable)
                Dim item As New ToolStripMenuItem(CStr(added.Caption))
                Try
                    item.Image = CType(added.Image, Image)
                Catch ex As MissingMemberException
                End Try
                AddHandler item.Click, Sub() RaiseClick(added)
                strip.Items.Add(item)
            Next
        End Sub

        ''' <summary>Calls the click handler an added item holds (whatever EventHandler field its type keeps it in).</summary>
        Private Shared Sub RaiseClick(item As Object)
            Dim t As Type = item.GetType()
            While t IsNot Nothing
                For Each f In t.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
                    If GetType(EventHandler).IsAssignableFrom(f.FieldType) Then
                        Dim handler = DirectCast(f.GetValue(item), EventHandler)
                        If handler IsNot Nothing Then handler(item, EventArgs.Empty) : Return
                    End If
                Next
                t = t.BaseType
            End While
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

#End Region

#Region "Option classes"

        Public Class AppointmentViewInfo
            Friend Sub New(appointment As Appointment)
                Me.Appointment = appointment
            End Sub

            Public ReadOnly Property Appointment As Appointment
            Public ReadOnly Property Appearance As New AppointmentAppearance
        End Class

        Public Class AppointmentAppearance
            Public Property BackColor As Color = Color.LightSteelBlue
        End Class

        Public Class ViewState
            Public Property FirstVisibleResourceIndex As Integer
        End Class

        ''' <summary>Start and Duration; End follows them (moving Start keeps the duration).</summary>
        Public Class TimeInterval
            Public Property Start As Date
            Public Property Duration As TimeSpan

            Public Property [End] As Date
                Get
                    Return If(Date.MaxValue - Start < Duration, Date.MaxValue, Start + Duration)
                End Get
                Set(value As Date)
                    Duration = value - Start
                End Set
            End Property
        End Class

        ''' <summary>Allow* values other than None (the program sets only None; -1 stands for "not restricted").</summary>
        Public Class CustomizationOptions
            Public Property AllowAppointmentCopy As UsedAppointmentType
            Public Property AllowAppointmentDelete As UsedAppointmentType
            Public Property AllowAppointmentDrag As UsedAppointmentType
            Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType
            Public Property AllowAppointmentMultiSelect As Boolean
            Public Property AllowAppointmentResize As UsedAppointmentType
            Public Property AllowAppointmentCreate As UsedAppointmentType = CType(-1, UsedAppointmentType)
            Public Property AllowAppointmentEdit As UsedAppointmentType = CType(-1, UsedAppointmentType)
            Public Property AllowDisplayAppointmentForm As AllowDisplayAppointmentForm
            Public Property AllowInplaceEditor As UsedAppointmentType
        End Class

        ''' <summary>
        ''' ViewOptions with its NavigationButtons and ResourceHeaders settings only stores values;
        ''' nothing in this stub reads them, where in DevExpress they change the view.
        ''' </summary>
        Public Class ViewOptions
            Public Property EnableAnimation As Boolean
            Public ReadOnly Property NavigationButtons As New NavigationButtonOptions
            Public ReadOnly Property ResourceHeaders As New ResourceHeaderOptions
        End Class

        Public Class NavigationButtonOptions
            Public Property Visibility As NavigationButtonVisibility
        End Class

        Public Class ResourceHeaderOptions
            Public Property Height As Integer
            Public Property ImageSizeMode As HeaderImageSizeMode
            Public Property RotateCaption As Boolean
        End Class

        Public Class BehaviorOptions
            Public Property MouseWheelScrollAction As MouseWheelScrollAction
        End Class

        Public Class PrintOptions
            Public Property PrintStyle As Printing.SchedulerPrintStyleKind
        End Class

        Public Class SchedulerViews
            Public ReadOnly Property DayView As New DayViewOptions
            Public ReadOnly Property WorkWeekView As New DayViewOptions
            Public ReadOnly Property TimelineView As New TimelineViewOptions
        End Class

        Public Class DayViewOptions
            Public Property ResourcesPerPage As Integer
            Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
            Public Property WorkTime As New WorkTimeInterval(TimeSpan.FromHours(8), TimeSpan.FromHours(17))
        End Class

        Public Class TimelineViewOptions
            Public Property ResourcesPerPage As Integer
            Public Property GroupSeparatorWidth As Integer
            Public ReadOnly Property Scales As New List(Of TimeScale)
            Public ReadOnly Property AppointmentDisplayOptions As New AppointmentDisplayOptionsSet
            Public ReadOnly Property SelectionBar As New SelectionBarOptions
            Public ReadOnly Property CellsAutoHeightOptions As New AutoHeightOptions
            Public ReadOnly Property OptionsSelectionBehavior As New SelectionBehaviorOptions
            Public ReadOnly Property WorkTime As New WorkTimeInterval(TimeSpan.FromHours(8), TimeSpan.FromHours(17))
        End Class

        ''' <summary>
        ''' OnPaint reads none of these display options: each box always shows only the subject,
        ''' with no times, recurrence or reminder marks.
        ''' </summary>
        Public Class AppointmentDisplayOptionsSet
            Public Property SnapToCellsMode As AppointmentSnapToCellsMode
            Public Property AppointmentInterspacing As Integer
            Public Property StartTimeVisibility As AppointmentTimeVisibility
            Public Property EndTimeVisibility As AppointmentTimeVisibility
            Public Property ShowRecurrence As Boolean
            Public Property ShowReminder As Boolean
        End Class

        Public Class SelectionBarOptions
            Public Property Visible As Boolean = True
        End Class

        Public Class AutoHeightOptions
            Public Property Enabled As Boolean
        End Class

        Public Class SelectionBehaviorOptions
            Public Property KeepSelectedAppointments As Boolean
        End Class

#End Region

    End Class

    ''' <summary>A month calendar whose DateTime is the selected day.</summary>
    Public Class DateNavigator
        Inherits MonthCalendar
        Implements ISupportInitialize

        Public Sub New()
            MaxSelectionCount = 1
        End Sub

        Public Property DateTime As Date
            Get
                Return SelectionStart
            End Get
            Set(value As Date)
                SetDate(value)
            End Set
        End Property

        Public Property CellPadding As Padding
        Public Property HotDate As Date?

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
