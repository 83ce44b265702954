Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
    End Class
    
End Namespace
