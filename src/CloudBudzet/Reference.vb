' Defines seven request-body data contracts for report calls, each a plain holder of FirmaID,
' OdDatuma, DoDatuma and sMessage that a DataContractSerializer writes as XML in the namespace set
' on the class. Callers either set the public fields after the parameterless constructor or pass
' all four values to the positional constructor, which copies them straight into the fields
' without checks. Every class gives its members Order values 0 to 3, so the wire order is always
' FirmaID, OdDatuma, DoDatuma, sMessage. The two string members are left out of the XML when
' Nothing, while both Date members are always written.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace CloudBudzet
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from IntelliSense, so breakpoints are needed to stop inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac7RequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a FirmaID of Nothing produces no element at all, so the
        ''' receiving side sees it as absent rather than empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Date is a value type, so without EmitDefaultValue false it is always serialized, even
        ''' when never set and still at its default of midnight on 1 January of year 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        ''' <summary>
        ''' Nothing here checks that DoDatuma falls on or after OdDatuma; whatever range the caller
        ''' sets is sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' Order 3 puts sMessage last on the wire, after both dates, regardless of where the field
        ''' sits in the class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing and both dates at their default, so a caller that sets
        ''' only some fields still gets the others in that state.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters share the field names and follow the same order as the Order values, so a
        ''' positional call reads like the wire layout.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            MyBase.New
            ' Me. is required because each parameter shadows the field of the same name; without
            ' it the assignment would copy the parameter onto itself and leave the field unset.
            Me.FirmaID = FirmaID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same four members, types and Order values as the first class; a change to one request shape
    ''' must be made in each class separately.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacBSRequestBody
        
        ''' <summary>
        ''' Omitted from the message when Nothing, as in the other classes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        ''' <summary>
        ''' Order 2 keeps DoDatuma after OdDatuma on the wire, and it is written even at its
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments in without validation; null strings stay null and are then
        ''' left out when serialized.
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
    ''' Identical in shape to the other request bodies, serialized under its own class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacPRRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' When Nothing this field is dropped from the XML, so a receiver reading it sees no value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order FirmaID, OdDatuma, DoDatuma, sMessage mirrors Order 0 to 3.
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
    ''' Holds the same four fields as its siblings and adds no members of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacNTRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Written on every serialization because Date has no Nothing state.
        ''' </summary>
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
        ''' Me. distinguishes each field from the parameter that shadows it.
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
    ''' Same contract layout as the other classes in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacKIFRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' OdDatuma and DoDatuma are sent as given; no time zone conversion happens in this class.
        ''' </summary>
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
        ''' Positional constructor; the parameterless one above leaves every field at its default
        ''' instead.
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
    ''' Shares its member layout with each of the other six classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacGIBRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' Left out of the XML when Nothing because EmitDefaultValue is false.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns fields straight from the arguments, with nothing checked or trimmed.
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
    ''' Last of the seven request bodies, laid out exactly like the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacARequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' Order 3 keeps sMessage after the two dates in the serialized element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument order as the Order values; swapping the two Date arguments would go
        ''' unnoticed because both have the same type.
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
