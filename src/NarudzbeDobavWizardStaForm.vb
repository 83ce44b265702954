' Designer-generated half of a DevExpress form that declares its grid columns, lookup editor and
' label controls, together with the data sets, tables, selection helpers and values the form's
' code works with. Dispose releases the designer's component container before handing off to the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NarudzbeDobavWizardStaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal; on the finalizer path, or when no
        ' designer components exist, this step is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base XtraForm cleans up after the child components, so this call stays last.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colSKC_NCZamjenski As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBRZamjenski As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZZamjenski As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnKolNeisporuceno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKolNeisporuceno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnDatumZadnje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumZadnje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSKC_FC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_FV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKatBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUPAUZamjenskim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRODAJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRASPOLOZIVO2 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Declared with Dim, so these fields are private to the class, while the Friend fields can be
    ''' set from anywhere in the assembly.
    ''' </summary>
    Dim globDS As DataSet
    Friend myNaDan As Date
    Friend myDobavljac As String
    Friend myZagID As Integer
    Friend myKonto As Short
    Friend doneseniDT As DataTable

    ''' <summary>
    ''' These five selection fields are independent and not initialised here, so each stays Nothing
    ''' until assigned.
    ''' </summary>
    Dim selektProizv As GridCheckMarkSelection
    Dim selektUvoznik As GridCheckMarkSelection
    Dim selektGrupe As GridCheckMarkSelection
    Dim selektMarka As GridCheckMarkSelection
    Dim selektBrend As GridCheckMarkSelection

    Dim DTStavke As DataTable

    Dim trenutnaFC As Decimal

    ''' <summary>
    ''' Invoking this delegate while it is still Nothing throws a NullReferenceException, so it must
    ''' be assigned first.
    ''' </summary>
    Private _RepopulateCallback As SetNapomeneDelegat
    Dim myOldKol As Decimal

End Class
