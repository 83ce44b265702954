' Designer-generated partial half of a DevExpress XtraForm that declares the form's controls and a
' few private state fields, and disposes the designer's component container. The controls include
' labels and text edits, among them four numbered VAL/IZNOS text-edit pairs, plus a time editor.
' There is also a bar manager with its dock controls and button items, a print popup menu, a
' drop-down button, an image list, an image combo box, and a layout control whose items carry the
' remaining captions. Dispose releases the container only on an explicit dispose and always chains
' to the base form so its own controls and handle are released.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PutniInoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is touched only when disposing is True, because during finalization other
        ' managed objects may already be gone. The Nothing check covers a form whose designer
        ' never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base XtraForm always gets to free its child controls and
        ' window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend makes them
    ''' reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents lblIsplatite As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPI_DANA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPI_DANA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPI_IZNOS2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPI_VAL2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPI_IZNOS1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Pairs numbered 1 to 4 are matched by suffix, but only pairs 1 and 2 have LabelControl fields
    ''' declared here.
    ''' </summary>
    Friend WithEvents txtPI_IZNOS4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_VAL4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_IZNOS3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_VAL3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_IZNOS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_VAL2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_IZNOS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPI_VAL1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPI_VAL1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPI_NAPUTSATI As DevExpress.XtraEditors.TimeEdit
    ''' <summary>
    ''' The four dock controls are the areas where the bar manager docks its bars; the BarButtonItem
    ''' fields below are items of that kind of manager.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnZbirnaKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZbirnaKnjizenjaPoDanima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZakljucnaKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreknjizavanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviNalogBlagajne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviUnosPoShemi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetaljiKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlagajnickiKM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlagajnickiDevize As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogIsplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlagajnickiKM_2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKreiranjeShemeKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNastavakKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintajPutniNalog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupPrintaj As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    ''' <summary>
    ''' Despite the lbl prefix, the fields that follow are LayoutControlItems, whose captions serve
    ''' as labels inside the layout group.
    ''' </summary>
    Friend WithEvents LayoutStavke As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblPI_OBEZBJEDENI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_NAPUTSATI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_NAPUTDAN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_PREVOZ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_BROJ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_PRAVAC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_GOSP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_TRAJATI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_KOJI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_POSLU As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPI_IMA As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is Private, and with no initializer these flags start as False and the
    ''' integers below start as 0.
    ''' </summary>
    Dim isLockedWindow As Boolean

    Dim isNew As Boolean

    Dim isLoading As Boolean

    Dim myRowIndex As Integer

    Dim originalIzmjeniTop As Integer

End Class
