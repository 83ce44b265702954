Partial Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents AlatiDokPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents mnuOsnovni As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ArtikliDokPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarIzmjeni As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarParametri As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnIzmjeni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReklamirani As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintX As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProvjeraArtikla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarPrint As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarReklamirani As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarProvjeraArtikla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup

    Friend WithEvents NavBarPresjekStanja As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarKrajDana As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarTestPrintera As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnTestPrintera As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNefiskalniRezim As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarRezimNefisk As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UnosDokPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents mnuPaneli As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPanelUnosVisible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuPanelAlatiVisible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuPanelArtikliVisible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
End Class
