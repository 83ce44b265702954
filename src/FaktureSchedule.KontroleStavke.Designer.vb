Partial Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colRMS_IZLAZVPV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMPV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutStavki As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ceIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePopustPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMPC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtPorez As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPorezPos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCUkupno As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblUkupnoFaktura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVPC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarzaPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblSifra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKolicina As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblNC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblMarza As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblMarzaIznos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblVPC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUkupno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPorez2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPorez3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblMPC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPopustPos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPopustIznos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblIznos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPopustOpis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPopustOpisLabla As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtPopustOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPopustRacunica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPopustRacunica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPopustOpis As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboVrstaFakture As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtDodatniOpis As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtGarancija As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerijskiBrojevi As DevExpress.XtraLayout.LayoutControlItem
End Class
