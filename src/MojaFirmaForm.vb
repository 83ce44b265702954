' Declares the fields of a DevExpress form: a designer components container, editors paired with
' layout items that place them, and some private state. The editors and layout items are declared
' Friend WithEvents, so handler methods in the class can bind to their events with Handles
' clauses, and assigning a new control to a field moves those bindings to it. The
' DesignerGenerated attribute marks the class as Windows Forms designer output, which the designer
' rewrites. The private state is a loading flag, a classPartneri reference, two image-change flags
' and two Thread references.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MojaFirmaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' IContainer that the Windows Forms designer pattern uses for non-visual components, so
    ''' disposing it disposes them together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields prefixed lbl are LayoutControlItem cells, not editors; each cell hosts an editor
    ''' inside the layout and shows its caption.
    ''' </summary>
    Friend WithEvents lblUslugaPlin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPlinVC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUslugaToplaVoda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblToplaVodaVC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUslugaGrijanje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblGrijanjeVC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUslugaHladjenje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblHladjenjeVC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUslugaLozUlje As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A LayoutControlGroup holds layout items as one group, so its items are arranged and shown
    ''' together.
    ''' </summary>
    Friend WithEvents LayoutBuild As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' SimpleButton declared WithEvents so that a Click handler can attach through a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents bntManager As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblbtnManager As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtInicDPOPred As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInicDPO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblInicDPO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblInicDPOPred As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' LookUpEdit is a drop-down bound to a data source, and its selection is read through
    ''' EditValue.
    ''' </summary>
    Friend WithEvents LookUpVrstaFirme As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' CheckEdit holds a checked state for a yes or no setting.
    ''' </summary>
    Friend WithEvents ceUSistemuPDV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblUSistemuPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblVrstaFirme As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ComboBoxEdit picks from a fixed list of items rather than a bound data source.
    ''' </summary>
    Friend WithEvents cboImgExtenzije As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblImgExtenzije As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ceZatvaranjeHronoloski As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblZatvaranjeHronoloski As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpDobStr As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpDobBH As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDobPravnoBH As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDobPravnoStr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpValuta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDomVal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtBanka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBanka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRacun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRacun As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtEMIKonta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEMIKonta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpKupacPrelazni As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKontoKupacPrelazni As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpDobavPrelazni As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKontoDobavPrelazni As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpUslugaIR As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblUslugaIR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnGodine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboPracenjeRokova As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLyoness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLyoness As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPracenjeRokova As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtLyonessToken As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLyonessSecret As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLyonessSecret As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblLyonessToken As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level declares a Private field, so this flag starts False until code sets it.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Starts as Nothing until a classPartneri instance is assigned.
    ''' </summary>
    Dim cPartner As classPartneri


    ''pravim flag za promjenu slike headera i footera te ako je neka promjenjena idem na refresh
    Dim bSlikaHeaderPromjenjena As Boolean
    Dim bSlikaFooterPromjenjena As Boolean
    'Multithreading Refresh Slike Window
    Dim RefreshHeaderThread As System.Threading.Thread
    ''' <summary>
    ''' Both Thread references are Nothing until created, and a Thread object can be started only
    ''' once, so each refresh run needs a new instance; code running on these threads must marshal
    ''' any control access back to the UI thread.
    ''' </summary>
    Dim RefreshFooterThread As System.Threading.Thread


End Class
