' Defines four request contracts for a SOAP service call, each holding the same four values in the
' same serialized order: a string identifier, a start date, an end date and a message string. A
' caller fills one through the four-argument constructor or field by field, then the
' DataContractSerializer writes its members as elements in the namespace named on each class,
' ordered by their Order values 0 to 3. The classes share no state; each is a separate mutable
' holder.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudBudzet
    
    ''' <summary>
    ''' The debugger steps over this class's members, and editors may hide it from member lists as
    ''' an advanced type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac13RequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a FirmaID left as Nothing is left out of the message
        ''' entirely instead of being written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The dates have no EmitDefaultValue setting, so they are always written; an unset date
        ''' goes out as Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        ''' <summary>
        ''' Nothing checks that DoDatuma falls on or after OdDatuma; both are sent exactly as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' Like FirmaID, a Nothing sMessage is omitted from the serialized body, and Order 3 keeps
        ''' it last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing and both dates at Date.MinValue; deserialization does not
        ''' run this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because each parameter shadows the field of the same name.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members, attributes and order as the Obrazac13 body; changing one class's fields or
    ''' Order values alters only its own message and must match what the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac14RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical shape to the other bodies, kept as a separate type so each service operation has
    ''' its own contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac15RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' The last of the four identical bodies; its fields serialize in the same 0 to 3 order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac16RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments as given; Nothing strings stay Nothing and are then skipped
        ''' when serialized.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.sMessage = sMessage
        End Sub
    End Class
End Namespace
