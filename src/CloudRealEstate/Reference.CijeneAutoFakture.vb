' Defines the request and response message bodies a client exchanges with a SOAP service, one pair
' per operation. Each request class carries the arguments of one call, and its partner carries the
' result together with sMessage. Every class is a wrapped WCF message contract. Its public fields
' become child elements of one wrapper element named by WrapperName, written in the sequence given
' by each field's Order. Each response wrapper uses the request's wrapper name plus "Response".
' Most results are DataSet; Cijene_Snimi and Ugovori_Snimi_EuroStat return Integer,
' AutoFakture_Kreiraj returns String and Statistika_PopulateGrid returns a byte array.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudRealEstate
    
    ''' <summary>
    ''' Request body for Statistika_Dob. Because IsWrapped is true, FirmaID, Jezik and sMessage are
    ''' written inside one Statistika_Dob element in the wrapper namespace, so changing WrapperName
    ''' or WrapperNamespace changes the element the whole message is built around.
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, and
    ''' every class below carries the same attribute set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_Dob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Statistika_DobRequest
        
        ''' <summary>
        ''' The field name becomes the element name and Order fixes its position, here 0, 1, 2 for
        ''' the three members. Renaming a field or renumbering an Order changes the XML this type
        ''' reads and writes, even though the Visual Basic code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' sMessage appears in this request and again in Statistika_DobResponse, so the same named
        ''' string goes out with the call and comes back with the reply. Every request and response
        ''' pair in this file repeats that pairing, always as the last member by Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves all three String fields Nothing. A message built this way carries no values until
        ''' the public fields are assigned one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. is required because each
        ''' parameter shadows its field; without it, a line such as FirmaID = FirmaID would assign
        ''' the parameter to itself and leave the field Nothing.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Statistika_Dob. The result DataSet comes first at Order 0 and sMessage follows at
    ''' Order 1, the layout shared by every DataSet-returning response here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_DobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Statistika_DobResponse
        
        ''' <summary>
        ''' A DataSet can hold any number of tables, so this type fixes no columns or rows. Which
        ''' tables arrive is set by the service, and a caller reading the result must check for the
        ''' tables it expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Statistika_DobResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning a reference type stores only the reference. The DataSet passed in is the same
        ''' object the field points to, so later edits to it are seen through Statistika_DobResult.
        ''' </summary>
        Public Sub New(ByVal Statistika_DobResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Statistika_DobResult = Statistika_DobResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for IndividualnaPotrosnja_PopulateGrid. It differs from
    ''' IndividualnaPotrosnja_PopulateGridBrojilaRequest in two ways: its integer is named
    ''' TipPotrosnje rather than TipTrosenja, and it adds Brojilo at Order 4, which moves sMessage
    ''' to Order 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class IndividualnaPotrosnja_PopulateGridRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        ''' <summary>
        ''' TipPotrosnje is an Integer, a value type. After the parameterless constructor it holds 0
        ''' rather than Nothing, so an unset field cannot be told apart from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public TipPotrosnje As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' Brojilo sits between Jezik and sMessage by Order. Inserting a member ahead of it means
        ''' renumbering Brojilo and sMessage, because Order alone decides where each element is
        ''' written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Brojilo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument sequence follows the Order values. FirmaID, ObjekatID, Jezik and Brojilo
        ''' are all String, though, so swapping two of them in a positional call still compiles and
        ''' silently sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipPotrosnje As Integer, ByVal Jezik As String, ByVal Brojilo As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.TipPotrosnje = TipPotrosnje
            Me.Jezik = Jezik
            Me.Brojilo = Brojilo
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to IndividualnaPotrosnja_PopulateGrid. It carries the DataSet in
    ''' IndividualnaPotrosnja_PopulateGridResult and then sMessage; the field name of the result is
    ''' part of the XML and must match the wrapper's expected child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class IndividualnaPotrosnja_PopulateGridResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public IndividualnaPotrosnja_PopulateGridResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references as given; no copy of the DataSet is made.
        ''' </summary>
        Public Sub New(ByVal IndividualnaPotrosnja_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.IndividualnaPotrosnja_PopulateGridResult = IndividualnaPotrosnja_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for IndividualnaPotrosnja_PopulateGridBrojila. It has five members in Order 0 to 4
    ''' and the same shape as Cijene_PopulateGridRequest; only the wrapper name tells the two
    ''' operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_PopulateGridBrojila", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class IndividualnaPotrosnja_PopulateGridBrojilaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        ''' <summary>
        ''' TipTrosenja is spelled differently from TipPotrosnje in
        ''' IndividualnaPotrosnja_PopulateGridRequest. Since the field name is the element name,
        ''' each spelling has to stay with its own request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public TipTrosenja As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As in the other requests, the positional String parameters FirmaID, ObjekatID and Jezik
        ''' can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.TipTrosenja = TipTrosenja
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to IndividualnaPotrosnja_PopulateGridBrojila, with the DataSet at Order 0 and sMessage
    ''' at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_PopulateGridBrojilaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class IndividualnaPotrosnja_PopulateGridBrojilaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public IndividualnaPotrosnja_PopulateGridBrojilaResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal IndividualnaPotrosnja_PopulateGridBrojilaResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.IndividualnaPotrosnja_PopulateGridBrojilaResult = IndividualnaPotrosnja_PopulateGridBrojilaResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Cijene_Load. It identifies its row with an Integer ID at Order 1 instead of a
    ''' String ObjekatID, and it carries no Jezik, so sMessage is already at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_Load", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_LoadRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' ID is an Integer, so the parameterless constructor leaves it 0 until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ID = ID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Cijene_Load. The loaded data comes back as a DataSet in Cijene_LoadResult, followed
    ''' by sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_LoadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_LoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Cijene_LoadResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Cijene_LoadResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Cijene_LoadResult = Cijene_LoadResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Cijene_Snimi. It sends a whole DataSet in DS together with the isNew flag. Its
    ''' first field is named Firma, not FirmaID as in the load and grid requests. The field name is
    ''' the element name, so the two spellings cannot be made to match without changing this
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_Snimi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_SnimiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        ''' <summary>
        ''' isNew is a Boolean and defaults to False. A request built with the parameterless
        ''' constructor therefore holds False here unless the flag is set explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DS is stored by reference. Edits made to that DataSet after this constructor runs, and
        ''' before the message is written, are part of what DS holds when it is serialized.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.DS = DS
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Cijene_Snimi. It returns an Integer in Cijene_SnimiResult rather than a DataSet, so
    ''' an unset result reads as 0; the meaning of the number is decided by the service, and
    ''' sMessage follows at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_SnimiResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Cijene_SnimiResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Integer result by value and the sMessage reference.
        ''' </summary>
        Public Sub New(ByVal Cijene_SnimiResult As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Cijene_SnimiResult = Cijene_SnimiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Cijene_PopulateGrid. It has five members, FirmaID through sMessage at Order 0 to
    ''' 4, the same layout as IndividualnaPotrosnja_PopulateGridBrojilaRequest, including the
    ''' TipTrosenja spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_PopulateGridRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public TipTrosenja As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter sequence matches Order. TipTrosenja is the only non-String argument, so it
        ''' is the only one the compiler can catch being misplaced.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.TipTrosenja = TipTrosenja
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Cijene_PopulateGrid, returning a DataSet in Cijene_PopulateGridResult ahead of
    ''' sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Cijene_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Cijene_PopulateGridResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Cijene_PopulateGridResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Cijene_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Cijene_PopulateGridResult = Cijene_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for AutoFakture_Calculate, with eleven members at Order 0 through 10. Sklad, Mjesec,
    ''' Godina and VS are Short, so each is limited to the range -32768 to 32767. Datum is carried
    ''' alongside the separate Mjesec and Godina fields, and nothing in this type checks that they
    ''' agree.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoFakture_Calculate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoFakture_CalculateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        ''' <summary>
        ''' Sklad is Short rather than Integer, so any value passed here must fit in 16 bits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Sklad As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Mjesec As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Godina As Short
        
        ''' <summary>
        ''' Date is a value type, so an unset Datum holds Date's minimum value rather than Nothing
        ''' and is still present in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public VS As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' UkljuciKojuVrstuUsluga is a plain String at Order 8. The type places no limit on its
        ''' content, so any format rules belong to the caller and the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public UkljuciKojuVrstuUsluga As String
        
        ''' <summary>
        ''' PrethodniMjesecZaIP exists only in this request; AutoFakture_KreirajRequest has no such
        ''' member. Its Boolean default is False when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public PrethodniMjesecZaIP As Boolean
        
        ''' <summary>
        ''' sMessage comes last at Order 10. Adding a new member before it requires moving sMessage
        ''' to a higher Order to keep the sequence unique.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all eleven values in Order sequence. Four Short and three String parameters sit
        ''' next to each other, so a positional call with two of them swapped still compiles; named
        ''' arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal PrethodniMjesecZaIP As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.Sklad = Sklad
            Me.Mjesec = Mjesec
            Me.Godina = Godina
            Me.Datum = Datum
            Me.VS = VS
            Me.Jezik = Jezik
            Me.UkljuciKojuVrstuUsluga = UkljuciKojuVrstuUsluga
            Me.PrethodniMjesecZaIP = PrethodniMjesecZaIP
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AutoFakture_Calculate. The calculated data comes back as a DataSet in
    ''' AutoFakture_CalculateResult, followed by sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoFakture_CalculateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoFakture_CalculateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AutoFakture_CalculateResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AutoFakture_CalculateResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.AutoFakture_CalculateResult = AutoFakture_CalculateResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for AutoFakture_Kreiraj, the largest here with twelve members at Order 0 through 11.
    ''' It repeats the leading fields of AutoFakture_CalculateRequest but drops PrethodniMjesecZaIP
    ''' and adds two DataSet members, DSNP at Order 7 and DS at Order 10. Because of that, Jezik
    ''' sits at Order 8 instead of 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoFakture_Kreiraj", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoFakture_KreirajRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Sklad As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Mjesec As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Godina As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public VS As Short
        
        ''' <summary>
        ''' DSNP and DS are both DataSet, so swapping them in a positional constructor call compiles
        ''' without complaint while sending each under the other's element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public DSNP As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public UkljuciKojuVrstuUsluga As String
        
        ''' <summary>
        ''' DS sits between UkljuciKojuVrstuUsluga and sMessage by Order. This differs from the save
        ''' requests, where DS is at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public DS As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores DSNP and DS by reference, so the DataSet objects passed in are the ones
        ''' serialized, not snapshots taken at construction.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal DSNP As System.Data.DataSet, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.Sklad = Sklad
            Me.Mjesec = Mjesec
            Me.Godina = Godina
            Me.Datum = Datum
            Me.VS = VS
            Me.DSNP = DSNP
            Me.Jezik = Jezik
            Me.UkljuciKojuVrstuUsluga = UkljuciKojuVrstuUsluga
            Me.DS = DS
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AutoFakture_Kreiraj. Unlike the DataSet replies, the result here is a single String
    ''' in AutoFakture_KreirajResult, followed by sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoFakture_KreirajResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoFakture_KreirajResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AutoFakture_KreirajResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AutoFakture_KreirajResult As String, ByVal sMessage As String)
            MyBase.New
            Me.AutoFakture_KreirajResult = AutoFakture_KreirajResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Excel_PopulateGrid. It is the smallest request, with only FirmaID at Order 0 and
    ''' sMessage at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Excel_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Excel_PopulateGridRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Excel_PopulateGrid, returning a DataSet in Excel_PopulateGridResult ahead of
    ''' sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Excel_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Excel_PopulateGridResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Excel_PopulateGridResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Excel_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Excel_PopulateGridResult = Excel_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Statistika_PopulateGrid. It has the same three members and Order values as
    ''' Statistika_DobRequest and Eurostat_PopulateUgovoriRequest; only the wrapper name separates
    ''' the operations.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Statistika_PopulateGridRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Statistika_PopulateGrid. It is the only response here whose result is a byte array
    ''' rather than a DataSet, Integer or String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Statistika_PopulateGridResponse
        
        ''' <summary>
        ''' A Byte array is written in XML as base64 text and read back as raw bytes. The caller
        ''' gets no table structure and must interpret the bytes itself. An unset field is Nothing,
        ''' not an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Statistika_PopulateGridResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference, so later changes to elements of the same array are seen
        ''' through Statistika_PopulateGridResult.
        ''' </summary>
        Public Sub New(ByVal Statistika_PopulateGridResult() As Byte, ByVal sMessage As String)
            MyBase.New
            Me.Statistika_PopulateGridResult = Statistika_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Ugovori_PopulateGrid_Eurostat. It selects by an Integer UgovorID at Order 1,
    ''' which defaults to 0 when unset, and it includes Jezik at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_Eurostat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Ugovori_PopulateGrid_EurostatRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UgovorID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.UgovorID = UgovorID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Ugovori_PopulateGrid_Eurostat. The wrapper name keeps the lower-case "Eurostat"
    ''' spelling of its request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_EurostatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Ugovori_PopulateGrid_EurostatResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_PopulateGrid_EurostatResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Ugovori_PopulateGrid_EurostatResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Ugovori_PopulateGrid_EurostatResult = Ugovori_PopulateGrid_EurostatResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Ugovori_Snimi_EuroStat. It has the same members and Order as
    ''' Cijene_SnimiRequest, with Firma, DS, isNew and sMessage. Its wrapper spells "EuroStat" with
    ''' a capital S while the grid operation uses "Eurostat"; XML names are case-sensitive, so each
    ''' spelling must be kept as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_EuroStat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Ugovori_Snimi_EuroStatRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DS is kept by reference and isNew by value. Omitting isNew in a call to the
        ''' parameterless constructor leaves it False.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.DS = DS
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Ugovori_Snimi_EuroStat. Like Cijene_SnimiResponse it returns an Integer, which
    ''' reads 0 when unset, followed by sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_EuroStatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Ugovori_Snimi_EuroStatResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Snimi_EuroStatResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Ugovori_Snimi_EuroStatResult As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Ugovori_Snimi_EuroStatResult = Ugovori_Snimi_EuroStatResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Eurostat_PopulateUgovori, with FirmaID, Jezik and sMessage at Order 0 to 2, the
    ''' same layout as Statistika_DobRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Eurostat_PopulateUgovori", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Eurostat_PopulateUgovoriRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to Eurostat_PopulateUgovori, returning a DataSet in Eurostat_PopulateUgovoriResult at
    ''' Order 0 and sMessage at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Eurostat_PopulateUgovoriResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Eurostat_PopulateUgovoriResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Eurostat_PopulateUgovoriResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Eurostat_PopulateUgovoriResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Eurostat_PopulateUgovoriResult = Eurostat_PopulateUgovoriResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
