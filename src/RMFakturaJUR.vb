<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMFakturaJUR
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Short holds -32768 to 32767. Arithmetic that leaves this range throws OverflowException
    ''' unless integer overflow checks are turned off for the project.
    ''' </summary>
    Private myGK As Short

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose(False) comes from the finalizer, where other managed objects may already be
        ' finalized, so the container is released only on an explicit Dispose. The Nothing check
        ' covers the case where the designer added no component to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths and after the container, so the bands and controls the
        ' report owns are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
