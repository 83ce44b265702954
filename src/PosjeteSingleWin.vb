' Partial DevExpress form class: the constructor builds the designer controls through
' InitializeComponent, and Dispose releases the designer component container before the base form
' cleans up. Friend fields expose editor controls and call-mode, status, date, time, type, room
' and callback values to other code in the same assembly.
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only disposed on an explicit Dispose call, not during finalization, and
        ' is skipped when the designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's own handles are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cocKATNIZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocKATFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaldo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMaster As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyRez As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDjete As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seDjete As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboSpol As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents deDatumDokumenta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblRodjenje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMjestoRod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatRod As DevExpress.XtraEditors.DateEdit

#Region "Declarations"

    Friend MyVrstaPoziva As modPosjete.PosjetaVrstaPoziva
    Friend MyStatusStavke As modPosjete.PosjetaStatusStavke
    Dim IsNew As Boolean = False
    Dim myLoading As Boolean = True
    Dim myOtacID As Integer = 0

    Friend MyID As Integer = -1
    ''' <summary>
    ''' Assigning Nothing to a Date yields Date.MinValue, not a null value.
    ''' </summary>
    Friend MyOdDat As Date = Nothing
    Friend MyDoDat As Date = Nothing

    Friend MyOdTime As String = ""
    Friend MyDoTime As String = ""

    Friend MyTip As String = ""
    Friend MyKat As String = ""

    Friend MySobaID As Integer = -1

    Friend isCopy As Boolean = False
    ''' <summary>
    ''' Stays Nothing until assigned, so any invocation must handle the unset case.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing
#End Region

    Dim fPartneri As PartneriForm
    Dim fResources As ResourcesForm
    Dim fEvents As EventsForm

End Class
