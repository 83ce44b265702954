' Designer half of the SVVozila DevExpress form. It declares the form's controls as WithEvents
' fields: five grid controls, each paired with its own GridView and columns, plus a lookup
' repository item, a printing system with two printable links, and a drop-down print button backed
' by a popup menu and bar manager. Dispose releases the shared components container before the
' base form cleans itself up. Two plain private fields, isLoading and myID, hold form state that
' the designer does not set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SVVozila
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only dispose the container on an explicit Dispose call (disposing True); on the
        ' finalizer path other managed objects may already be gone, and components stays Nothing
        ' when no component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not components existed, so the form's own window handle
        ' and child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other code attach handlers to these controls with Handles clauses;
    ''' reassigning a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents colMOT_BROJMOTORA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMOT_DATUMUGRADNJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMOT_VRSTAMOTORA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCVlasnici As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVlasnici As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVL_PARTNERID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVL_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCVozaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVozaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVO_IME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVO_JMBG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVO_ADRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVO_TELEFON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVO_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCHistorija As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVHistorija As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colHI_KM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_IDSERVISER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCHistorija2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVHistorija2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colHI_KM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_DATUM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_IDSERVISER2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHI_SIFRA2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A lookup repository item can be assigned to a grid column so the column shows a display
    ''' value in place of the stored key.
    ''' </summary>
    Friend WithEvents repVlasnik As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopUpPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PopUpPrint_Historija As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarManager must exist on the form for the popup menu and its button items to work; the
    ''' four dock controls are the docking areas it creates.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PrintableComponentLink2 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colTREN_VOZAC As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Starts False, the Boolean default, until other code sets it.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' Starts at 0, the Integer default, until it is assigned.
    ''' </summary>
    Private myID As Integer

End Class
