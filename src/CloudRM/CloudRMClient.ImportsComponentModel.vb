Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
    End Class
    
End Namespace
