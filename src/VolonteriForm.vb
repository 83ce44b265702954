' Designer-side half of a DevExpress XtraForm that declares the form's labels, text editors,
' calculator editors and two grid columns as fields. It also releases the designer's component
' container when the form is disposed.
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VolonteriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class attach through a Handles clause; these fields
    ''' hold Nothing until something assigns them.
    ''' </summary>
    Friend WithEvents lblKontoObTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoTrPR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoTrTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoObPR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoObTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoTrPR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoTrTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoObPR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoObTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoTrPR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoTrTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPRIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTOIznos As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CalcEdit fields take numeric values through a drop-down calculator.
    ''' </summary>
    Friend WithEvents cePRIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceTOIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPRIznos2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePRIznos2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblTOIznos2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceTOIznos2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colVS_TO_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS_PR_IZNOS As DevExpress.XtraGrid.Columns.GridColumn

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so it is checked before use; it is disposed only when
        ' disposing is True, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
