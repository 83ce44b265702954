<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKCesijaForm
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
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCLista = New DevExpress.XtraGrid.GridControl()
        Me.GVLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblCesus = New DevExpress.XtraEditors.LabelControl()
        Me.txtCesus = New DevExpress.XtraEditors.TextEdit()
        Me.lblCedent = New DevExpress.XtraEditors.LabelControl()
        Me.txtCedent = New DevExpress.XtraEditors.TextEdit()
        Me.lblCesionar = New DevExpress.XtraEditors.LabelControl()
        Me.txtCesionar = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.seIznos = New DevExpress.XtraEditors.SpinEdit()
        Me.lblKontoPot = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPot = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoObav = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoObav = New DevExpress.XtraEditors.TextEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.seTip = New DevExpress.XtraEditors.SpinEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.lblNalog = New DevExpress.XtraEditors.LabelControl()
        Me.txtVN = New DevExpress.XtraEditors.TextEdit()
        Me.txtNalog = New DevExpress.XtraEditors.TextEdit()
        Me.deDatNalog = New DevExpress.XtraEditors.DateEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCesus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCedent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCesionar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoObav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGodina
        '
        Me.lblGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGodina.Location = New System.Drawing.Point(12, 15)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(60, 13)
        Me.lblGodina.TabIndex = 0
        Me.lblGodina.Text = "Godina"
        '
        'seGodina
        '
        Me.seGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodina.Location = New System.Drawing.Point(80, 12)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Size = New System.Drawing.Size(80, 20)
        Me.seGodina.TabIndex = 1
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(170, 9)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(90, 26)
        Me.btnUcitaj.TabIndex = 2
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCLista
        '
        Me.GCLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCLista.Location = New System.Drawing.Point(12, 40)
        Me.GCLista.MainView = Me.GVLista
        Me.GCLista.Name = "GCLista"
        Me.GCLista.Size = New System.Drawing.Size(736, 260)
        Me.GCLista.TabIndex = 3
        Me.GCLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVLista})
        '
        'GVLista
        '
        Me.GVLista.GridControl = Me.GCLista
        Me.GVLista.Name = "GVLista"
        Me.GVLista.OptionsBehavior.Editable = False
        Me.GVLista.OptionsView.ShowGroupPanel = False
        '
        'lblCesus
        '
        Me.lblCesus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCesus.Location = New System.Drawing.Point(12, 313)
        Me.lblCesus.Name = "lblCesus"
        Me.lblCesus.Size = New System.Drawing.Size(80, 13)
        Me.lblCesus.TabIndex = 4
        Me.lblCesus.Text = "Cesus"
        '
        'txtCesus
        '
        Me.txtCesus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCesus.Location = New System.Drawing.Point(100, 310)
        Me.txtCesus.Name = "txtCesus"
        Me.txtCesus.Size = New System.Drawing.Size(120, 20)
        Me.txtCesus.TabIndex = 5
        '
        'lblCedent
        '
        Me.lblCedent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCedent.Location = New System.Drawing.Point(240, 313)
        Me.lblCedent.Name = "lblCedent"
        Me.lblCedent.Size = New System.Drawing.Size(80, 13)
        Me.lblCedent.TabIndex = 6
        Me.lblCedent.Text = "Cedent"
        '
        'txtCedent
        '
        Me.txtCedent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCedent.Location = New System.Drawing.Point(330, 310)
        Me.txtCedent.Name = "txtCedent"
        Me.txtCedent.Size = New System.Drawing.Size(120, 20)
        Me.txtCedent.TabIndex = 7
        '
        'lblCesionar
        '
        Me.lblCesionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCesionar.Location = New System.Drawing.Point(470, 313)
        Me.lblCesionar.Name = "lblCesionar"
        Me.lblCesionar.Size = New System.Drawing.Size(80, 13)
        Me.lblCesionar.TabIndex = 8
        Me.lblCesionar.Text = "Cesionar"
        '
        'txtCesionar
        '
        Me.txtCesionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCesionar.Location = New System.Drawing.Point(560, 310)
        Me.txtCesionar.Name = "txtCesionar"
        Me.txtCesionar.Size = New System.Drawing.Size(120, 20)
        Me.txtCesionar.TabIndex = 9
        '
        'lblBroj
        '
        Me.lblBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBroj.Location = New System.Drawing.Point(12, 339)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(80, 13)
        Me.lblBroj.TabIndex = 10
        Me.lblBroj.Text = "Broj"
        '
        'txtBroj
        '
        Me.txtBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBroj.Location = New System.Drawing.Point(100, 336)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Size = New System.Drawing.Size(120, 20)
        Me.txtBroj.TabIndex = 11
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.Location = New System.Drawing.Point(240, 339)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(80, 13)
        Me.lblDatum.TabIndex = 12
        Me.lblDatum.Text = "Datum"
        '
        'deDatum
        '
        Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatum.Location = New System.Drawing.Point(330, 336)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDatum.TabIndex = 13
        '
        'lblIznos
        '
        Me.lblIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIznos.Location = New System.Drawing.Point(470, 339)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(80, 13)
        Me.lblIznos.TabIndex = 14
        Me.lblIznos.Text = "Iznos"
        '
        'seIznos
        '
        Me.seIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seIznos.Location = New System.Drawing.Point(560, 336)
        Me.seIznos.Name = "seIznos"
        Me.seIznos.Size = New System.Drawing.Size(120, 20)
        Me.seIznos.TabIndex = 15
        '
        'lblKontoPot
        '
        Me.lblKontoPot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKontoPot.Location = New System.Drawing.Point(12, 365)
        Me.lblKontoPot.Name = "lblKontoPot"
        Me.lblKontoPot.Size = New System.Drawing.Size(80, 13)
        Me.lblKontoPot.TabIndex = 16
        Me.lblKontoPot.Text = "Konto potr."
        '
        'txtKontoPot
        '
        Me.txtKontoPot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKontoPot.Location = New System.Drawing.Point(100, 362)
        Me.txtKontoPot.Name = "txtKontoPot"
        Me.txtKontoPot.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoPot.TabIndex = 17
        '
        'lblKontoObav
        '
        Me.lblKontoObav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKontoObav.Location = New System.Drawing.Point(240, 365)
        Me.lblKontoObav.Name = "lblKontoObav"
        Me.lblKontoObav.Size = New System.Drawing.Size(80, 13)
        Me.lblKontoObav.TabIndex = 18
        Me.lblKontoObav.Text = "Konto obav."
        '
        'txtKontoObav
        '
        Me.txtKontoObav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKontoObav.Location = New System.Drawing.Point(330, 362)
        Me.txtKontoObav.Name = "txtKontoObav"
        Me.txtKontoObav.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoObav.TabIndex = 19
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Location = New System.Drawing.Point(470, 365)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(80, 13)
        Me.lblTip.TabIndex = 20
        Me.lblTip.Text = "Tip"
        '
        'seTip
        '
        Me.seTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seTip.Location = New System.Drawing.Point(560, 362)
        Me.seTip.Name = "seTip"
        Me.seTip.Size = New System.Drawing.Size(60, 20)
        Me.seTip.TabIndex = 21
        '
        'lblNapomena
        '
        Me.lblNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNapomena.Location = New System.Drawing.Point(12, 391)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(80, 13)
        Me.lblNapomena.TabIndex = 22
        Me.lblNapomena.Text = "Napomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.Location = New System.Drawing.Point(100, 388)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Size = New System.Drawing.Size(648, 20)
        Me.txtNapomena.TabIndex = 23
        '
        'lblNalog
        '
        Me.lblNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNalog.Location = New System.Drawing.Point(12, 417)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Size = New System.Drawing.Size(100, 13)
        Me.lblNalog.TabIndex = 24
        Me.lblNalog.Text = "VN / nalog / datum"
        '
        'txtVN
        '
        Me.txtVN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtVN.Location = New System.Drawing.Point(120, 414)
        Me.txtVN.Name = "txtVN"
        Me.txtVN.Size = New System.Drawing.Size(60, 20)
        Me.txtVN.TabIndex = 25
        '
        'txtNalog
        '
        Me.txtNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNalog.Location = New System.Drawing.Point(186, 414)
        Me.txtNalog.Name = "txtNalog"
        Me.txtNalog.Size = New System.Drawing.Size(80, 20)
        Me.txtNalog.TabIndex = 26
        '
        'deDatNalog
        '
        Me.deDatNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatNalog.Location = New System.Drawing.Point(272, 414)
        Me.deDatNalog.Name = "deDatNalog"
        Me.deDatNalog.Size = New System.Drawing.Size(110, 20)
        Me.deDatNalog.TabIndex = 27
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 518)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 32)
        Me.btnNovi.TabIndex = 28
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 518)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 32)
        Me.btnSnimi.TabIndex = 29
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 518)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 32)
        Me.btnBrisi.TabIndex = 30
        Me.btnBrisi.Text = "Brisi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(300, 518)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(90, 32)
        Me.btnPrintaj.TabIndex = 31
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(396, 518)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(90, 32)
        Me.btnKnjizi.TabIndex = 32
        Me.btnKnjizi.Text = "Knjizi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(658, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 33
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKCesijaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.deDatNalog)
        Me.Controls.Add(Me.txtNalog)
        Me.Controls.Add(Me.txtVN)
        Me.Controls.Add(Me.lblNalog)
        Me.Controls.Add(Me.txtNapomena)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.seTip)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.txtKontoObav)
        Me.Controls.Add(Me.lblKontoObav)
        Me.Controls.Add(Me.txtKontoPot)
        Me.Controls.Add(Me.lblKontoPot)
        Me.Controls.Add(Me.seIznos)
        Me.Controls.Add(Me.lblIznos)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtBroj)
        Me.Controls.Add(Me.lblBroj)
        Me.Controls.Add(Me.txtCesionar)
        Me.Controls.Add(Me.lblCesionar)
        Me.Controls.Add(Me.txtCedent)
        Me.Controls.Add(Me.lblCedent)
        Me.Controls.Add(Me.txtCesus)
        Me.Controls.Add(Me.lblCesus)
        Me.Controls.Add(Me.GCLista)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblGodina)
        Me.Name = "GKCesijaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cesije"
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCesus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCedent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCesionar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoObav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblCesus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCesus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCedent As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCedent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCesionar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCesionar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seIznos As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblKontoPot As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoPot As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoObav As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoObav As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seTip As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatNalog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
