Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Web
Imports DevExpress.XtraGrid.Columns
Imports LineWin.ObjModules
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports ICSharpCode.SharpZipLib.Zip




Namespace CloudAlati


Partial Public Class CloudAlatiClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
    Implements LineWin.CloudAlati.ICloudAlati
    
#Region "Asinhroni prosljeditelji zahtjeva za završetak"
    
#End Region
    
End Class

End Namespace
