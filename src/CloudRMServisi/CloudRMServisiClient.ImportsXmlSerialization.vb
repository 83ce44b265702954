Option Strict Off
Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRMServisi

    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)

    End Class

End Namespace
