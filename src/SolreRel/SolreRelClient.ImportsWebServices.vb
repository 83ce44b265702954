Option Strict Off
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports LineWin.Klase
Imports LineWin.SolreRel


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of ISolreRel)
        Implements ISolreRel
        
    End Class
    
End Namespace
