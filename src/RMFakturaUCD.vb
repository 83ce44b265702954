' Partial DevExpress report class that adds an Int16 field and two Decimal fields to the
' designer-generated report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RMFakturaUCD

    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim myGK As Int16

#Region " Designer Generated Code "

    'Required by the DevExpress Report Designer
    Private components As System.ComponentModel.IContainer

#End Region
    ''' <summary>
    ''' Both Decimal fields are Protected, so subclasses of this report can read and set them.
    ''' </summary>
    Protected decMaterijal As Decimal
    Protected decUsluga As Decimal
End Class
