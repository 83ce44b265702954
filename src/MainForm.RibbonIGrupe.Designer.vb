Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibonAplikacije As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpGK As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgGKUnos As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents AppMenuRibbon As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents AppMenuOsnovni As DevExpress.XtraBars.Ribbon.ApplicationMenu

    Friend WithEvents OsnovniIzlaz As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OsnovniPromjenaFirme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OsnovniMojaFirma As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpVP As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpMP As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpPRO As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpSiS As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpSIF As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpPLACE As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpALATI As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpWEB As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgGKPartneri As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgGKIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgGKPDV As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgGKObrasci As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgGKPovrat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgVPOsnovno As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgVPServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgVPIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgVPPovrat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgMPOsnovno As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgMPServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgMPIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgMPPovrat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPROOsnovno As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPROServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPROIzvjestaji As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPROPovrat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgSS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgSSPovrat As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    Friend WithEvents rpgSI As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgSIF As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPLAOsnovno As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPLAObrasci As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPLAServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgALVirnani As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgALObrasci As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgALPutni As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgALOstalo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgWEBRazmjena As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgWEBPostavke As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgWEBServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgZadruge As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgPOMOC As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents rpHOTEL As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgHotelSifrarnici As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    Friend WithEvents rpREAL As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgReal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpSERVISI As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgServisi As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    Friend WithEvents OsnovniLicnePostavke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OsnovniAdminManager As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OsnovniIzborJezika As DevExpress.XtraBars.BarSubItem
    Friend WithEvents OsnovniBackUp As DevExpress.XtraBars.BarButtonItem
End Class
