' Declares the designer half of a DevExpress XtraForm: grid columns, lookup, memo, text, date,
' calculator and check editors, buttons, group panels and tab pages, followed by private state
' flags and data-view fields. Each control is a Friend WithEvents field, so methods in any part of
' this partial class can attach to its events with Handles clauses, and code elsewhere in the same
' assembly can reach it. The flags, the row index and the data-view fields are private and shared
' by every member of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealUgovoriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These GridColumn fields hold no object until assigned. Because they are WithEvents,
    ''' assigning a new object detaches any Handles handlers from the old one and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents colA_Broj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA_Godina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA_Posto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblVrstaFakturisanja2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A LookUpEdit shows a drop-down list drawn from a data source and keeps its chosen value in
    ''' EditValue. That value can differ from the text shown.
    ''' </summary>
    Friend WithEvents cboVrstaFakturisanja2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents col_VrstaFakturisanja2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA_Uredjaj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA_PostoIznos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblBrojila As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xTPOstalo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblPunomocenik2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' MemoEdit is the multi-line text editor, so these fields accept line breaks. TextEdit fields
    ''' such as txtOznaka do not.
    ''' </summary>
    Friend WithEvents txtPunomocenik2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblPunomocenik1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPunomocenik1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblDokaz2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokaz2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblDokaz1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokaz1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents xTPDokumenti As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xTPAlerti As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents xTPEurostat As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' In DevExpress a GridControl hosts views. A GridView such as GVEurostat draws the rows and
    ''' owns the GridColumn objects in its Columns collection.
    ''' </summary>
    Friend WithEvents GCEurostat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVEurostat As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUGE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGE_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGE_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Through WithEvents, a Click handler for these buttons can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents cmdIzmjeniEurostat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNoviEurostat As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' GroupControl is a captioned container. Disabling or hiding it affects every editor placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents GPEurostat As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEurostatIznos As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CalcEdit is a numeric editor with a drop-down calculator. DateEdit returns a date, or
    ''' Nothing when cleared.
    ''' </summary>
    Friend WithEvents ceEurostatIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblEurostatDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deEurostatDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdNoviDok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCDokumenti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDokumenti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEkstenzija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVelicina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDirektorij As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCAlerti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVAlerti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAL_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAL_TEKST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAL_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdIzmjeniAlert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNoviAlert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GPAlerti As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' CheckEdit is a check box editor whose state is read through Checked or EditValue.
    ''' </summary>
    Friend WithEvents ceAlertAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents deAlertiDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblAlertTekst As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAlertiDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlertTekst As DevExpress.XtraEditors.TextEdit

    'variable koje ropisuju DB
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' All of these Boolean flags start False. Until code sets one, the form counts as not new, not
    ''' loading and not locked.
    ''' </summary>
    Private isNew As Boolean
    Private IsNewPoslovni As Boolean
    Private IsNewEurostat As Boolean
    Private isNewOstale As Boolean
    Private isNewAlert As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' The Integer fields start at 0 until assigned. Code that reads MyID or the other ID fields
    ''' before that gets 0, and these fields alone cannot tell that apart from a stored value of 0.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' cMain and the data set and view fields below are Nothing until assigned. Any member that
    ''' dereferences them earlier raises NullReferenceException.
    ''' </summary>
    Private cMain As classRealUgovor
    ''' <summary>
    ''' A DataView filters and sorts one DataTable, and edits made through it reach that table. A
    ''' DataViewManager keeps view settings for each table of a DataSet. The Objekti pair and the
    ''' main pair are separate fields and do not share a view.
    ''' </summary>
    Private dvManagerObjekti As DataViewManager
    Private dvObjekti As DataView
    Private dvManager As DataViewManager
    Private dvMain As DataView

End Class
