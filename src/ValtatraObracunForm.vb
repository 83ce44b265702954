' Declares the controls and state of a DevExpress XtraForm whose layout is built by
' InitializeComponent, called from the constructor. Controls are Friend WithEvents, so handlers
' elsewhere in the partial class can bind with Handles clauses and code in the same assembly can
' read them. Field initializers, including the XML path, run before the constructor body. Dispose
' releases the designer's component container before the base form cleans up.
Imports System.Data.SqlClient
Imports System.Xml
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ValtatraObracunForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means reassigning one of these fields detaches Handles-bound handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents cbDopNaPlate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents naPlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbObustaveO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents obustaveO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbPorezO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents porezO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbPorezT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents porezT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbCommisionT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents commisionT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbOtiOvtiT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents otiOvtiT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbBonusT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bonusT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbNetoO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents netoO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbNetoT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents netoT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPayRollTablica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A CalcEdit is a numeric editor with a dropdown calculator, read through its Value or
    ''' EditValue.
    ''' </summary>
    Friend WithEvents ceKurs As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnValtatraMjesecniIzvjestaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cePrevoz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceDnevniTO As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExcelProvjeraNAV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcelProvjeraNAVpri As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRaiffeisen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIntesa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTablicaKljucevi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUnicredit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreirajEvidenciju As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' These Friend integers start at zero until code in the same assembly assigns them.
    ''' </summary>
    Friend myID As Integer
    Friend myMjesec As Integer
    Friend myGodina As Integer
    Friend myDio As Integer
    ''' <summary>
    ''' Built once per instance by joining the user's My Documents folder with a fixed file name,
    ''' before InitializeComponent runs.
    ''' </summary>
    Private xmlKonta As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ValtatraKonta.xml"

    ''' <summary>
    ''' Holds Nothing until assigned.
    ''' </summary>
    Private dtNavision As DataTable

    ''' <summary>
    ''' Holds Nothing until assigned, so invoking it without a Nothing check would throw a
    ''' NullReferenceException.
    ''' </summary>
    Private _calbackRefresh As RefreshDelegat

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False from the finalizer, where
        ' managed objects must not be touched. components is Nothing when the designer created no
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form and its child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
