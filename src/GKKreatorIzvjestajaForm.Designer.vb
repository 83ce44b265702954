<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKKreatorIzvjestajaForm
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
        Me.GCIzvjestaji = New DevExpress.XtraGrid.GridControl()
        Me.GVIzvjestaji = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.GCDefinicija = New DevExpress.XtraGrid.GridControl()
        Me.GVDefinicija = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.chkKontaNaDrugom = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPuniPromet = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCIzvjestaji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVIzvjestaji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDefinicija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVDefinicija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKontaNaDrugom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPuniPromet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCIzvjestaji
        '
        Me.GCIzvjestaji.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCIzvjestaji.Location = New System.Drawing.Point(12, 12)
        Me.GCIzvjestaji.MainView = Me.GVIzvjestaji
        Me.GCIzvjestaji.Name = "GCIzvjestaji"
        Me.GCIzvjestaji.Size = New System.Drawing.Size(240, 490)
        Me.GCIzvjestaji.TabIndex = 0
        Me.GCIzvjestaji.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVIzvjestaji})
        '
        'GVIzvjestaji
        '
        Me.GVIzvjestaji.GridControl = Me.GCIzvjestaji
        Me.GVIzvjestaji.Name = "GVIzvjestaji"
        Me.GVIzvjestaji.OptionsBehavior.Editable = False
        Me.GVIzvjestaji.OptionsView.ShowGroupPanel = False
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Location = New System.Drawing.Point(264, 15)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(60, 13)
        Me.lblNaziv.TabIndex = 1
        Me.lblNaziv.Text = "Naziv"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.Location = New System.Drawing.Point(330, 12)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(300, 20)
        Me.txtNaziv.TabIndex = 2
        '
        'GCDefinicija
        '
        Me.GCDefinicija.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCDefinicija.Location = New System.Drawing.Point(264, 40)
        Me.GCDefinicija.MainView = Me.GVDefinicija
        Me.GCDefinicija.Name = "GCDefinicija"
        Me.GCDefinicija.Size = New System.Drawing.Size(524, 400)
        Me.GCDefinicija.TabIndex = 3
        Me.GCDefinicija.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDefinicija})
        '
        'GVDefinicija
        '
        Me.GVDefinicija.GridControl = Me.GCDefinicija
        Me.GVDefinicija.Name = "GVDefinicija"
        Me.GVDefinicija.OptionsBehavior.Editable = False
        Me.GVDefinicija.OptionsView.ShowGroupPanel = False
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdDatum.Location = New System.Drawing.Point(264, 453)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblOdDatum.TabIndex = 4
        Me.lblOdDatum.Text = "Od datuma"
        '
        'deOdDatum
        '
        Me.deOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deOdDatum.Location = New System.Drawing.Point(340, 450)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(110, 20)
        Me.deOdDatum.TabIndex = 5
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDoDatum.Location = New System.Drawing.Point(460, 453)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblDoDatum.TabIndex = 6
        Me.lblDoDatum.Text = "Do datuma"
        '
        'deDoDatum
        '
        Me.deDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDoDatum.Location = New System.Drawing.Point(536, 450)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(110, 20)
        Me.deDoDatum.TabIndex = 7
        '
        'chkKontaNaDrugom
        '
        Me.chkKontaNaDrugom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkKontaNaDrugom.Location = New System.Drawing.Point(264, 478)
        Me.chkKontaNaDrugom.Name = "chkKontaNaDrugom"
        Me.chkKontaNaDrugom.Size = New System.Drawing.Size(120, 19)
        Me.chkKontaNaDrugom.TabIndex = 8
        Me.chkKontaNaDrugom.Properties.Caption = "Drugi jezik"
        '
        'chkPuniPromet
        '
        Me.chkPuniPromet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPuniPromet.Location = New System.Drawing.Point(400, 478)
        Me.chkPuniPromet.Name = "chkPuniPromet"
        Me.chkPuniPromet.Size = New System.Drawing.Size(120, 19)
        Me.chkPuniPromet.TabIndex = 9
        Me.chkPuniPromet.Properties.Caption = "Puni promet"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 518)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(80, 32)
        Me.btnNovi.TabIndex = 10
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(98, 518)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(80, 32)
        Me.btnSnimi.TabIndex = 11
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(184, 518)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(80, 32)
        Me.btnBrisi.TabIndex = 12
        Me.btnBrisi.Text = "Brisi"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(270, 518)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(80, 32)
        Me.btnExport.TabIndex = 13
        Me.btnExport.Text = "Export"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(356, 518)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(80, 32)
        Me.btnPrintaj.TabIndex = 14
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(708, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(80, 32)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKKreatorIzvjestajaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.chkPuniPromet)
        Me.Controls.Add(Me.chkKontaNaDrugom)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.GCDefinicija)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.GCIzvjestaji)
        Me.Name = "GKKreatorIzvjestajaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kreator izvjestaja"
        CType(Me.GCIzvjestaji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVIzvjestaji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCDefinicija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVDefinicija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKontaNaDrugom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPuniPromet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCIzvjestaji As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVIzvjestaji As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCDefinicija As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDefinicija As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkKontaNaDrugom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPuniPromet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
