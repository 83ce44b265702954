<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Obrazac1450Form
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is False when called from the finalizer, and then other managed objects must
        ' not be touched. The components container is Nothing if the form never created one, so it
        ' is checked before use.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, even when components is Nothing, so the base form still
        ' releases its controls and window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents col05B As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col06A As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. They start as False, 0 and
    ''' Nothing. The String fields are Nothing until assigned, not an empty string, so reading them
    ''' too early needs a Nothing check.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean
    Dim myRowIndex As Integer
    Dim putDoXML As String
    Dim myTip As String
    Dim MyTitle As String
    Dim myID As String
End Class
