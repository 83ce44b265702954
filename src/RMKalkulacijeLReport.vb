Imports System.ComponentModel
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RMKalkulacijeLReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the finalizer calls this, and other managed objects must not be
        ' touched then. components stays Nothing when no designer component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths, because the XtraReport base releases its bands and
        ' controls there.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' bPageBreak and the three totals are Protected and declared outside the designer's block, so
    ''' the designer leaves them alone when it rewrites this file. Nothing in this part sets or
    ''' resets them. A Boolean starts as False.
    ''' </summary>
    Protected bPageBreak As Boolean

End Class
