<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildDinPlanForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SchedulerColorSchema1 As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeScaleYear1 As DevExpress.XtraScheduler.TimeScaleYear = New DevExpress.XtraScheduler.TimeScaleYear()
        Dim TimeScaleQuarter1 As DevExpress.XtraScheduler.TimeScaleQuarter = New DevExpress.XtraScheduler.TimeScaleQuarter()
        Dim TimeScaleMonth1 As DevExpress.XtraScheduler.TimeScaleMonth = New DevExpress.XtraScheduler.TimeScaleMonth()
        Dim TimeScaleWeek1 As DevExpress.XtraScheduler.TimeScaleWeek = New DevExpress.XtraScheduler.TimeScaleWeek()
        Dim TimeScaleDay1 As DevExpress.XtraScheduler.TimeScaleDay = New DevExpress.XtraScheduler.TimeScaleDay()
        Dim TimeScaleHour1 As DevExpress.XtraScheduler.TimeScaleHour = New DevExpress.XtraScheduler.TimeScaleHour()
        Dim TimeScaleFixedInterval1 As DevExpress.XtraScheduler.TimeScaleFixedInterval = New DevExpress.XtraScheduler.TimeScaleFixedInterval()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildDinPlanForm))
        Me.DinStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.SC = New DevExpress.XtraScheduler.SchedulerControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisPredracuni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintRadAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisKreiranjeStornoFakture = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintMaterijalAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintMasineAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDinPlan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintRadOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintMaterijalOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintMasineOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintCalendarDetails = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.DinStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SC
        '
        Me.SC.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
        Me.SC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SC.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
        Me.SC.LimitInterval.Duration = System.TimeSpan.Parse("15339.00:00:00")
        Me.SC.LimitInterval.Start = New Date(2009, 1, 1, 0, 0, 0, 0)
        Me.SC.Location = New System.Drawing.Point(12, 12)
        Me.SC.MenuManager = Me.BarManager1
        Me.SC.Name = "SC"
        Me.SC.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentEdit = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowAppointmentMultiSelect = False
        Me.SC.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsCustomization.AllowDisplayAppointmentForm = DevExpress.XtraScheduler.AllowDisplayAppointmentForm.Never
        Me.SC.OptionsCustomization.AllowInplaceEditor = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SC.OptionsPrint.PrintStyle = DevExpress.XtraScheduler.Printing.SchedulerPrintStyleKind.TriFold
        Me.SC.OptionsView.NavigationButtons.Visibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Never
        Me.SC.OptionsView.ResourceHeaders.Height = 140
        Me.SC.OptionsView.ResourceHeaders.ImageSizeMode = DevExpress.XtraScheduler.HeaderImageSizeMode.Normal
        Me.SC.OptionsView.ResourceHeaders.RotateCaption = False
        SchedulerColorSchema1.Cell = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(188, Byte), Integer))
        SchedulerColorSchema1.CellBorder = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(177, Byte), Integer))
        SchedulerColorSchema1.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(152, Byte), Integer))
        SchedulerColorSchema1.CellLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer))
        SchedulerColorSchema1.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(199, Byte), Integer))
        SchedulerColorSchema1.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.SC.ResourceColorSchemas.Add(SchedulerColorSchema1)
        Me.SC.Size = New System.Drawing.Size(674, 542)
        Me.SC.Start = New Date(2009, 1, 5, 0, 0, 0, 0)
        Me.SC.Storage = Me.DinStorage
        Me.SC.TabIndex = 42
        Me.SC.Text = "SC"
        Me.SC.Views.DayView.ResourcesPerPage = 1
        Me.SC.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SC.Views.DayView.WorkTime.End = System.TimeSpan.Parse("23:59:59")
        Me.SC.Views.DayView.WorkTime.Start = System.TimeSpan.Parse("00:00:01")
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.AppointmentInterspacing = 1
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Never
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.ShowRecurrence = False
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.ShowReminder = False
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.SnapToCellsMode = DevExpress.XtraScheduler.AppointmentSnapToCellsMode.Never
        Me.SC.Views.TimelineView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Never
        Me.SC.Views.TimelineView.GroupSeparatorWidth = 1
        TimeScaleQuarter1.Enabled = False
        TimeScaleDay1.Enabled = False
        TimeScaleDay1.Width = 42
        TimeScaleHour1.Enabled = False
        TimeScaleFixedInterval1.Enabled = False
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleYear1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleQuarter1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleMonth1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleWeek1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleDay1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleHour1)
        Me.SC.Views.TimelineView.Scales.Add(TimeScaleFixedInterval1)
        Me.SC.Views.TimelineView.SelectionBar.Visible = False
        Me.SC.Views.TimelineView.WorkTime.End = System.TimeSpan.Parse("23:59:59")
        Me.SC.Views.TimelineView.WorkTime.Start = System.TimeSpan.Parse("00:00:01")
        Me.SC.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisPredracuni, Me.btnPrintRadAll, Me.btnSnimiIzgled, Me.btnServisKreiranjeStornoFakture, Me.btnDefaultIzgled, Me.btnPrintMaterijalAll, Me.btnPrintMasineAll, Me.btnDinPlan, Me.btnPrintRadOnly, Me.btnPrintMaterijalOnly, Me.btnPrintMasineOnly, Me.btnPrintCalendarDetails})
        Me.BarManager1.MaxItemId = 12
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(792, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 566)
        Me.barDockControlBottom.Size = New System.Drawing.Size(792, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 566)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(792, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 566)
        '
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 0
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnPrintRadAll
        '
        Me.btnPrintRadAll.Caption = "btnPrintRadAll"
        Me.btnPrintRadAll.Id = 1
        Me.btnPrintRadAll.Name = "btnPrintRadAll"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 2
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnServisKreiranjeStornoFakture
        '
        Me.btnServisKreiranjeStornoFakture.Caption = "btnServisKreiranjeStornoFakture"
        Me.btnServisKreiranjeStornoFakture.Id = 3
        Me.btnServisKreiranjeStornoFakture.Name = "btnServisKreiranjeStornoFakture"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 4
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnPrintMaterijalAll
        '
        Me.btnPrintMaterijalAll.Caption = "btnPrintMaterijalAll"
        Me.btnPrintMaterijalAll.Id = 5
        Me.btnPrintMaterijalAll.Name = "btnPrintMaterijalAll"
        '
        'btnPrintMasineAll
        '
        Me.btnPrintMasineAll.Caption = "btnPrintMasineAll"
        Me.btnPrintMasineAll.Id = 6
        Me.btnPrintMasineAll.Name = "btnPrintMasineAll"
        '
        'btnDinPlan
        '
        Me.btnDinPlan.Caption = "btnDinPlan"
        Me.btnDinPlan.Id = 7
        Me.btnDinPlan.Name = "btnDinPlan"
        '
        'btnPrintRadOnly
        '
        Me.btnPrintRadOnly.Caption = "btnPrintRadOnly"
        Me.btnPrintRadOnly.Id = 8
        Me.btnPrintRadOnly.Name = "btnPrintRadOnly"
        '
        'btnPrintMaterijalOnly
        '
        Me.btnPrintMaterijalOnly.Caption = "btnPrintMaterijalOnly"
        Me.btnPrintMaterijalOnly.Id = 9
        Me.btnPrintMaterijalOnly.Name = "btnPrintMaterijalOnly"
        '
        'btnPrintMasineOnly
        '
        Me.btnPrintMasineOnly.Caption = "btnPrintMasineOnly"
        Me.btnPrintMasineOnly.Id = 10
        Me.btnPrintMasineOnly.Name = "btnPrintMasineOnly"
        '
        'btnPrintCalendarDetails
        '
        Me.btnPrintCalendarDetails.Caption = "btnPrintCalendarDetails"
        Me.btnPrintCalendarDetails.Id = 11
        Me.btnPrintCalendarDetails.Name = "btnPrintCalendarDetails"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(692, 484)
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 47
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintCalendarDetails)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Image.Format = System.Drawing.Imaging.ImageFormat.Png
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sobe"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(692, 522)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 44
        Me.btnIzlaz.Text = "Izlaz"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(765, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OutlookDropDown)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 45
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(724, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 46
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.SC
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.PrintingSystem = Me.PrintGControl
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'BuildDinPlanForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.SC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "BuildDinPlanForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BuildDinPlanForm"
        CType(Me.DinStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DinStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents SC As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnServisPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintRadAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServisKreiranjeStornoFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMaterijalAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMasineAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDinPlan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintRadOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMaterijalOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMasineOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintCalendarDetails As DevExpress.XtraBars.BarButtonItem
End Class
