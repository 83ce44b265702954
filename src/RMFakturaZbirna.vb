' Declares a DevExpress XtraReport subclass holding the designer's component container and three
' private fields: two Short values and one Boolean flag.
Imports DevExpress.XtraPrinting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RMFakturaZbirna
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

#Region "Properties"
    Private myGK As Short
    Private MyVrsta As Short
    Private myIsMail As Boolean
#End Region

End Class
