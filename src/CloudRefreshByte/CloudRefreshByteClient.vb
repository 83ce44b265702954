' Gives the rest of the program plain method calls to the ICloudRefreshByte WCF service, each
' returning one block of refresh data for a Firma. A constructor fixes the endpoint, either from
' configuration or from an explicit binding and address. Every method then passes its arguments
' unchanged to MyBase.Channel, which ClientBase creates on first access, opens implicitly on the
' first call, and reuses for every later call on the same instance. Results come back as the
' function value plus any ByRef outputs. Nothing here parses, caches, retries or orders calls, and
' the DebuggerStepThrough attribute makes the debugger step over these members.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRefreshByte
    
    ''' <summary>
    ''' Proxy for ICloudRefreshByte. Each call returns its payload as a single Byte() buffered in
    ''' memory. The reply is therefore capped by the binding's MaxReceivedMessageSize, which is
    ''' 65,536 bytes unless configuration raises it, and a larger reply fails with an exception
    ''' instead of being truncated. This proxy does not interpret the array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRefreshByteClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRefreshByte.ICloudRefreshByte)
        Implements LineWin.CloudRefreshByte.ICloudRefreshByte
        
        ''' <summary>
        ''' Needs exactly one client endpoint for ICloudRefreshByte in configuration; ClientBase
        ''' throws otherwise.
        ''' </summary>
        Public Sub New()
            ' Binding, address and behaviors all come from the application configuration file, so
            ' editing that file redirects the proxy without recompiling.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint whose name attribute equals endpointConfigurationName, which
        ''' resolves the case where configuration lists several endpoints for this contract and the
        ''' parameterless constructor cannot choose.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address with
        ''' remoteAddress, which is parsed as an absolute URI, so a relative or malformed string
        ''' makes construction throw UriFormatException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same override as the String form, but an EndpointAddress can also carry an identity and
        ''' address headers that a plain string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely, so timeouts and MaxReceivedMessageSize come from the
        ''' binding object the caller builds; to accept larger replies, raise that property on the
        ''' binding before passing it in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' DatumRazmjene and sMessage are ByRef and are overwritten from the reply. Pass variables,
        ''' because a non-assignable expression makes VB use a temporary and the returned values are
        ''' discarded.
        ''' </summary>
        Public Function Refresh_ObrJed(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_ObrJed
            ' Blocks until the reply arrives; if the binding's SendTimeout elapses first, the
            ' channel throws TimeoutException and the caller gets no array.
            Return MyBase.Channel.Refresh_ObrJed(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Same shape as Refresh_ObrJed, and the same shape is shared by most of the dated calls
        ''' below: Firma, Datum and Tip go out, and the array, DatumRazmjene and sMessage come back.
        ''' </summary>
        Public Function Refresh_Konta(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Konta
            ' Channel exceptions propagate unchanged. A communication failure can leave the
            ' channel Faulted, and later calls on this instance then keep failing until the proxy
            ' is aborted and a new one is constructed.
            Return MyBase.Channel.Refresh_Konta(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' The only call here that returns a DataSet instead of a Byte(). It also takes no Datum,
        ''' Tip or DatumRazmjene.
        ''' </summary>
        Public Function Refresh_Konta_Web(ByVal Firma As String, ByVal WirhArhiva As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Konta_Web
            ' The DataSet is serialized as XML together with its schema, so the receive size limit
            ' applies to that XML form and not to the row count.
            Return MyBase.Channel.Refresh_Konta_Web(Firma, WirhArhiva, sMessage)
        End Function
        
        Public Function Refresh_OPIS(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_OPIS
            ' Every call is a separate request, and nothing here carries DatumRazmjene from one
            ' call into the Datum of the next; any such sequencing is the caller's job.
            Return MyBase.Channel.Refresh_OPIS(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Partneri(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Partneri
            Return MyBase.Channel.Refresh_Partneri(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Client_CheckSum is sent along with Datum and Tip. Only the Gradovi, Kantoni, Drzave,
        ''' GrupeArtikala and Troskovi calls take it.
        ''' </summary>
        Public Function Refresh_Gradovi(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByVal Client_CheckSum As String, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Gradovi
            ' Client_CheckSum is forwarded as an opaque string between Tip and the ByRef outputs;
            ' this proxy neither computes nor compares it.
            Return MyBase.Channel.Refresh_Gradovi(Firma, Datum, Tip, Client_CheckSum, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Kantoni(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByVal Client_CheckSum As String, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Kantoni
            ' Same argument order as Refresh_Gradovi, with Client_CheckSum in fourth position.
            Return MyBase.Channel.Refresh_Kantoni(Firma, Datum, Tip, Client_CheckSum, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Drzave(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByVal Client_CheckSum As String, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Drzave
            ' Same checksum-carrying shape as Refresh_Gradovi and Refresh_Kantoni.
            Return MyBase.Channel.Refresh_Drzave(Firma, Datum, Tip, Client_CheckSum, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Artikli(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Artikli
            ' Returns the array as received. Compare Refresh_Artikli_GZip, which has the identical
            ' signature and differs only in the operation invoked on the channel.
            Return MyBase.Channel.Refresh_Artikli(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns Byte() exactly like Refresh_Artikli. This proxy neither compresses nor
        ''' decompresses, so any decoding is left to the caller.
        ''' </summary>
        Public Function Refresh_Artikli_GZip(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Artikli_GZip
            Return MyBase.Channel.Refresh_Artikli_GZip(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_BarKode(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_BarKode
            ' A Nothing or empty array is handed back as is, because the proxy does no length or
            ' null check.
            Return MyBase.Channel.Refresh_BarKode(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Sklad(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Sklad
            ' Shares the channel with every other call on this instance, so a Faulted state caused
            ' by any earlier call also makes this one fail.
            Return MyBase.Channel.Refresh_Sklad(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_SkladUserRights(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_SkladUserRights
            Return MyBase.Channel.Refresh_SkladUserRights(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_GrupeArtikala(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByVal Client_CheckSum As String, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_GrupeArtikala
            ' Fourth of the five calls that forward Client_CheckSum, in the same fourth position.
            Return MyBase.Channel.Refresh_GrupeArtikala(Firma, Datum, Tip, Client_CheckSum, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Tarife(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Tarife
            Return MyBase.Channel.Refresh_Tarife(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_CarinskeTarife(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_CarinskeTarife
            ' Plain dated call with no checksum, like Refresh_Tarife above.
            Return MyBase.Channel.Refresh_CarinskeTarife(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_VrsteNaloga(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_VrsteNaloga
            Return MyBase.Channel.Refresh_VrsteNaloga(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Sheme(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Sheme
            Return MyBase.Channel.Refresh_Sheme(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Napomene(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Napomene
            Return MyBase.Channel.Refresh_Napomene(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_NaciniPlacanja(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_NaciniPlacanja
            Return MyBase.Channel.Refresh_NaciniPlacanja(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_KursnaLista(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_KursnaLista
            ' Datum and Tip are passed through untouched; this proxy applies no default or range
            ' check to either.
            Return MyBase.Channel.Refresh_KursnaLista(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_SkladPOS(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_SkladPOS
            ' Last of the calls with the common Firma, Datum, Integer Tip signature before the
            ' variants that follow.
            Return MyBase.Channel.Refresh_SkladPOS(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Tip is Short here, while every other Refresh_ call takes Integer. Under Option Strict
        ''' Off an Integer outside -32768..32767 throws OverflowException at the call site.
        ''' </summary>
        Public Function Refresh_SkladKasaPrint(ByVal FirmaID As String, ByVal Datum As Date, ByVal Tip As Short, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_SkladKasaPrint
            ' Because Tip is Short, it travels as a 16-bit value: for example, an Integer variable
            ' holding 40000 overflows at the call and never reaches the channel, while 300 passes
            ' unchanged. The parameter is named FirmaID here, as in Refresh_SkladAkcije and
            ' Refresh_Sklad_Gastro, and only its position matters to the channel call.
            Return MyBase.Channel.Refresh_SkladKasaPrint(FirmaID, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Sends only FirmaID, so no Datum or Tip narrows the result, and no DatumRazmjene comes
        ''' back.
        ''' </summary>
        Public Function Refresh_SkladAkcije(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_SkladAkcije
            ' sMessage is the only ByRef output, so a caller tracking DatumRazmjene across
            ' refreshes has no value to update from this call.
            Return MyBase.Channel.Refresh_SkladAkcije(FirmaID, sMessage)
        End Function
        
        Public Function Refresh_Troskovi(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByVal Client_CheckSum As String, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Troskovi
            ' Last of the five checksum calls, with the same argument order as Refresh_Gradovi.
            Return MyBase.Channel.Refresh_Troskovi(Firma, Datum, Tip, Client_CheckSum, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_NomGrupe(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_NomGrupe
            ' Plain dated call; the array and both ByRef outputs are returned exactly as the
            ' channel delivers them.
            Return MyBase.Channel.Refresh_NomGrupe(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_StalnaSredstva(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_StalnaSredstva
            ' Same dated shape; a reply over the receive limit throws before DatumRazmjene or
            ' sMessage can be updated.
            Return MyBase.Channel.Refresh_StalnaSredstva(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        Public Function Refresh_Sitni(ByVal Firma As String, ByVal Datum As Date, ByVal Tip As Integer, ByRef DatumRazmjene As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Sitni
            ' Same dated shape as Refresh_ObrJed, ending the run of dated calls.
            Return MyBase.Channel.Refresh_Sitni(Firma, Datum, Tip, DatumRazmjene, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes no Datum, Tip or DatumRazmjene, unlike the dated refresh calls.
        ''' </summary>
        Public Function Refresh_MojaFirma(ByVal Firma As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_MojaFirma
            ' Forwards only Firma, so the array and sMessage are the whole reply.
            Return MyBase.Channel.Refresh_MojaFirma(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns no sMessage. The byte array and any thrown exception are the only outcome the
        ''' caller sees.
        ''' </summary>
        Public Function Refresh_Sklad_Gastro(ByVal FirmaID As String) As Byte() Implements LineWin.CloudRefreshByte.ICloudRefreshByte.Refresh_Sklad_Gastro
            ' The only call with no ByRef parameter, so none of the caller's variables change; the
            ' returned array is the entire result.
            Return MyBase.Channel.Refresh_Sklad_Gastro(FirmaID)
        End Function
    End Class
End Namespace
