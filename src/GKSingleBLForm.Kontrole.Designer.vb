Partial Class GKSingleBLForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GCVN As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtKontoTroska As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoTroska As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisKnjizenja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatumDok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePotrazuje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceDuguje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPDV As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceOsnovicaUlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblOsnovicaUlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpPDVKnjiga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPDVKnjiga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePDVIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOsnovicaIzlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblOsnovicaIzlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKontoBlagajne As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKontoBlagajne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoBlagajne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePrethodniSaldo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPrethodniSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dePrethodniDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumOd As DevExpress.XtraEditors.LabelControl

End Class
