' Designer-side part of a DevExpress form that declares its editor, grid column and button fields
' and releases the designer's component container when the form is disposed.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KontaBudzetForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colObrJed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdRaporediRebalans As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRaporediBudget As DevExpress.XtraEditors.SimpleButton

    Private cKonto As classKonta

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only released on an explicit Dispose call, never during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case.
        MyBase.Dispose(disposing)
    End Sub
End Class
