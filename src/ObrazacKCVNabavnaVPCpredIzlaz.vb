' Part of the ObrazacKCV report that keeps a component container and frees it when the report is
' disposed.
Imports LineWin.MPData
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ObrazacKCV
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, and the container can be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base report cleanup always runs, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

End Class
