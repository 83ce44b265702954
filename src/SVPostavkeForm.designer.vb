Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVPostavkeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SVPostavkeForm))
        Me.cboKontoVeleprodaje = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKontoVeleprodaje = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoMaloprodaje = New DevExpress.XtraEditors.LabelControl()
        Me.cboKontoMaloprodaje = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKontoStariDjelovi = New DevExpress.XtraEditors.LabelControl()
        Me.cboKontoStariDjelovi = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPostavke = New DevExpress.XtraEditors.GroupControl()
        Me.lblServis = New DevExpress.XtraEditors.LabelControl()
        Me.cmdDefault = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTEVEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTEMAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTESTARIDIJELOVI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.lblDefaults = New DevExpress.XtraEditors.LabelControl()
        CType(Me.cboKontoVeleprodaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKontoMaloprodaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKontoStariDjelovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPostavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPostavke.SuspendLayout()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboKontoVeleprodaje
        '
        Me.cboKontoVeleprodaje.EnterMoveNextControl = True
        Me.cboKontoVeleprodaje.Location = New System.Drawing.Point(19, 67)
        Me.cboKontoVeleprodaje.Name = "cboKontoVeleprodaje"
        Me.cboKontoVeleprodaje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKontoVeleprodaje.Properties.ImmediatePopup = True
        Me.cboKontoVeleprodaje.Properties.NullText = ""
        Me.cboKontoVeleprodaje.Properties.ShowFooter = False
        Me.cboKontoVeleprodaje.Properties.ShowHeader = False
        Me.cboKontoVeleprodaje.Size = New System.Drawing.Size(313, 20)
        Me.cboKontoVeleprodaje.TabIndex = 2
        '
        'lblKontoVeleprodaje
        '
        Me.lblKontoVeleprodaje.Location = New System.Drawing.Point(19, 48)
        Me.lblKontoVeleprodaje.Name = "lblKontoVeleprodaje"
        Me.lblKontoVeleprodaje.Size = New System.Drawing.Size(95, 13)
        Me.lblKontoVeleprodaje.TabIndex = 3
        Me.lblKontoVeleprodaje.Text = "lblKontoVeleprodaje"
        '
        'lblKontoMaloprodaje
        '
        Me.lblKontoMaloprodaje.Location = New System.Drawing.Point(19, 115)
        Me.lblKontoMaloprodaje.Name = "lblKontoMaloprodaje"
        Me.lblKontoMaloprodaje.Size = New System.Drawing.Size(97, 13)
        Me.lblKontoMaloprodaje.TabIndex = 5
        Me.lblKontoMaloprodaje.Text = "lblKontoMaloprodaje"
        '
        'cboKontoMaloprodaje
        '
        Me.cboKontoMaloprodaje.EnterMoveNextControl = True
        Me.cboKontoMaloprodaje.Location = New System.Drawing.Point(19, 134)
        Me.cboKontoMaloprodaje.Name = "cboKontoMaloprodaje"
        Me.cboKontoMaloprodaje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKontoMaloprodaje.Properties.ImmediatePopup = True
        Me.cboKontoMaloprodaje.Properties.NullText = ""
        Me.cboKontoMaloprodaje.Properties.ShowFooter = False
        Me.cboKontoMaloprodaje.Properties.ShowHeader = False
        Me.cboKontoMaloprodaje.Size = New System.Drawing.Size(313, 20)
        Me.cboKontoMaloprodaje.TabIndex = 4
        '
        'lblKontoStariDjelovi
        '
        Me.lblKontoStariDjelovi.Location = New System.Drawing.Point(19, 191)
        Me.lblKontoStariDjelovi.Name = "lblKontoStariDjelovi"
        Me.lblKontoStariDjelovi.Size = New System.Drawing.Size(92, 13)
        Me.lblKontoStariDjelovi.TabIndex = 7
        Me.lblKontoStariDjelovi.Text = "lblKontoStariDjelovi"
        '
        'cboKontoStariDjelovi
        '
        Me.cboKontoStariDjelovi.EnterMoveNextControl = True
        Me.cboKontoStariDjelovi.Location = New System.Drawing.Point(19, 210)
        Me.cboKontoStariDjelovi.Name = "cboKontoStariDjelovi"
        Me.cboKontoStariDjelovi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKontoStariDjelovi.Properties.ImmediatePopup = True
        Me.cboKontoStariDjelovi.Properties.NullText = ""
        Me.cboKontoStariDjelovi.Properties.ShowFooter = False
        Me.cboKontoStariDjelovi.Properties.ShowHeader = False
        Me.cboKontoStariDjelovi.Size = New System.Drawing.Size(313, 20)
        Me.cboKontoStariDjelovi.TabIndex = 6
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(364, 310)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.Location = New System.Drawing.Point(364, 272)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "print"
        '
        'GCPostavke
        '
        Me.GCPostavke.Controls.Add(Me.lblServis)
        Me.GCPostavke.Controls.Add(Me.cmdDefault)
        Me.GCPostavke.Controls.Add(Me.cboKontoStariDjelovi)
        Me.GCPostavke.Controls.Add(Me.lblKontoStariDjelovi)
        Me.GCPostavke.Controls.Add(Me.cboKontoMaloprodaje)
        Me.GCPostavke.Controls.Add(Me.lblKontoVeleprodaje)
        Me.GCPostavke.Controls.Add(Me.lblKontoMaloprodaje)
        Me.GCPostavke.Controls.Add(Me.cboKontoVeleprodaje)
        Me.GCPostavke.Location = New System.Drawing.Point(364, 1)
        Me.GCPostavke.Name = "GCPostavke"
        Me.GCPostavke.Size = New System.Drawing.Size(346, 331)
        Me.GCPostavke.TabIndex = 11
        Me.GCPostavke.Text = "GCPostavke"
        Me.GCPostavke.Visible = False
        '
        'lblServis
        '
        Me.lblServis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblServis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblServis.Location = New System.Drawing.Point(197, 23)
        Me.lblServis.Name = "lblServis"
        Me.lblServis.Size = New System.Drawing.Size(135, 13)
        Me.lblServis.TabIndex = 35
        Me.lblServis.Text = "lblServis"
        '
        'cmdDefault
        '
        Me.cmdDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDefault.Location = New System.Drawing.Point(19, 251)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(313, 52)
        Me.cmdDefault.TabIndex = 34
        Me.cmdDefault.Text = "Postavi za ovu Mašinu"
        Me.cmdDefault.Visible = False
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(346, 330)
        Me.GControl.TabIndex = 12
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colSKLADISTEVEL, Me.colSKLADISTEMAL, Me.colSKLADISTESTARIDIJELOVI})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 50
        '
        'colSKLADISTEVEL
        '
        Me.colSKLADISTEVEL.Caption = "skald vel"
        Me.colSKLADISTEVEL.FieldName = "SKLADISTEVEL"
        Me.colSKLADISTEVEL.Name = "colSKLADISTEVEL"
        Me.colSKLADISTEVEL.OptionsColumn.AllowEdit = False
        Me.colSKLADISTEVEL.OptionsColumn.AllowFocus = False
        Me.colSKLADISTEVEL.Visible = True
        Me.colSKLADISTEVEL.VisibleIndex = 1
        Me.colSKLADISTEVEL.Width = 100
        '
        'colSKLADISTEMAL
        '
        Me.colSKLADISTEMAL.Caption = "sklad mal"
        Me.colSKLADISTEMAL.FieldName = "SKLADISTEMAL"
        Me.colSKLADISTEMAL.Name = "colSKLADISTEMAL"
        Me.colSKLADISTEMAL.OptionsColumn.AllowEdit = False
        Me.colSKLADISTEMAL.OptionsColumn.AllowFocus = False
        Me.colSKLADISTEMAL.OptionsColumn.FixedWidth = True
        Me.colSKLADISTEMAL.Visible = True
        Me.colSKLADISTEMAL.VisibleIndex = 2
        Me.colSKLADISTEMAL.Width = 100
        '
        'colSKLADISTESTARIDIJELOVI
        '
        Me.colSKLADISTESTARIDIJELOVI.Caption = "rez"
        Me.colSKLADISTESTARIDIJELOVI.FieldName = "SKLADISTESTARIDIJELOVI"
        Me.colSKLADISTESTARIDIJELOVI.Name = "colSKLADISTESTARIDIJELOVI"
        Me.colSKLADISTESTARIDIJELOVI.OptionsColumn.AllowEdit = False
        Me.colSKLADISTESTARIDIJELOVI.OptionsColumn.AllowFocus = False
        Me.colSKLADISTESTARIDIJELOVI.Visible = True
        Me.colSKLADISTESTARIDIJELOVI.VisibleIndex = 3
        Me.colSKLADISTESTARIDIJELOVI.Width = 100
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(364, 234)
        Me.btnBrisi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(95, 32)
        Me.btnBrisi.TabIndex = 15
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(364, 196)
        Me.btnIzmjeni.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeni.TabIndex = 14
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(364, 158)
        Me.btnNovi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(95, 32)
        Me.btnNovi.TabIndex = 13
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'lblDefaults
        '
        Me.lblDefaults.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDefaults.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDefaults.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDefaults.Location = New System.Drawing.Point(409, 11)
        Me.lblDefaults.Name = "lblDefaults"
        Me.lblDefaults.Size = New System.Drawing.Size(50, 13)
        Me.lblDefaults.TabIndex = 16
        Me.lblDefaults.Text = "lblDefaults"
        '
        'SVPostavkeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(475, 354)
        Me.Controls.Add(Me.GCPostavke)
        Me.Controls.Add(Me.lblDefaults)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SVPostavkeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SVPostavkeForm"
        CType(Me.cboKontoVeleprodaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKontoMaloprodaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKontoStariDjelovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPostavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPostavke.ResumeLayout(False)
        Me.GCPostavke.PerformLayout()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cboKontoVeleprodaje As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKontoVeleprodaje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoMaloprodaje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboKontoMaloprodaje As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKontoStariDjelovi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboKontoStariDjelovi As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPostavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTEVEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTEMAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTESTARIDIJELOVI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cmdDefault As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDefaults As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblServis As DevExpress.XtraEditors.LabelControl
End Class
