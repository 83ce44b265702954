Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrontDeskForm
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
    Dim schedulerColorSchema1 As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
    Dim timeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
    Dim timeScaleYear1 As DevExpress.XtraScheduler.TimeScaleYear = New DevExpress.XtraScheduler.TimeScaleYear()
    Dim timeScaleQuarter1 As DevExpress.XtraScheduler.TimeScaleQuarter = New DevExpress.XtraScheduler.TimeScaleQuarter()
    Dim timeScaleMonth1 As DevExpress.XtraScheduler.TimeScaleMonth = New DevExpress.XtraScheduler.TimeScaleMonth()
    Dim timeScaleWeek1 As DevExpress.XtraScheduler.TimeScaleWeek = New DevExpress.XtraScheduler.TimeScaleWeek()
    Dim timeScaleDay1 As DevExpress.XtraScheduler.TimeScaleDay = New DevExpress.XtraScheduler.TimeScaleDay()
    Dim timeScaleHour1 As DevExpress.XtraScheduler.TimeScaleHour = New DevExpress.XtraScheduler.TimeScaleHour()
    Dim timeScaleFixedInterval1 As DevExpress.XtraScheduler.TimeScaleFixedInterval = New DevExpress.XtraScheduler.TimeScaleFixedInterval()
    Dim timeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
    Dim resources1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrontDeskForm))
    Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
    Me.PosjeteStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
    Me.SC = New DevExpress.XtraScheduler.SchedulerControl()
    Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
    Me.btnToday = New DevExpress.XtraEditors.SimpleButton()
    Me.ceSaUnassigned = New DevExpress.XtraEditors.CheckEdit()
    Me.cboTipKat = New DevExpress.XtraEditors.LookUpEdit()
    Me.cboFirme = New DevExpress.XtraEditors.LookUpEdit()
    Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
    Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
    Me.PrintableComponentLink2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
    Me.imlSmall = New System.Windows.Forms.ImageList(Me.components)
    Me.GCFilteri = New DevExpress.XtraEditors.GroupControl()
    Me.cboGrupa = New DevExpress.XtraEditors.LookUpEdit()
    Me.rgTimeLine = New DevExpress.XtraEditors.RadioGroup()
    Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd01 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd02 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd03 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd06 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd05 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd04 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd12 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd11 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd10 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd09 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd08 = New DevExpress.XtraEditors.SimpleButton()
    Me.cmd07 = New DevExpress.XtraEditors.SimpleButton()
    Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
    Me.cboDatum = New DevExpress.XtraEditors.DateEdit()
    Me.cmdDatum = New DevExpress.XtraEditors.SimpleButton()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PosjeteStorage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SC, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ceSaUnassigned.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboTipKat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboFirme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GCFilteri, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GCFilteri.SuspendLayout()
    CType(Me.cboGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgTimeLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'cboOpcije
    '
    Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboOpcije.EnterMoveNextControl = True
    Me.cboOpcije.Location = New System.Drawing.Point(761, 77)
    Me.cboOpcije.Name = "cboOpcije"
    Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
    Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
    Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboOpcije.Properties.DropDownRows = 4
    Me.cboOpcije.Properties.NullText = ""
    Me.cboOpcije.Properties.ShowFooter = False
    Me.cboOpcije.Properties.ShowHeader = False
    Me.cboOpcije.Properties.ShowLines = False
    Me.cboOpcije.Size = New System.Drawing.Size(19, 18)
    Me.cboOpcije.TabIndex = 40
    '
    'PosjeteStorage
    '
    Me.PosjeteStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("StavkaID", "MyStavkaID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("StatusStavkeID", "MyStatusStavkeID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("FirmaID", "MyFirmaID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("GrupaID", "MyGrupaID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("Boja", "MyBoja", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("TipID", "MyTipID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("KatID", "MyKatID", DevExpress.XtraScheduler.FieldValueType.[Integer]))
    Me.PosjeteStorage.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("HCStatus", "MyHCStatus", DevExpress.XtraScheduler.FieldValueType.[String]))
    Me.PosjeteStorage.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("MTStatus", "MyMTStatus", DevExpress.XtraScheduler.FieldValueType.[String]))
    Me.PosjeteStorage.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("POStatus", "MyPOStatus", DevExpress.XtraScheduler.FieldValueType.[String]))
    '
    'SC
    '
    Me.SC.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
    Me.SC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SC.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
    Me.SC.LimitInterval.Duration = System.TimeSpan.Parse("15339.00:00:00")
    Me.SC.LimitInterval.Start = New Date(2009, 1, 1, 0, 0, 0, 0)
    Me.SC.Location = New System.Drawing.Point(2, 48)
    Me.SC.Name = "SC"
    Me.SC.OptionsBehavior.MouseWheelScrollAction = DevExpress.XtraScheduler.MouseWheelScrollAction.Interval
    Me.SC.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
    Me.SC.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
    Me.SC.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
    Me.SC.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.None
    Me.SC.OptionsCustomization.AllowAppointmentMultiSelect = False
    Me.SC.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
    Me.SC.OptionsView.EnableAnimation = False
    Me.SC.OptionsView.NavigationButtons.Visibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Never
    Me.SC.OptionsView.ResourceHeaders.Height = 140
    Me.SC.OptionsView.ResourceHeaders.ImageSizeMode = DevExpress.XtraScheduler.HeaderImageSizeMode.Normal
    Me.SC.OptionsView.ResourceHeaders.RotateCaption = False
    schedulerColorSchema1.Cell = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(188, Byte), Integer))
    schedulerColorSchema1.CellBorder = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(177, Byte), Integer))
    schedulerColorSchema1.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(152, Byte), Integer))
    schedulerColorSchema1.CellLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer))
    schedulerColorSchema1.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(199, Byte), Integer))
    schedulerColorSchema1.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(162, Byte), Integer))
    Me.SC.ResourceColorSchemas.Add(schedulerColorSchema1)
    Me.SC.Size = New System.Drawing.Size(683, 517)
    Me.SC.Start = New Date(2010, 1, 1, 0, 0, 0, 0)
    Me.SC.Storage = Me.PosjeteStorage
    Me.SC.TabIndex = 41
    Me.SC.Text = "SC"
    Me.SC.Views.DayView.ResourcesPerPage = 1
    Me.SC.Views.DayView.TimeRulers.Add(timeRuler1)
    Me.SC.Views.DayView.WorkTime = New DevExpress.XtraScheduler.WorkTimeInterval(System.TimeSpan.Parse("00:00:01"), System.TimeSpan.Parse("23:59:59"))
    Me.SC.Views.TimelineView.AppointmentDisplayOptions.SnapToCellsMode = DevExpress.XtraScheduler.AppointmentSnapToCellsMode.Never
    Me.SC.Views.TimelineView.CellsAutoHeightOptions.Enabled = True
    Me.SC.Views.TimelineView.GroupSeparatorWidth = 1
    Me.SC.Views.TimelineView.OptionsSelectionBehavior.KeepSelectedAppointments = True
    timeScaleQuarter1.Enabled = False
    timeScaleQuarter1.Visible = False
    timeScaleWeek1.Enabled = False
    timeScaleWeek1.Visible = False
    timeScaleDay1.Width = 42
    timeScaleHour1.Enabled = False
    timeScaleHour1.Visible = False
    timeScaleFixedInterval1.Enabled = False
    timeScaleFixedInterval1.Visible = False
    Me.SC.Views.TimelineView.Scales.Add(timeScaleYear1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleQuarter1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleMonth1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleWeek1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleDay1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleHour1)
    Me.SC.Views.TimelineView.Scales.Add(timeScaleFixedInterval1)
    Me.SC.Views.TimelineView.SelectionBar.Visible = False
    Me.SC.Views.WorkWeekView.TimeRulers.Add(timeRuler2)
    '
    'btnIzlaz
    '
    Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnIzlaz.Appearance.Options.UseTextOptions = True
    Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnIzlaz.Location = New System.Drawing.Point(691, 522)
    Me.btnIzlaz.Name = "btnIzlaz"
    Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
    Me.btnIzlaz.TabIndex = 46
    Me.btnIzlaz.Text = "Izlaz"
    '
    'btnToday
    '
    Me.btnToday.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnToday.Appearance.Options.UseTextOptions = True
    Me.btnToday.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnToday.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnToday.Location = New System.Drawing.Point(691, 446)
    Me.btnToday.Name = "btnToday"
    Me.btnToday.Size = New System.Drawing.Size(96, 32)
    Me.btnToday.TabIndex = 47
    Me.btnToday.Text = "today"
    '
    'ceSaUnassigned
    '
    Me.ceSaUnassigned.Location = New System.Drawing.Point(533, 10)
    Me.ceSaUnassigned.Name = "ceSaUnassigned"
    Me.ceSaUnassigned.Properties.Caption = "ceSaUnassigned"
    Me.ceSaUnassigned.Size = New System.Drawing.Size(145, 19)
    Me.ceSaUnassigned.TabIndex = 49
    '
    'cboTipKat
    '
    Me.cboTipKat.EnterMoveNextControl = True
    Me.cboTipKat.Location = New System.Drawing.Point(5, 10)
    Me.cboTipKat.Name = "cboTipKat"
    Me.cboTipKat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboTipKat.Properties.DropDownRows = 16
    Me.cboTipKat.Properties.ImmediatePopup = True
    Me.cboTipKat.Properties.NullText = ""
    Me.cboTipKat.Properties.ShowFooter = False
    Me.cboTipKat.Properties.ShowHeader = False
    Me.cboTipKat.Size = New System.Drawing.Size(170, 20)
    Me.cboTipKat.TabIndex = 51
    '
    'cboFirme
    '
    Me.cboFirme.EnterMoveNextControl = True
    Me.cboFirme.Location = New System.Drawing.Point(181, 10)
    Me.cboFirme.Name = "cboFirme"
    Me.cboFirme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboFirme.Properties.DropDownRows = 16
    Me.cboFirme.Properties.ImmediatePopup = True
    Me.cboFirme.Properties.NullText = ""
    Me.cboFirme.Properties.ShowFooter = False
    Me.cboFirme.Properties.ShowHeader = False
    Me.cboFirme.Size = New System.Drawing.Size(170, 20)
    Me.cboFirme.TabIndex = 52
    '
    'btnPrint
    '
    Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnPrint.Appearance.Options.UseTextOptions = True
    Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnPrint.Location = New System.Drawing.Point(691, 484)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(96, 32)
    Me.btnPrint.TabIndex = 53
    Me.btnPrint.Text = "print"
    '
    'PrintGControl
    '
    Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft Ltd."
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
    Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Sobe"
    Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink2})
    '
    'PrintableComponentLink2
    '
    Me.PrintableComponentLink2.Component = Me.SC
    Me.PrintableComponentLink2.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
    Me.PrintableComponentLink2.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PrintableComponentLink2.PrintingSystemBase = Me.PrintGControl
    '
    'PrintableComponentLink1
    '
    Me.PrintableComponentLink1.Component = Me.SC
    Me.PrintableComponentLink1.Landscape = True
    Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
    Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
    '
    'PictureEdit1
    '
    Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureEdit1.EditValue = resources1.GetObject("PictureEdit1.EditValue")
    Me.PictureEdit1.Location = New System.Drawing.Point(723, 7)
    Me.PictureEdit1.Name = "PictureEdit1"
    Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
    Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
    Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
    Me.PictureEdit1.TabIndex = 54
    '
    'imlSmall
    '
    Me.imlSmall.ImageStream = CType(resources1.GetObject("imlSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.imlSmall.TransparentColor = System.Drawing.Color.Magenta
    Me.imlSmall.Images.SetKeyName(0, "Open_16.png")
    Me.imlSmall.Images.SetKeyName(1, "arrow_right.png")
    Me.imlSmall.Images.SetKeyName(2, "code_edit_16.png")
    Me.imlSmall.Images.SetKeyName(3, "Folio_16.png")
    Me.imlSmall.Images.SetKeyName(4, "history_16.png")
    Me.imlSmall.Images.SetKeyName(5, "arrow right blue 16.png")
    Me.imlSmall.Images.SetKeyName(6, "arrow right green 16.png")
    Me.imlSmall.Images.SetKeyName(7, "arrow right red 16.png")
    '
    'GCFilteri
    '
    Me.GCFilteri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCFilteri.Controls.Add(Me.cboGrupa)
    Me.GCFilteri.Controls.Add(Me.ceSaUnassigned)
    Me.GCFilteri.Controls.Add(Me.cboTipKat)
    Me.GCFilteri.Controls.Add(Me.cboFirme)
    Me.GCFilteri.Location = New System.Drawing.Point(2, 2)
    Me.GCFilteri.Name = "GCFilteri"
    Me.GCFilteri.ShowCaption = False
    Me.GCFilteri.Size = New System.Drawing.Size(683, 40)
    Me.GCFilteri.TabIndex = 56
    Me.GCFilteri.Text = "Filter"
    '
    'cboGrupa
    '
    Me.cboGrupa.EnterMoveNextControl = True
    Me.cboGrupa.Location = New System.Drawing.Point(357, 10)
    Me.cboGrupa.Name = "cboGrupa"
    Me.cboGrupa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboGrupa.Properties.DropDownRows = 16
    Me.cboGrupa.Properties.ImmediatePopup = True
    Me.cboGrupa.Properties.NullText = ""
    Me.cboGrupa.Properties.ShowFooter = False
    Me.cboGrupa.Properties.ShowHeader = False
    Me.cboGrupa.Size = New System.Drawing.Size(170, 20)
    Me.cboGrupa.TabIndex = 53
    '
    'rgTimeLine
    '
    Me.rgTimeLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.rgTimeLine.EditValue = CType(0, Short)
    Me.rgTimeLine.Location = New System.Drawing.Point(691, 359)
    Me.rgTimeLine.Name = "rgTimeLine"
    Me.rgTimeLine.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.rgTimeLine.Properties.Appearance.Options.UseBackColor = True
    Me.rgTimeLine.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Time Line"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Sedmica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "dan")})
    Me.rgTimeLine.Size = New System.Drawing.Size(96, 81)
    Me.rgTimeLine.TabIndex = 57
    '
    'btnRefresh
    '
    Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnRefresh.Appearance.Options.UseTextOptions = True
    Me.btnRefresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnRefresh.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnRefresh.Location = New System.Drawing.Point(691, 322)
    Me.btnRefresh.Name = "btnRefresh"
    Me.btnRefresh.Size = New System.Drawing.Size(96, 32)
    Me.btnRefresh.TabIndex = 58
    Me.btnRefresh.Text = "Refresh"
    '
    'cmd01
    '
    Me.cmd01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd01.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd01.Appearance.Options.UseFont = True
    Me.cmd01.Appearance.Options.UseTextOptions = True
    Me.cmd01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd01.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd01.Location = New System.Drawing.Point(691, 190)
    Me.cmd01.Name = "cmd01"
    Me.cmd01.Size = New System.Drawing.Size(33, 32)
    Me.cmd01.TabIndex = 59
    Me.cmd01.Text = "1"
    '
    'cmd02
    '
    Me.cmd02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd02.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd02.Appearance.Options.UseFont = True
    Me.cmd02.Appearance.Options.UseTextOptions = True
    Me.cmd02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd02.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd02.Location = New System.Drawing.Point(723, 190)
    Me.cmd02.Name = "cmd02"
    Me.cmd02.Size = New System.Drawing.Size(33, 32)
    Me.cmd02.TabIndex = 60
    Me.cmd02.Text = "2"
    '
    'cmd03
    '
    Me.cmd03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd03.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd03.Appearance.Options.UseFont = True
    Me.cmd03.Appearance.Options.UseTextOptions = True
    Me.cmd03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd03.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd03.Location = New System.Drawing.Point(754, 190)
    Me.cmd03.Name = "cmd03"
    Me.cmd03.Size = New System.Drawing.Size(33, 32)
    Me.cmd03.TabIndex = 61
    Me.cmd03.Text = "3"
    '
    'cmd06
    '
    Me.cmd06.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd06.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd06.Appearance.Options.UseFont = True
    Me.cmd06.Appearance.Options.UseTextOptions = True
    Me.cmd06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd06.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd06.Location = New System.Drawing.Point(754, 221)
    Me.cmd06.Name = "cmd06"
    Me.cmd06.Size = New System.Drawing.Size(33, 32)
    Me.cmd06.TabIndex = 64
    Me.cmd06.Text = "6"
    '
    'cmd05
    '
    Me.cmd05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd05.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd05.Appearance.Options.UseFont = True
    Me.cmd05.Appearance.Options.UseTextOptions = True
    Me.cmd05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd05.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd05.Location = New System.Drawing.Point(723, 221)
    Me.cmd05.Name = "cmd05"
    Me.cmd05.Size = New System.Drawing.Size(33, 32)
    Me.cmd05.TabIndex = 63
    Me.cmd05.Text = "5"
    '
    'cmd04
    '
    Me.cmd04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd04.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd04.Appearance.Options.UseFont = True
    Me.cmd04.Appearance.Options.UseTextOptions = True
    Me.cmd04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd04.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd04.Location = New System.Drawing.Point(691, 221)
    Me.cmd04.Name = "cmd04"
    Me.cmd04.Size = New System.Drawing.Size(33, 32)
    Me.cmd04.TabIndex = 62
    Me.cmd04.Text = "4"
    '
    'cmd12
    '
    Me.cmd12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd12.Appearance.Options.UseFont = True
    Me.cmd12.Appearance.Options.UseTextOptions = True
    Me.cmd12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd12.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd12.Location = New System.Drawing.Point(754, 283)
    Me.cmd12.Name = "cmd12"
    Me.cmd12.Size = New System.Drawing.Size(33, 32)
    Me.cmd12.TabIndex = 70
    Me.cmd12.Text = "12"
    '
    'cmd11
    '
    Me.cmd11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd11.Appearance.Options.UseFont = True
    Me.cmd11.Appearance.Options.UseTextOptions = True
    Me.cmd11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd11.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd11.Location = New System.Drawing.Point(723, 283)
    Me.cmd11.Name = "cmd11"
    Me.cmd11.Size = New System.Drawing.Size(33, 32)
    Me.cmd11.TabIndex = 69
    Me.cmd11.Text = "11"
    '
    'cmd10
    '
    Me.cmd10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd10.Appearance.Options.UseFont = True
    Me.cmd10.Appearance.Options.UseTextOptions = True
    Me.cmd10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd10.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd10.Location = New System.Drawing.Point(691, 283)
    Me.cmd10.Name = "cmd10"
    Me.cmd10.Size = New System.Drawing.Size(33, 32)
    Me.cmd10.TabIndex = 68
    Me.cmd10.Text = "10"
    '
    'cmd09
    '
    Me.cmd09.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd09.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd09.Appearance.Options.UseFont = True
    Me.cmd09.Appearance.Options.UseTextOptions = True
    Me.cmd09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd09.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd09.Location = New System.Drawing.Point(754, 252)
    Me.cmd09.Name = "cmd09"
    Me.cmd09.Size = New System.Drawing.Size(33, 32)
    Me.cmd09.TabIndex = 67
    Me.cmd09.Text = "9"
    '
    'cmd08
    '
    Me.cmd08.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd08.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd08.Appearance.Options.UseFont = True
    Me.cmd08.Appearance.Options.UseTextOptions = True
    Me.cmd08.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd08.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd08.Location = New System.Drawing.Point(723, 252)
    Me.cmd08.Name = "cmd08"
    Me.cmd08.Size = New System.Drawing.Size(33, 32)
    Me.cmd08.TabIndex = 66
    Me.cmd08.Text = "8"
    '
    'cmd07
    '
    Me.cmd07.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmd07.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.cmd07.Appearance.Options.UseFont = True
    Me.cmd07.Appearance.Options.UseTextOptions = True
    Me.cmd07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmd07.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmd07.Location = New System.Drawing.Point(691, 252)
    Me.cmd07.Name = "cmd07"
    Me.cmd07.Size = New System.Drawing.Size(33, 32)
    Me.cmd07.TabIndex = 65
    Me.cmd07.Text = "7"
    '
    'cboGodina
    '
    Me.cboGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboGodina.EnterMoveNextControl = True
    Me.cboGodina.Location = New System.Drawing.Point(691, 164)
    Me.cboGodina.Name = "cboGodina"
    Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboGodina.Properties.DropDownRows = 16
    Me.cboGodina.Properties.ImmediatePopup = True
    Me.cboGodina.Properties.NullText = ""
    Me.cboGodina.Properties.ShowFooter = False
    Me.cboGodina.Properties.ShowHeader = False
    Me.cboGodina.Size = New System.Drawing.Size(96, 20)
    Me.cboGodina.TabIndex = 71
    '
    'cboDatum
    '
    Me.cboDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboDatum.EditValue = Nothing
    Me.cboDatum.Location = New System.Drawing.Point(691, 101)
    Me.cboDatum.Name = "cboDatum"
    Me.cboDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.cboDatum.Size = New System.Drawing.Size(96, 20)
    Me.cboDatum.TabIndex = 72
    '
    'cmdDatum
    '
    Me.cmdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdDatum.Appearance.Options.UseTextOptions = True
    Me.cmdDatum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.cmdDatum.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdDatum.Location = New System.Drawing.Point(737, 126)
    Me.cmdDatum.Name = "cmdDatum"
    Me.cmdDatum.Size = New System.Drawing.Size(50, 25)
    Me.cmdDatum.TabIndex = 73
    Me.cmdDatum.Text = ">"
    '
    'FrontDeskForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnIzlaz
    Me.ClientSize = New System.Drawing.Size(792, 566)
    Me.Controls.Add(Me.cmdDatum)
    Me.Controls.Add(Me.cboDatum)
    Me.Controls.Add(Me.cboGodina)
    Me.Controls.Add(Me.cmd12)
    Me.Controls.Add(Me.cmd11)
    Me.Controls.Add(Me.cmd10)
    Me.Controls.Add(Me.cmd09)
    Me.Controls.Add(Me.cmd08)
    Me.Controls.Add(Me.cmd07)
    Me.Controls.Add(Me.cmd06)
    Me.Controls.Add(Me.cmd05)
    Me.Controls.Add(Me.cmd04)
    Me.Controls.Add(Me.cmd03)
    Me.Controls.Add(Me.cmd02)
    Me.Controls.Add(Me.cmd01)
    Me.Controls.Add(Me.btnRefresh)
    Me.Controls.Add(Me.rgTimeLine)
    Me.Controls.Add(Me.GCFilteri)
    Me.Controls.Add(Me.PictureEdit1)
    Me.Controls.Add(Me.btnPrint)
    Me.Controls.Add(Me.btnToday)
    Me.Controls.Add(Me.btnIzlaz)
    Me.Controls.Add(Me.SC)
    Me.Controls.Add(Me.cboOpcije)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(640, 480)
    Me.Name = "FrontDeskForm"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Front Desk"
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PosjeteStorage, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SC, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ceSaUnassigned.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboTipKat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboFirme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GCFilteri, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GCFilteri.ResumeLayout(False)
    CType(Me.cboGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgTimeLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PosjeteStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents SC As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnToday As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceSaUnassigned As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboTipKat As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboFirme As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents imlSmall As System.Windows.Forms.ImageList
    Friend WithEvents GCFilteri As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboGrupa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgTimeLine As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd03 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd06 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd05 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd04 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd09 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd08 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd07 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdDatum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintableComponentLink2 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
