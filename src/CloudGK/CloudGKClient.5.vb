Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace CloudGK
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK

    End Class

End Namespace
