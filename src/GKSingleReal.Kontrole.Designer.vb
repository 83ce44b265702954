Partial Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblUpozorenje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MruOpisKnjizenja As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents lblVezni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumDok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtProtukonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProtukonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnProtukonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePotrazuje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceDuguje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPDV As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpGrad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOsnovicaUlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblOsnovicaUlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpPDVKnjiga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceOsnovicaIzlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePDVIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVKnjiga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOsnovicaIzlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDPODani As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDVIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDPODatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GCVN As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
End Class
