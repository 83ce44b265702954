' Designer-generated part of a DevExpress form that declares its buttons, lookup editors and pivot
' grid fields, plus one DataSet named "Plate"; the constructor calls InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlateStatistikaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, as during finalization, managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents btnSnimi3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCSV3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpDodaci As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnBrisi4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUcitaj4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCSV4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpObustave As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colDIO2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colODJEL3 As DevExpress.XtraPivotGrid.PivotGridField

    ''' <summary>
    ''' Created once per form instance and shared by all its code.
    ''' </summary>
    Dim XDS As New DataSet("Plate")

End Class
