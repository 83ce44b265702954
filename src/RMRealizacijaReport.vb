' Designer-generated part of a DevExpress XtraReport that releases the report's designer container
' on disposal and declares the labels the report uses as WithEvents fields.
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Web.UI.WebControls
Imports DevExpress.Spreadsheet.Layout


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RMRealizacijaReport

    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True and the container exists, so a
        ' report with no designer components skips this step without error.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the report's own resources are released even
        ' without a container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these labels, and Friend makes them reachable from
    ''' the same assembly.
    ''' </summary>
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNVT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPosT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPos5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPos1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPos4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPos2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMarzaPos3 As DevExpress.XtraReports.UI.XRLabel

End Class
