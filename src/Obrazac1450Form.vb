' A DevExpress form whose partial class declares grid columns, separators, a label and state
' fields, and gives many text editors a single focus handler. Whenever any listed editor receives
' focus, its whole text is selected, so typing replaces the value.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Obrazac1450Form
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When called from the finalizer (disposing False), the managed container is left alone,
        ' and components is Nothing if the designer added nothing to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every path, so its own controls and handle are released
        ' even without a container.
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

    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean
    Dim myRowIndex As Integer
    Dim putDoXML As String
    Dim myTip As String
    Dim MyTitle As String
    Dim myID As String

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles t01A.GotFocus, t01B.GotFocus, t01BR.GotFocus, t01REF.GotFocus, t01TEL.GotFocus, t02A.GotFocus,
            t02B.GotFocus, t02BRA.GotFocus, t02BRB.GotFocus, t02C.GotFocus, t03BR.GotFocus, t04BR.GotFocus,
            t05A.GotFocus, t05B.GotFocus, t05C.GotFocus, t06A.GotFocus, t06B.GotFocus, t07A.GotFocus, t07B.GotFocus,
            t07C.GotFocus, t08A.GotFocus, t08B.GotFocus, t09A.GotFocus, t09B.GotFocus, t09C.GotFocus, t09D.GotFocus,
            t10A.GotFocus, t10B.GotFocus, t11BR.GotFocus, t12A.GotFocus, t12B.GotFocus, t12C.GotFocus, t12D.GotFocus,
            t12E.GotFocus, t12F.GotFocus, t12G.GotFocus, t13A1.GotFocus, t13A2.GotFocus, t13B1.GotFocus,
            t13B2.GotFocus, t13C1.GotFocus, t13C2.GotFocus, t13D1.GotFocus, t13D2.GotFocus, t13E1.GotFocus,
            t13E2.GotFocus, t13F1.GotFocus, t13F2.GotFocus, t14A.GotFocus, t14B.GotFocus
        ' The sender is typed Object, so SelectAll is bound late and resolved at run time on
        ' whichever editor raised GotFocus.
        sender.SelectAll()
    End Sub
End Class
