Partial Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colRMS_IZLAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCArtikli As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvArtikli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SIFRA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKomercijalist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpKomercijalist As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkKolicina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents mnuPanelDonjiVisible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents DonjiDokPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer3 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents DigiatlIznos As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMARZAV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZPOREZV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTRACUNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PlacanjePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer4 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVratiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblZbir As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKusur As DevExpress.XtraEditors.LabelControl

    Friend WithEvents colART_POS_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IzmjenaDokPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer5 As DevExpress.XtraBars.Docking.ControlContainer
End Class
