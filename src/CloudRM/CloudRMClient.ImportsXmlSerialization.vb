Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
    End Class
    
End Namespace
