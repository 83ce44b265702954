' Designer-generated partial XtraReport subclass holding the designer's component container and
' two private fields shared across the report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RMFaktura
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Dim myGK As Short
    Dim isBruto As Boolean
End Class
