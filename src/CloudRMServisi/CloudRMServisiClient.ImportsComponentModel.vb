Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudRMServisi

    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi

    End Class

End Namespace
