' Designer-generated declaration half of the RMKartica report, a DevExpress XtraReport subclass.
' It declares the report footer band and its XRLabel controls as Friend WithEvents fields, so code
' in the class can reference them directly and attach handlers with Handles clauses. The fields
' stay Nothing until they are assigned. Dispose releases the designer's component container before
' the base report cleans up its own resources.
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMKartica
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field below is WithEvents, so assigning a new object to one detaches any
    ''' Handles-bound handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents fldSumUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumUlazNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumUlazVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumUlazMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumIzlazNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumIzlazVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumIzlazMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCjenovnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProsNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVPC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldoMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldoVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldoNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRekapitulacija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldprosNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVPC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSaldoMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSaldoVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSaldoNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDummy As DevExpress.XtraReports.UI.XRLabel

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True) and only if it
        ' was created. On the finalizer path, managed objects are left alone, and a Nothing
        ' container is skipped instead of throwing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the XtraReport's own resources are released even
        ' when no container exists.
        MyBase.Dispose(disposing)
    End Sub

End Class
