<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpitnaDatumiForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpitnaDatumiForm))
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.ceKontaNaDrugom = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDrugiJezik = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintCSVraw = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.chkPuniPromet = New DevExpress.XtraEditors.CheckEdit()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblExportPoruka = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKontaNaDrugom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPuniPromet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(259, 13)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CType(Me.cboPeriodi.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 23
        Me.cboPeriodi.TabStop = False
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(28, 41)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 2
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deDoDatum
        '
        Me.deDoDatum.EditValue = Nothing
        Me.deDoDatum.EnterMoveNextControl = True
        Me.deDoDatum.Location = New System.Drawing.Point(127, 38)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        CType(Me.deDoDatum.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatum.Properties.Mask.EditMask = ""
        Me.deDoDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 33, 0)
        Me.deDoDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDoDatum.TabIndex = 3
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(28, 15)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(55, 13)
        Me.lblOdDatum.TabIndex = 0
        Me.lblOdDatum.Text = "lblOdDatum"
        '
        'deOdDatum
        '
        Me.deOdDatum.EditValue = Nothing
        Me.deOdDatum.EnterMoveNextControl = True
        Me.deOdDatum.Location = New System.Drawing.Point(127, 12)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        CType(Me.deOdDatum.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatum.Properties.Mask.EditMask = ""
        Me.deOdDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 22, 0)
        Me.deOdDatum.Size = New System.Drawing.Size(126, 20)
        Me.deOdDatum.TabIndex = 1
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = CType(0, Short)
        Me.RadioGroup1.Location = New System.Drawing.Point(12, 113)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "sint"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "an"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "det"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "prom (det)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "uspor pregled (deta)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "promet (anal)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "uspor promet (analit)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "budget")})
        Me.RadioGroup1.Size = New System.Drawing.Size(297, 169)
        Me.RadioGroup1.TabIndex = 5
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 292)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        '
        'ceKontaNaDrugom
        '
        Me.ceKontaNaDrugom.EnterMoveNextControl = True
        Me.ceKontaNaDrugom.Location = New System.Drawing.Point(127, 64)
        Me.ceKontaNaDrugom.Name = "ceKontaNaDrugom"
        Me.ceKontaNaDrugom.Properties.Caption = "ceKontaNaDrugom"
        Me.ceKontaNaDrugom.Size = New System.Drawing.Size(182, 19)
        Me.ceKontaNaDrugom.TabIndex = 4
        Me.ceKontaNaDrugom.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnEmail, Me.btnDrugiJezik, Me.btnPrintCSV, Me.btnPrintCSVraw})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(323, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 336)
        Me.barDockControlBottom.Size = New System.Drawing.Size(323, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 336)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(323, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 336)
        '
        'btnEmail
        '
        Me.btnEmail.Caption = "E-Mail"
        Me.btnEmail.Id = 0
        Me.btnEmail.Name = "btnEmail"
        '
        'btnDrugiJezik
        '
        Me.btnDrugiJezik.Caption = "drugi jezik"
        Me.btnDrugiJezik.Id = 1
        Me.btnDrugiJezik.Name = "btnDrugiJezik"
        '
        'btnPrintCSV
        '
        Me.btnPrintCSV.Caption = "btnPrintCSV"
        Me.btnPrintCSV.Glyph = CType(resources.GetObject("btnPrintCSV.Glyph"), System.Drawing.Image)
        Me.btnPrintCSV.Id = 2
        Me.btnPrintCSV.Name = "btnPrintCSV"
        '
        'btnPrintCSVraw
        '
        Me.btnPrintCSVraw.Caption = "btnPrintCSVraw"
        Me.btnPrintCSVraw.Glyph = CType(resources.GetObject("btnPrintCSVraw.Glyph"), System.Drawing.Image)
        Me.btnPrintCSVraw.Id = 3
        Me.btnPrintCSVraw.Name = "btnPrintCSVraw"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.DropDownControl = Me.PopupPrint
        Me.btnPrintaj.Location = New System.Drawing.Point(213, 292)
        Me.btnPrintaj.MenuManager = Me.BarManager1
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrintaj, Me.PopupPrint)
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 7
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintCSVraw)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'chkPuniPromet
        '
        Me.chkPuniPromet.EnterMoveNextControl = True
        Me.chkPuniPromet.Location = New System.Drawing.Point(127, 89)
        Me.chkPuniPromet.Name = "chkPuniPromet"
        Me.chkPuniPromet.Properties.Caption = "chkPuniPromet"
        Me.chkPuniPromet.Size = New System.Drawing.Size(182, 19)
        Me.chkPuniPromet.TabIndex = 28
        Me.chkPuniPromet.Visible = False
        '
        'FBD
        '
        Me.FBD.ShowNewFolderButton = False
        '
        'lblExportPoruka
        '
        Me.lblExportPoruka.AutoSize = True
        Me.lblExportPoruka.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblExportPoruka.Location = New System.Drawing.Point(24, 166)
        Me.lblExportPoruka.Name = "lblExportPoruka"
        Me.lblExportPoruka.Size = New System.Drawing.Size(288, 23)
        Me.lblExportPoruka.TabIndex = 33
        Me.lblExportPoruka.Text = "Export u toku...molimo pričekajte"
        Me.lblExportPoruka.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(127, 296)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'UpitnaDatumiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(323, 336)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.lblExportPoruka)
        Me.Controls.Add(Me.chkPuniPromet)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.ceKontaNaDrugom)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpitnaDatumiForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UpitnaDatumiForm"
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKontaNaDrugom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPuniPromet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFD As SaveFileDialog
    Friend WithEvents ceKontaNaDrugom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDrugiJezik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPrintCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintCSVraw As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chkPuniPromet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FBD As FolderBrowserDialog
    Friend WithEvents lblExportPoruka As Label
    Friend WithEvents Button1 As Button
End Class
