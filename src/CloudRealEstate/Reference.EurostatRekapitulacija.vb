' Defines the request and response message shapes for five wrapped service operations:
' Eurostat_PopulateEurostat, EuroStat_Snimi, Ugovori_Snimi_Alerti, Report_Rekapitulacija and
' IndividualnaPotrosnja_Info. Each request carries the caller's inputs followed by an sMessage
' string. Each response carries the operation's result at body order 0 and an sMessage string at
' order 1, so a message can come back beside the result. The wrapper names, namespaces and Order
' values in the attributes fix the XML layout of each message body, so renaming a wrapper or
' reordering members changes what the service receives. Every class has a parameterless
' constructor and one that sets every field.
Option Strict On
Option Explicit On

Imports System

Namespace CloudRealEstate
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Eurostat_PopulateEurostat", WrapperNamespace:="http://tempuri.org/", _
         IsWrapped:=true)>  _
    Partial Public Class Eurostat_PopulateEurostatRequest
        
        ''' <summary>
        ''' Body members are written in ascending Order, so FirmaID is the first element inside the
        ''' wrapper, and changing any Order value changes the element sequence sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UgovoriID As Integer
        
        ''' <summary>
        ''' sMessage goes out with the request, and a value for it comes back in the response's own
        ''' sMessage field, which is the one to read after the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves every field at its default, Nothing for the strings and 0 for UgovoriID, so a
        ''' request built this way sends those defaults.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fields in the same order as their Order values, so the argument list mirrors
        ''' the body layout.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal UgovoriID As Integer, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.UgovoriID = UgovoriID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Eurostat_PopulateEurostatResponse", WrapperNamespace:="http://tempuri.org/", _
         IsWrapped:=true)>  _
    Partial Public Class Eurostat_PopulateEurostatResponse
        
        ''' <summary>
        ''' The result DataSet comes first in the response body, ahead of the returned message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Eurostat_PopulateEurostatResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Eurostat_PopulateEurostatResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Eurostat_PopulateEurostatResult = Eurostat_PopulateEurostatResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EuroStat_Snimi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EuroStat_SnimiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ID As Integer
        
        ''' <summary>
        ''' Datum and Iznos are value types, so they are always present; a request built with the
        ''' empty constructor carries Date's minimum value and a zero amount.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Iznos As Decimal
        
        ''' <summary>
        ''' PrimjeniNaSave defaults to False under the empty constructor, so a caller that forgets
        ''' to set it sends False rather than an absent value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PrimjeniNaSave As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public NizID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven positional parameters in body order; FirmaID, NizID and sMessage are all strings,
        ''' so swapping them still compiles, and named arguments guard against that.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer, ByVal Datum As Date, ByVal Iznos As Decimal, ByVal PrimjeniNaSave As Boolean, ByVal NizID As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ID = ID
            Me.Datum = Datum
            Me.Iznos = Iznos
            Me.PrimjeniNaSave = PrimjeniNaSave
            Me.NizID = NizID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EuroStat_SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EuroStat_SnimiResponse
        
        ''' <summary>
        ''' The Integer result comes first in the body, followed by the returned message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EuroStat_SnimiResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EuroStat_SnimiResult As Integer, ByVal sMessage As String)
            MyBase.New
            Me.EuroStat_SnimiResult = EuroStat_SnimiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_Alerti", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_AlertiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        ''' <summary>
        ''' The whole DataSet travels in the request body, tables and rows included, so its size
        ''' drives the message size.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        ''' <summary>
        ''' isNew is a plain Boolean; leaving it unset sends False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as passed, so any change the caller makes to it before the
        ''' request is sent is included.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.DS = DS
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_AlertiResponse", WrapperNamespace:="http://tempuri.org/", _
         IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_AlertiResponse
        
        ''' <summary>
        ''' The Integer result comes ahead of the returned message, the same layout as
        ''' EuroStat_SnimiResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Snimi_AlertiResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Ugovori_Snimi_AlertiResult As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Ugovori_Snimi_AlertiResult = Ugovori_Snimi_AlertiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_Rekapitulacija", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Report_RekapitulacijaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        ''' <summary>
        ''' OdDat and DoDat are both Date and sit next to each other in the constructor, so passing
        ''' them in the wrong order compiles and sends a reversed range.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the five fields in the same order as their Order values 0 to 4.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_RekapitulacijaResponse", WrapperNamespace:="http://tempuri.org/", _
         IsWrapped:=true)>  _
    Partial Public Class Report_RekapitulacijaResponse
        
        ''' <summary>
        ''' The report DataSet is at body position 0, with sMessage after it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Report_RekapitulacijaResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Report_RekapitulacijaResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Report_RekapitulacijaResult = Report_RekapitulacijaResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_Info", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class IndividualnaPotrosnja_InfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        ''' <summary>
        ''' TipTrosenja is an Integer, and the empty constructor leaves it 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public TipTrosenja As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Brojilo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FirmaID, ObjekatID, Brojilo, Jezik and sMessage are all strings, so only the single
        ''' Integer position is type-checked; named arguments keep each string in its intended
        ''' field.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Brojilo As String, ByVal Jezik As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ObjekatID = ObjekatID
            Me.TipTrosenja = TipTrosenja
            Me.Brojilo = Brojilo
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IndividualnaPotrosnja_InfoResponse", WrapperNamespace:="http://tempuri.org/", _
         IsWrapped:=true)>  _
    Partial Public Class IndividualnaPotrosnja_InfoResponse
        
        ''' <summary>
        ''' The info result comes back as a single string, not a DataSet, at body position 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public IndividualnaPotrosnja_InfoResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both response fields; the Order values, not the assignment order here, keep the
        ''' result ahead of the message in the body.
        ''' </summary>
        Public Sub New(ByVal IndividualnaPotrosnja_InfoResult As String, ByVal sMessage As String)
            MyBase.New
            Me.IndividualnaPotrosnja_InfoResult = IndividualnaPotrosnja_InfoResult
            Me.sMessage = sMessage
        End Sub
    End Class
End Namespace
