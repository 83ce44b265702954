Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
    End Class
    
End Namespace
