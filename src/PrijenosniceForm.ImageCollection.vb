Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Checksum
Imports ICSharpCode.SharpZipLib.BZip2
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports System.Data.Linq.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form Contorls & Variables"
    'Toolbar

    'Zavisni troskovi
    ''' <summary>
    ''' This field is Private, unlike the Friend fields around it, so other types in the assembly
    ''' cannot reach it.
    ''' </summary>
    Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection

#End Region

End Class
