Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements ICloudGK
        
    End Class
    
End Namespace
