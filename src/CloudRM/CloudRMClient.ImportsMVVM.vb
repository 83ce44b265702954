Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Web
Imports DevExpress.Utils.MVVM

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
    End Class
    
End Namespace
