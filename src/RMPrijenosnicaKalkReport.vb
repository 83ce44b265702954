' Designer-declared half of a DevExpress XtraReport subclass that holds label controls, a
' protected Decimal and the disposal of its designer component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMPrijenosnicaKalkReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class handle these labels' events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents fldZavTR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavTR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavTRP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldZavisniV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldZavisniSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMasa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Protected, so derived reports can use it; as a Decimal field it starts at zero.
    ''' </summary>
    Protected decTotalZav As Decimal

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, and only if it was ever
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base report's resources are released even when the container
        ' is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
