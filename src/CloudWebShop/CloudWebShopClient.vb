' Gives callers a typed WCF client for the ICloudWebShop contract. Each public method hands its
' arguments unchanged to the channel that ClientBase builds from the chosen endpoint, and returns
' the service's reply: mostly DataSets, strings, integers or Booleans. The constructors only
' decide where the endpoint, binding and address come from. No other state is kept here, so calls
' need no order beyond constructing the client first. The one method that does more than forward
' is the flattened DajArtikleIzGrupe_Kategorije overload, which packs its arguments into a request
' message and unpacks the response.
Option Strict On
Option Explicit On


Namespace CloudWebShop
    
    ''' <summary>
    ''' ClientBase owns the channel and its lifetime, so callers should Close or Abort an instance
    ''' when finished. Every member goes through MyBase.Channel, which is created on first use. Once
    ''' that channel has faulted, later calls on the same instance fail, so a new client is needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudWebShopClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudWebShop.ICloudWebShop)
        Implements LineWin.CloudWebShop.ICloudWebShop
        
        ''' <summary>
        ''' Reads the single endpoint configured for ICloudWebShop from the application
        ''' configuration. Construction fails if no endpoint or more than one is configured for this
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is required when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration but replaces its address,
        ''' for example to point the same settings at another host. The string must be a valid
        ''' absolute URI or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all, so binding and address must both
        ''' be supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' FirmaID is sent as is: this proxy does no checking, so empty or Nothing values reach the
        ''' service unchanged.
        ''' </summary>
        Public Function Artikli_Renvivo(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.Artikli_Renvivo
            Return MyBase.Channel.Artikli_Renvivo(FirmaID)
        End Function
        
        Public Function ArtickliCijene_Renvivo(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.ArtickliCijene_Renvivo
            Return MyBase.Channel.ArtickliCijene_Renvivo(FirmaID)
        End Function
        
        ''' <summary>
        ''' Tip is a Short on the wire. Under Option Strict an Integer variable must be narrowed
        ''' explicitly by the caller, and values outside the Short range throw on conversion.
        ''' </summary>
        Public Function Artikli_KatGrupa(ByVal FirmaID As String, ByVal Kat_Grupa As String, ByVal Tip As Short) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.Artikli_KatGrupa
            Return MyBase.Channel.Artikli_KatGrupa(FirmaID, Kat_Grupa, Tip)
        End Function
        
        ''' <summary>
        ''' Message-contract form of the call, hidden from ordinary IntelliSense listings. The
        ''' flattened overload below routes through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DajArtikleIzGrupe_Kategorije(ByVal request As LineWin.CloudWebShop.ArtikliGrupaRequest) As LineWin.CloudWebShop.ArtikliGrupaResponse Implements LineWin.CloudWebShop.ICloudWebShop.DajArtikleIzGrupe_Kategorije
            Return MyBase.Channel.DajArtikleIzGrupe_Kategorije(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload outside the interface: it builds the request, sends it, and splits
        ''' the response. For example, FirmaID, Puni_Naziv and Tip 2 fill the three request fields;
        ''' the reply's retDS becomes the return value and its sMessage is written to the caller's
        ''' variable.
        ''' </summary>
        Public Function DajArtikleIzGrupe_Kategorije(ByVal FirmaID As String, ByVal Puni_Naziv As String, ByVal Tip As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudWebShop.ArtikliGrupaRequest = New LineWin.CloudWebShop.ArtikliGrupaRequest
            inValue.FirmaID = FirmaID
            inValue.Puni_Naziv = Puni_Naziv
            inValue.Tip = Tip
            ' Calling through the interface type reaches the message-contract implementation,
            ' which then forwards to the channel.
            Dim retVal As LineWin.CloudWebShop.ArtikliGrupaResponse = CType(Me,LineWin.CloudWebShop.ICloudWebShop).DajArtikleIzGrupe_Kategorije(inValue)
            ' sMessage is marked Out, so its incoming value is never read; it is only assigned
            ' here from the reply.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        Public Function DajKategorijeGrupe(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajKategorijeGrupe
            Return MyBase.Channel.DajKategorijeGrupe(FirmaID)
        End Function
        
        Public Function DajArtikal(ByVal FirmaID As String, ByVal PLU As Integer) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajArtikal
            Return MyBase.Channel.DajArtikal(FirmaID, PLU)
        End Function
        
        Public Function DajArtikleSolranor(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajArtikleSolranor
            Return MyBase.Channel.DajArtikleSolranor(FirmaID)
        End Function
        
        Public Function RegistracijaNovogKontakta(ByVal FirmaID As String, ByVal sIme As String, ByVal sPrezime As String, ByVal sEmail As String, ByVal sMobitel As String, ByVal sAdresa As String, ByVal iGradID As Integer, ByVal sNapomena As String) As String Implements LineWin.CloudWebShop.ICloudWebShop.RegistracijaNovogKontakta
            Return MyBase.Channel.RegistracijaNovogKontakta(FirmaID, sIme, sPrezime, sEmail, sMobitel, sAdresa, iGradID, sNapomena)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef without Out, so the caller's current value travels with the request
        ''' and is then replaced by the value in the reply.
        ''' </summary>
        Public Function DodajArtikalUKorpu(ByVal FirmaID As String, ByVal KorpaID As Integer, ByVal KupacID As String, ByVal ArtikalSifra As String, ByVal Kolicina As Decimal, ByVal MPC As Decimal, ByVal PopustPos As Decimal, ByRef sMessage As String) As Integer Implements LineWin.CloudWebShop.ICloudWebShop.DodajArtikalUKorpu
            Return MyBase.Channel.DodajArtikalUKorpu(FirmaID, KorpaID, KupacID, ArtikalSifra, Kolicina, MPC, PopustPos, sMessage)
        End Function
        
        Public Function ZakljuciKorpu(ByVal FirmaID As String, ByVal KorpaID As Integer, ByVal Napomena As String, ByVal NacinPlacanja As Short) As String Implements LineWin.CloudWebShop.ICloudWebShop.ZakljuciKorpu
            Return MyBase.Channel.ZakljuciKorpu(FirmaID, KorpaID, Napomena, NacinPlacanja)
        End Function
        
        Public Function PrenesiKorpu_B2C(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal KupacID As Integer, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String) As String Implements LineWin.CloudWebShop.ICloudWebShop.PrenesiKorpu_B2C
            Return MyBase.Channel.PrenesiKorpu_B2C(FirmaID, Skladiste, KupacID, Napomena, Adresa, Grad)
        End Function
        
        ''' <summary>
        ''' The basket travels as a whole DataSet in DSKorpa, so its size drives message size.
        ''' KupacID is an Integer here but a String in PrenesiKorpuTemp_B2C2.
        ''' </summary>
        Public Function PrenesiKorpuTemp_B2C(ByVal FirmaID As String, ByVal DSKorpa As System.Data.DataSet, ByVal Skladiste As Integer, ByVal KupacID As Integer, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String, ByVal VD As Short, ByVal status As Short) As String Implements LineWin.CloudWebShop.ICloudWebShop.PrenesiKorpuTemp_B2C
            Return MyBase.Channel.PrenesiKorpuTemp_B2C(FirmaID, DSKorpa, Skladiste, KupacID, Napomena, Adresa, Grad, VD, status)
        End Function
        
        Public Function PrenesiKorpuTemp_B2C2(ByVal FirmaID As String, ByVal DSKorpa As System.Data.DataSet, ByVal Skladiste As Integer, ByVal KupacID As String, ByVal isPartner As Boolean, ByVal SifraDostave As String, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String, ByVal VD As Short, ByVal status As Short) As String Implements LineWin.CloudWebShop.ICloudWebShop.PrenesiKorpuTemp_B2C2
            Return MyBase.Channel.PrenesiKorpuTemp_B2C2(FirmaID, DSKorpa, Skladiste, KupacID, isPartner, SifraDostave, Napomena, Adresa, Grad, VD, status)
        End Function
        
        ''' <summary>
        ''' A transport or service failure surfaces as an exception from the channel rather than as
        ''' a False result.
        ''' </summary>
        Public Function OsvjeziStatus_B2C(ByVal FirmaID As String, ByVal korpaID As Integer, ByVal status As Short) As Boolean Implements LineWin.CloudWebShop.ICloudWebShop.OsvjeziStatus_B2C
            Return MyBase.Channel.OsvjeziStatus_B2C(FirmaID, korpaID, status)
        End Function
        
        Public Function DajArtikle_B2C(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajArtikle_B2C
            Return MyBase.Channel.DajArtikle_B2C(FirmaID)
        End Function
        
        Public Function DajGrupeArtikala_B2C(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajGrupeArtikala_B2C
            Return MyBase.Channel.DajGrupeArtikala_B2C(FirmaID)
        End Function
        
        Public Function DajSkladCijene_B2C(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajSkladCijene_B2C
            Return MyBase.Channel.DajSkladCijene_B2C(FirmaID, SkladID)
        End Function
        
        Public Function DajPartnere_B2C(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajPartnere_B2C
            Return MyBase.Channel.DajPartnere_B2C(FirmaID)
        End Function
        
        Public Function DajNajprodavanijeArtikle_B2C(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudWebShop.ICloudWebShop.DajNajprodavanijeArtikle_B2C
            Return MyBase.Channel.DajNajprodavanijeArtikle_B2C(FirmaID)
        End Function
    End Class
End Namespace
