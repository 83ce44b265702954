<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVNaloziForm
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
        Me.rgStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSEZ_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSEZ_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSEZ_PARTNERID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSEZ_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERVISER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSEZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNoviNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmijeniNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisiNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzNormativa = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzPrijenosnice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrijemni = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSES_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSES_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSES_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVRSTASERVISA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSES_IZDATNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSES_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmijeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisiStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.rgStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rgStatus
        '
        Me.rgStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rgStatus.Location = New System.Drawing.Point(12, 8)
        Me.rgStatus.Name = "rgStatus"
        Me.rgStatus.Size = New System.Drawing.Size(260, 26)
        Me.rgStatus.TabIndex = 0
        Me.rgStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "Aktivni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "Arhivirani")})
        Me.rgStatus.EditValue = CShort(0)
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(280, 9)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(85, 23)
        Me.btnOsvjezi.TabIndex = 1
        Me.btnOsvjezi.Text = "Osvježi"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(12, 40)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.Size = New System.Drawing.Size(876, 260)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSEZ_BROJ, Me.colSEZ_DATUM, Me.colSEZ_PARTNERID, Me.colKUPAC, Me.colAUTO, Me.colSEZ_VOZAC, Me.colSERVISER, Me.colSEZ_ID})
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsView.ShowGroupPanel = False
        '
        'colSEZ_BROJ
        '
        Me.colSEZ_BROJ.Caption = "Broj"
        Me.colSEZ_BROJ.FieldName = "SEZ_BROJ"
        Me.colSEZ_BROJ.Name = "colSEZ_BROJ"
        Me.colSEZ_BROJ.Visible = True
        Me.colSEZ_BROJ.VisibleIndex = 0
        '
        'colSEZ_DATUM
        '
        Me.colSEZ_DATUM.Caption = "Datum"
        Me.colSEZ_DATUM.FieldName = "SEZ_DATUM"
        Me.colSEZ_DATUM.Name = "colSEZ_DATUM"
        Me.colSEZ_DATUM.Visible = True
        Me.colSEZ_DATUM.VisibleIndex = 1
        '
        'colSEZ_PARTNERID
        '
        Me.colSEZ_PARTNERID.Caption = "Kupac"
        Me.colSEZ_PARTNERID.FieldName = "SEZ_PARTNERID"
        Me.colSEZ_PARTNERID.Name = "colSEZ_PARTNERID"
        Me.colSEZ_PARTNERID.Visible = True
        Me.colSEZ_PARTNERID.VisibleIndex = 2
        '
        'colKUPAC
        '
        Me.colKUPAC.Caption = "Naziv kupca"
        Me.colKUPAC.FieldName = "KUPAC"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 3
        '
        'colAUTO
        '
        Me.colAUTO.Caption = "Vozilo"
        Me.colAUTO.FieldName = "AUTO"
        Me.colAUTO.Name = "colAUTO"
        Me.colAUTO.Visible = True
        Me.colAUTO.VisibleIndex = 4
        '
        'colSEZ_VOZAC
        '
        Me.colSEZ_VOZAC.Caption = "Vozač"
        Me.colSEZ_VOZAC.FieldName = "SEZ_VOZAC"
        Me.colSEZ_VOZAC.Name = "colSEZ_VOZAC"
        Me.colSEZ_VOZAC.Visible = True
        Me.colSEZ_VOZAC.VisibleIndex = 5
        '
        'colSERVISER
        '
        Me.colSERVISER.Caption = "Serviser"
        Me.colSERVISER.FieldName = "SERVISER"
        Me.colSERVISER.Name = "colSERVISER"
        Me.colSERVISER.Visible = True
        Me.colSERVISER.VisibleIndex = 6
        '
        'colSEZ_ID
        '
        Me.colSEZ_ID.Caption = "ID"
        Me.colSEZ_ID.FieldName = "SEZ_ID"
        Me.colSEZ_ID.Name = "colSEZ_ID"
        '
        'btnNoviNalog
        '
        Me.btnNoviNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNoviNalog.Location = New System.Drawing.Point(12, 306)
        Me.btnNoviNalog.Name = "btnNoviNalog"
        Me.btnNoviNalog.Size = New System.Drawing.Size(85, 23)
        Me.btnNoviNalog.TabIndex = 3
        Me.btnNoviNalog.Text = "Novi nalog"
        '
        'btnIzmijeniNalog
        '
        Me.btnIzmijeniNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzmijeniNalog.Location = New System.Drawing.Point(103, 306)
        Me.btnIzmijeniNalog.Name = "btnIzmijeniNalog"
        Me.btnIzmijeniNalog.Size = New System.Drawing.Size(85, 23)
        Me.btnIzmijeniNalog.TabIndex = 4
        Me.btnIzmijeniNalog.Text = "Izmijeni"
        '
        'btnBrisiNalog
        '
        Me.btnBrisiNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisiNalog.Location = New System.Drawing.Point(194, 306)
        Me.btnBrisiNalog.Name = "btnBrisiNalog"
        Me.btnBrisiNalog.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisiNalog.TabIndex = 5
        Me.btnBrisiNalog.Text = "Briši"
        '
        'btnIzNormativa
        '
        Me.btnIzNormativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzNormativa.Location = New System.Drawing.Point(285, 306)
        Me.btnIzNormativa.Name = "btnIzNormativa"
        Me.btnIzNormativa.Size = New System.Drawing.Size(85, 23)
        Me.btnIzNormativa.TabIndex = 6
        Me.btnIzNormativa.Text = "Iz normativa"
        '
        'btnIzPrijenosnice
        '
        Me.btnIzPrijenosnice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzPrijenosnice.Location = New System.Drawing.Point(376, 306)
        Me.btnIzPrijenosnice.Name = "btnIzPrijenosnice"
        Me.btnIzPrijenosnice.Size = New System.Drawing.Size(95, 23)
        Me.btnIzPrijenosnice.TabIndex = 7
        Me.btnIzPrijenosnice.Text = "Iz prijenosnice"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(477, 306)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintaj.TabIndex = 8
        Me.btnPrintaj.Text = "Radni nalog"
        '
        'btnPrijemni
        '
        Me.btnPrijemni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrijemni.Location = New System.Drawing.Point(568, 306)
        Me.btnPrijemni.Name = "btnPrijemni"
        Me.btnPrijemni.Size = New System.Drawing.Size(85, 23)
        Me.btnPrijemni.TabIndex = 9
        Me.btnPrijemni.Text = "Prijemni list"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 336)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(876, 220)
        Me.GCSta.TabIndex = 10
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSES_SIFRA, Me.colART_NAZIV, Me.colART_JM, Me.colSES_KOL, Me.colSES_SERBR, Me.colVRSTASERVISA, Me.colSES_IZDATNICA, Me.colSES_ID})
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colSES_SIFRA
        '
        Me.colSES_SIFRA.Caption = "Šifra"
        Me.colSES_SIFRA.FieldName = "SES_SIFRA"
        Me.colSES_SIFRA.Name = "colSES_SIFRA"
        Me.colSES_SIFRA.Visible = True
        Me.colSES_SIFRA.VisibleIndex = 0
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "Naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        '
        'colSES_KOL
        '
        Me.colSES_KOL.Caption = "Količina"
        Me.colSES_KOL.FieldName = "SES_KOL"
        Me.colSES_KOL.Name = "colSES_KOL"
        Me.colSES_KOL.Visible = True
        Me.colSES_KOL.VisibleIndex = 3
        '
        'colSES_SERBR
        '
        Me.colSES_SERBR.Caption = "Ser. broj"
        Me.colSES_SERBR.FieldName = "SES_SERBR"
        Me.colSES_SERBR.Name = "colSES_SERBR"
        Me.colSES_SERBR.Visible = True
        Me.colSES_SERBR.VisibleIndex = 4
        '
        'colVRSTASERVISA
        '
        Me.colVRSTASERVISA.Caption = "Vrsta servisa"
        Me.colVRSTASERVISA.FieldName = "VRSTASERVISA"
        Me.colVRSTASERVISA.Name = "colVRSTASERVISA"
        Me.colVRSTASERVISA.Visible = True
        Me.colVRSTASERVISA.VisibleIndex = 5
        '
        'colSES_IZDATNICA
        '
        Me.colSES_IZDATNICA.Caption = "Izdatnica"
        Me.colSES_IZDATNICA.FieldName = "SES_IZDATNICA"
        Me.colSES_IZDATNICA.Name = "colSES_IZDATNICA"
        Me.colSES_IZDATNICA.Visible = True
        Me.colSES_IZDATNICA.VisibleIndex = 6
        '
        'colSES_ID
        '
        Me.colSES_ID.Caption = "ID"
        Me.colSES_ID.FieldName = "SES_ID"
        Me.colSES_ID.Name = "colSES_ID"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(12, 566)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(85, 23)
        Me.btnNovaStavka.TabIndex = 11
        Me.btnNovaStavka.Text = "Nova stavka"
        '
        'btnIzmijeniStavku
        '
        Me.btnIzmijeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzmijeniStavku.Location = New System.Drawing.Point(103, 566)
        Me.btnIzmijeniStavku.Name = "btnIzmijeniStavku"
        Me.btnIzmijeniStavku.Size = New System.Drawing.Size(85, 23)
        Me.btnIzmijeniStavku.TabIndex = 12
        Me.btnIzmijeniStavku.Text = "Izmijeni"
        '
        'btnBrisiStavku
        '
        Me.btnBrisiStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisiStavku.Location = New System.Drawing.Point(194, 566)
        Me.btnBrisiStavku.Name = "btnBrisiStavku"
        Me.btnBrisiStavku.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisiStavku.TabIndex = 13
        Me.btnBrisiStavku.Text = "Briši"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 566)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SVNaloziForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisiStavku)
        Me.Controls.Add(Me.btnIzmijeniStavku)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.btnPrijemni)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzPrijenosnice)
        Me.Controls.Add(Me.btnIzNormativa)
        Me.Controls.Add(Me.btnBrisiNalog)
        Me.Controls.Add(Me.btnIzmijeniNalog)
        Me.Controls.Add(Me.btnNoviNalog)
        Me.Controls.Add(Me.GCZag)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.rgStatus)
        Me.Name = "SVNaloziForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servis vozila - radni nalozi"
        CType(Me.rgStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rgStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSEZ_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSEZ_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSEZ_PARTNERID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKUPAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAUTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSEZ_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERVISER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSEZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNoviNalog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmijeniNalog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisiNalog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzNormativa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzPrijenosnice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrijemni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSES_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSES_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSES_SERBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVRSTASERVISA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSES_IZDATNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSES_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmijeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisiStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
