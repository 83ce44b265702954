' A designer-generated partial form declares the DevExpress and WinForms controls, grid columns
' and printing components the form uses. It also releases the form's component container. The
' designer-written part of the class creates and wires these fields. Dispose runs from the caller
' down to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose (disposing True) touches the container, since managed objects
        ' must not be used during finalization. The null check covers a form whose container was
        ' never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, whether or not the container existed, so its
        ' own handles are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so any method with a matching Handles clause stays
    ''' attached when the field is assigned a new control. Friend lets other code in the same
    ''' assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_new_temp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LookUpGrad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGRADID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKnjigaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_New_Multi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colGKM_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_sumnjivi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colBoja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_usporediGK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colNalog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cboMjesec As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colD_PDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblDPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboDPDV As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colDPDVNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colGKM_GALRANIA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblGalrania As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGalrania As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_virmani As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These declarations leave the type unqualified and rely on an imported namespace rather than
    ''' the full System.Windows.Forms path used above.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents cm_email As ToolStripMenuItem
    Friend WithEvents cm_EmailSaListom As ToolStripMenuItem
    Friend WithEvents colOSN2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOSN2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colTip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceBezRekap As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceUPDV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colGKM_GALRANIA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPOMENA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcJCI As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOPOMENA2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGalrania2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colPIB As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A class-level Dim field is Private and starts at 0 until code assigns it.
    ''' </summary>
    Dim MyID As Integer

End Class
