' Stand-in for the DevExpress namespace DevExpress.XtraScheduler.UI: only the types and members that LineWin uses, on Windows Forms.
' Each recurrence control edits the fields of its RecurrenceInfo with plain Windows Forms controls.

Namespace DevExpress.XtraScheduler.UI

    ''' <summary>A recurrence rule: every Periodicity days/weeks/months, on WeekDays, DayNumber or the WeekOfMonth.</summary>
    Public Class RecurrenceInfo
        Private myPeriodicity As Integer = 1
        Private myWeekDays As WeekDays = WeekDays.Monday
        Private myDayNumber As Integer = 1
        Private myWeekOfMonth As WeekOfMonth = WeekOfMonth.None

        Friend Event Changed As EventHandler

        Public Property Periodicity As Integer
            Get
                Return myPeriodicity
            End Get
            Set(value As Integer)
                myPeriodicity = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WeekDays As WeekDays
            Get
                Return myWeekDays
            End Get
            Set(value As WeekDays)
                myWeekDays = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DayNumber As Integer
            Get
                Return myDayNumber
            End Get
            Set(value As Integer)
                myDayNumber = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WeekOfMonth As WeekOfMonth
            Get
                Return myWeekOfMonth
            End Get
            Set(value As WeekOfMonth)
                myWeekOfMonth = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public MustInherit Class RecurrenceControlBase
        Inherits UserControl

        Private WithEvents info As New RecurrenceInfo()
        Private loading As Boolean

        Protected Sub New()
            Size = New Size(380, 80)
        End Sub

        Public ReadOnly Property RecurrenceInfo As RecurrenceInfo
            Get
                Return info
            End Get
        End Property

        Public ReadOnly Property Appearance As New ControlAppearance(Me)

        Public Class ControlAppearance
            Private ReadOnly owner As Control

            Friend Sub New(owner As Control)
                Me.owner = owner
            End Sub

            Public Property BackColor As Color
                Get
                    Return owner.BackColor
                End Get
                Set(value As Color)
                    owner.BackColor = value
                End Set
            End Property

            Public ReadOnly Property Options As New AppearanceOptions
        End Class

        Public Class AppearanceOptions
            ''' <summary>
            ''' UseBackColor is never read: setting BackColor always recolors the control. A
            ''' DevExpress appearance applies its BackColor only while Options.UseBackColor is true,
            ''' and assigning BackColor turns that option on.
            ''' </summary>
            Public Property UseBackColor As Boolean
        End Class

        Private Sub Info_Changed(sender As Object, e As EventArgs) Handles info.Changed
            ShowValues()
        End Sub

        ''' <summary>Fills the editors from RecurrenceInfo (their change events then store nothing back).</summary>
        Protected Sub ShowValues()
            If loading Then Return
            loading = True
            Try
                ShowInfo()
            Finally
                loading = False
            End Try
        End Sub

        ''' <summary>Puts the editors' values into RecurrenceInfo (not while the editors are being filled from it).</summary>
        Protected Sub Store(action As Action(Of RecurrenceInfo))
            If loading Then Return
            loading = True
            Try
                action(info)
            Finally
                loading = False
            End Try
        End Sub

        Protected MustOverride Sub ShowInfo()

        Protected Shared Function Number(min As Integer, max As Integer, location As Point) As NumericUpDown
            Return New NumericUpDown() With {.Minimum = min, .Maximum = max, .Location = location, .Width = 56}
        End Function

        Protected Shared Function Caption(text As String, location As Point) As Label
            Return New Label() With {.Text = text, .Location = New Point(location.X, location.Y + 3), .AutoSize = True}
        End Function
    End Class

    Public Class DailyRecurrenceControl
        Inherits RecurrenceControlBase

        Private ReadOnly everyN As New RadioButton() With {.Text = "Every", .Location = New Point(4, 4), .AutoSize = True, .Checked = True}
        Private ReadOnly days As NumericUpDown = Number(1, 999, New Point(80, 3))
        Private ReadOnly weekdays As New RadioButton() With {.Text = "Every weekday", .Location = New Point(4, 32), .AutoSize = True}

        Public Sub New()
            Controls.AddRange({everyN, days, Caption("day(s)", New Point(142, 4)), weekdays})
            AddHandler days.ValueChanged, Sub() Store(Sub(i) i.Periodicity = CInt(days.Value))
            AddHandler weekdays.CheckedChanged, Sub() Store(Sub(i) i.WeekDays = If(weekdays.Checked, XtraScheduler.WeekDays.WorkDays, XtraScheduler.WeekDays.EveryDay))
            RecurrenceInfo.WeekDays = XtraScheduler.WeekDays.EveryDay
        End Sub

        Protected Overrides Sub ShowInfo()
            days.Value = Math.Max(1, Math.Min(999, RecurrenceInfo.Periodicity))
            weekdays.Checked = RecurrenceInfo.WeekDays = XtraScheduler.WeekDays.WorkDays
            everyN.Checked = Not weekdays.Checked
        End Sub
    End Class

    Public Class WeeklyRecurrenceControl
        Inherits RecurrenceControlBase

        Private ReadOnly weeks As NumericUpDown = Number(1, 99, New Point(90, 3))
        Private ReadOnly dayBoxes As New List(Of CheckBox)

        Public Sub New()
            Controls.AddRange({Caption("Recur every", New Point(4, 4)), weeks, Caption("week(s) on:", New Point(152, 4))})
            Dim names As String() = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            For d As Integer = 0 To 6
                Dim dayIndex As Integer = (d + 1) Mod 7   ' Monday first
                Dim box As New CheckBox() With {.Text = names(dayIndex), .Tag = CType(1 << dayIndex, XtraScheduler.WeekDays), .Location = New Point(4 + d * 52, 32), .AutoSize = True}
                AddHandler box.CheckedChanged, Sub() Store(Sub(i) i.WeekDays = CType(dayBoxes.Where(Function(b) b.Checked).Sum(Function(b) CInt(b.Tag)), XtraScheduler.WeekDays))
                dayBoxes.Add(box)
                Controls.Add(box)
            Next
            AddHandler weeks.ValueChanged, Sub() Store(Sub(i) i.Periodicity = CInt(weeks.Value))
            ShowValues()
        End Sub

        Protected Overrides Sub ShowInfo()
            weeks.Value = Math.Max(1, Math.Min(99, RecurrenceInfo.Periodicity))
            For Each box In dayBoxes
                box.Checked = (RecurrenceInfo.WeekDays And CType(box.Tag, XtraScheduler.WeekDays)) <> 0
            Next
        End Sub
    End Class

    Public Class MonthlyRecurrenceControl
        Inherits RecurrenceControlBase

        Private ReadOnly byDay As New RadioButton() With {.Text = "Day", .Location = New Point(4, 4), .AutoSize = True, .Checked = True}
        Private ReadOnly dayNumber As NumericUpDown = Number(1, 31, New Point(70, 3))
        Private ReadOnly byWeek As New RadioButton() With {.Text = "The", .Location = New Point(4, 32), .AutoSize = True}
        Private ReadOnly weekOfMonth As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(70, 31), .Width = 80}
        Private ReadOnly weekDay As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(156, 31), .Width = 100}
        Private ReadOnly months As NumericUpDown = Number(1, 99, New Point(300, 17))
        Private ReadOnly dayChoices As XtraScheduler.WeekDays() = {
            XtraScheduler.WeekDays.EveryDay, XtraScheduler.WeekDays.WorkDays, XtraScheduler.WeekDays.WeekendDays,
            XtraScheduler.WeekDays.Monday, XtraScheduler.WeekDays.Tuesday, XtraScheduler.WeekDays.Wednesday, XtraScheduler.WeekDays.Thursday,
            XtraScheduler.WeekDays.Friday, XtraScheduler.WeekDays.Saturday, XtraScheduler.WeekDays.Sunday}

        Public Sub New()
            For Each w In {XtraScheduler.WeekOfMonth.First, XtraScheduler.WeekOfMonth.Second, XtraScheduler.WeekOfMonth.Third, XtraScheduler.WeekOfMonth.Fourth, XtraScheduler.WeekOfMonth.Last}
                weekOfMonth.Items.Add(w)
            Next
            For Each d In dayChoices
                weekDay.Items.Add(d)
            Next
            Controls.AddRange({byDay, dayNumber, byWeek, weekOfMonth, weekDay, Caption("of every", New Point(250, 19)), months, Caption("month(s)", New Point(358, 19))})
            AddHandler dayNumber.ValueChanged, Sub() Store(Sub(i) i.DayNumber = CInt(dayNumber.Value))
            AddHandler months.ValueChanged, Sub() Store(Sub(i) i.Periodicity = CInt(months.Value))
            AddHandler byWeek.CheckedChanged, Sub() Store(AddressOf StoreWeek)
            AddHandler weekOfMonth.SelectedIndexChanged, Sub() Store(AddressOf StoreWeek)
            AddHandler weekDay.SelectedIndexChanged, Sub() Store(AddressOf StoreWeek)
            Width = 420
            ShowValues()
        End Sub

        Private Sub StoreWeek(i As RecurrenceInfo)
            i.WeekOfMonth = If(byWeek.Checked AndAlso weekOfMonth.SelectedItem IsNot Nothing, CType(weekOfMonth.SelectedItem, XtraScheduler.WeekOfMonth), XtraScheduler.WeekOfMonth.None)
            If weekDay.SelectedItem IsNot Nothing Then i.WeekDays = CType(weekDay.SelectedItem, XtraScheduler.WeekDays)
        End Sub

        Protected Overrides Sub ShowInfo()
            dayNumber.Value = Math.Max(1, Math.Min(31, RecurrenceInfo.DayNumber))
            months.Value = Math.Max(1, Math.Min(99, RecurrenceInfo.Periodicity))
            byWeek.Checked = RecurrenceInfo.WeekOfMonth <> XtraScheduler.WeekOfMonth.None
            byDay.Checked = Not byWeek.Checked
            weekOfMonth.SelectedItem = If(byWeek.Checked, CObj(RecurrenceInfo.WeekOfMonth), XtraScheduler.WeekOfMonth.First)
            weekDay.SelectedItem = If(dayChoices.Contains(RecurrenceInfo.WeekDays), CObj(RecurrenceInfo.WeekDays), XtraScheduler.WeekDays.Monday)
        End Sub
    End Class

End Namespace
