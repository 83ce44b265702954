' Defines WCF request-body data contracts. One carries a single record keyed by FirmaID, ID and
' Godina, plus twelve numbered B/R Decimal pairs. Five others each carry FirmaID with an
' OdDatuma/DoDatuma pair for the Obrazac1, 2, 3, 4 and 8 report operations. Each class is only a
' container: a caller fills it through the full constructor or the public fields, and the
' DataContractSerializer writes the members as XML elements in the sequence set by each DataMember
' Order. The classes share no state and need no call order beyond filling fields before
' serialization.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace CloudBudzet
    
    ''' <summary>
    ''' Element names are qualified with the namespace given on DataContractAttribute, so it must
    ''' match what the service side expects. DebuggerStepThrough makes the debugger step over this
    ''' class's constructors, and EditorBrowsable Advanced can hide the type from IntelliSense
    ''' lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_SnimiRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, the element is left out of the XML when FirmaID is Nothing,
        ''' rather than sent as an explicit nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Value-type members keep the attribute's default EmitDefaultValue of true, so isNew is
        ''' always written, including when it is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public isNew As Boolean
        
        ''' <summary>
        ''' ID is always written; a body built with the parameterless constructor sends 0 here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public ID As Integer
        
        ''' <summary>
        ''' Godina is always written, so an unset value goes out as 0 rather than being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Godina As Integer
        
        ''' <summary>
        ''' Konto is omitted from the XML when Nothing, like the other strings marked
        ''' EmitDefaultValue false.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Konto As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public ObrJed As String
        
        ''' <summary>
        ''' The B and R members alternate in Order. Bn sits at Order 2n+4 and Rn at 2n+5, so B01 is
        ''' 6, R01 is 7 and R12 is 29. Inserting or renumbering a member shifts every later element
        ''' and changes the sequence the receiver reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public B01 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public R01 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public B02 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public R02 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public B03 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public R03 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public B04 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public R04 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public B05 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public R05 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public B06 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public R06 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public B07 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public R07 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public B08 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public R08 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public B09 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public R09 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public B10 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public R10 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public B11 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public R11 As Decimal
        
        ''' <summary>
        ''' B12 at Order 28 and R12 at Order 29 close the numbered block. The next member, sMessage,
        ''' takes Order 30 as the last element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public B12 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public R12 As Decimal
        
        ''' <summary>
        ''' sMessage is the final element and is omitted when Nothing, so a request that leaves it
        ''' unset carries no sMessage element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=30)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves strings Nothing, isNew False and every numeric field 0. If the body is serialized
        ''' as is, the three string elements are absent and all twenty-six numeric elements are
        ''' written as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, FirmaID through sMessage.
        ''' Each value is copied unchanged, with no range or null checks.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal Godina As Integer, ByVal Konto As String, ByVal ObrJed As String, ByVal B01 As Decimal, ByVal R01 As Decimal, ByVal B02 As Decimal, ByVal R02 As Decimal, ByVal B03 As Decimal, ByVal R03 As Decimal, ByVal B04 As Decimal, ByVal R04 As Decimal, ByVal B05 As Decimal, ByVal R05 As Decimal, ByVal B06 As Decimal, ByVal R06 As Decimal, ByVal B07 As Decimal, ByVal R07 As Decimal, ByVal B08 As Decimal, ByVal R08 As Decimal, ByVal B09 As Decimal, ByVal R09 As Decimal, ByVal B10 As Decimal, ByVal R10 As Decimal, ByVal B11 As Decimal, ByVal R11 As Decimal, ByVal B12 As Decimal, ByVal R12 As Decimal, ByVal sMessage As String)
            MyBase.New
            ' Me is required on each left-hand side because every parameter shares its field's
            ' name and would otherwise refer to itself.
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.ID = ID
            Me.Godina = Godina
            Me.Konto = Konto
            Me.ObrJed = ObrJed
            Me.B01 = B01
            Me.R01 = R01
            Me.B02 = B02
            Me.R02 = R02
            Me.B03 = B03
            Me.R03 = R03
            Me.B04 = B04
            Me.R04 = R04
            Me.B05 = B05
            Me.R05 = R05
            Me.B06 = B06
            Me.R06 = R06
            Me.B07 = B07
            Me.R07 = R07
            Me.B08 = B08
            Me.R08 = R08
            Me.B09 = B09
            Me.R09 = R09
            Me.B10 = B10
            Me.R10 = R10
            Me.B11 = B11
            Me.R11 = R11
            Me.B12 = B12
            Me.R12 = R12
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same four-member layout as the Obrazac2, 3, 4 and 8 bodies below. Because
    ''' each is a separate type, changing one leaves the others' contracts as they are.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac1RequestBody
        
        ''' <summary>
        ''' FirmaID is dropped from the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Date members are value types and always emitted; an OdDatuma that was never set is
        ''' written as Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        ''' <summary>
        ''' DoDatuma follows OdDatuma at Order 2 and, like it, is always present in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' This sMessage is Order 3, the last element of this body, and is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four values as given; OdDatuma and DoDatuma are not compared with each other
        ''' here.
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
    ''' This body is identical in shape to the Obrazac1 body: FirmaID, OdDatuma, DoDatuma and
    ''' sMessage at Orders 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac2RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves FirmaID and sMessage Nothing, so only the two Date elements appear, each as
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each field is assigned from the same-named parameter through Me, without validation.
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
    ''' This is the Obrazac3 body, with the same four members and Orders as the other report bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac3RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves both strings Nothing and both dates at Date.MinValue until the caller sets them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments unchanged into the fields.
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
    ''' This is the Obrazac4 body; its members and Orders match the other report bodies exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac4RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' OdDatuma is always serialized, because EmitDefaultValue is not turned off for it.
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
        ''' Stores the four arguments directly, without adjusting either date.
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
    ''' This is the Obrazac8 body, with the same FirmaID, date pair and sMessage layout as the
    ''' others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac8RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public OdDatuma As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DoDatuma As Date
        
        ''' <summary>
        ''' sMessage is omitted from the XML when Nothing; the two Date members before it are
        ''' written regardless.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into its same-named field; no date or firm value is checked before
        ''' the body is serialized.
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
