' Gives client code typed access to a remote SOAP service by forwarding each call to a channel
' opened by System.ServiceModel.ClientBase. The three message classes fix the exact shape of some
' requests and their shared reply: which field travels in the SOAP header, which travel in the
' body, and in what order. Simple operations pass their arguments straight through the channel.
' Save and update operations come in pairs: a flat overload fills a request object, sends it
' through the interface member, and unpacks the reply into an Integer return plus a ByRef String.
' The wire layout of these classes must match what the service expects, so attribute values here
' cannot be changed on the client side alone.
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace CloudKlubPotrosaca

    ''' <summary>
    ''' Reply message shared by seven operations: SnimiKontakt, SnimiKontaktWeb, UpdateKontakt,
    ''' SnimiSpecijalneAkcije, SnimiBonitetniPeriod, SnimiBodove and PrenesiBodove. IsWrapped makes
    ''' the body members sit inside one element named KontaktResp in the shared message namespace.
    ''' The debugger steps over this class, and EditorBrowsable Advanced can hide it from
    ''' IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KontaktResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class KontaktResp

        ''' <summary>
        ''' Sent as a SOAP header, not inside the wrapper element. Every flat client overload
        ''' returns this value as its Integer result.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public noviID As Integer

        ''' <summary>
        ''' The only body member, at Order 0 inside the KontaktResp wrapper. Each flat overload
        ''' copies it into its ByRef sOdgovor argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String

        ''' <summary>
        ''' Leaves noviID at 0 and sOdgovor at Nothing; the fields are public so they can be filled
        ''' in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets both parts of the reply in one step. The parameter names shadow the fields, so Me.
        ''' is needed to reach the fields.
        ''' </summary>
        Public Sub New(ByVal noviID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.noviID = noviID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class

    ''' <summary>
    ''' Request message for SnimiKontaktWeb. FirmaID goes in the header, and seventeen body members,
    ''' Order 0 through 16, go inside a KontaktWebReq wrapper. The Order values, not the order of
    ''' the declarations, decide the element sequence on the wire. Renumbering them or inserting a
    ''' member in the middle changes the message the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KontaktWebReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class KontaktWebReq

        ''' <summary>
        ''' Header value, carried outside the body. KontaktUpdateReq places FirmaID the same way,
        ''' and the flat overloads always set it first.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Prezime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public eMail As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Mobitel As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Adresa As String

        ''' <summary>
        ''' Integer value type, so if it is never set it is sent as 0 rather than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public GradID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Napomena As String

        ''' <summary>
        ''' Declared as Short. Newsletter is also a Short, so callers must pass values within the
        ''' Short range.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Admin As Short

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public Spol As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public Aktivna As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public Newsletter As Short

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public KontaktID As Integer

        ''' <summary>
        ''' A plain String body member. Any protection of its contents on the wire depends only on
        ''' the security the configured binding applies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public xLozinka As String

        ''' <summary>
        ''' Latitud and Longitud are Doubles and are sent as 0 when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public Latitud As Double

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public Longitud As Double

        ''' <summary>
        ''' isNew and saLozinkom are the last two body members (Order 15 and 16). As Booleans they
        ''' default to False when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public isNew As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public saLozinkom As Boolean

        ''' <summary>
        ''' Leaves every field at its default: Nothing for Strings and 0 or False for value types.
        ''' SnimiKontaktWeb's flat overload then assigns each field explicitly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters follow the header first and then the body Order sequence, so callers can
        ''' match argument positions to the wire layout.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Ime As String, ByVal Prezime As String, ByVal eMail As String, ByVal Mobitel As String, ByVal Adresa As String, ByVal GradID As Integer, ByVal Napomena As String, ByVal Admin As Short, ByVal Spol As String, ByVal Aktivna As Boolean, ByVal Newsletter As Short, ByVal KontaktID As Integer, ByVal xLozinka As String, ByVal Latitud As Double, ByVal Longitud As Double, ByVal isNew As Boolean, ByVal saLozinkom As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Ime = Ime
            Me.Prezime = Prezime
            Me.eMail = eMail
            Me.Mobitel = Mobitel
            Me.Adresa = Adresa
            Me.GradID = GradID
            Me.Napomena = Napomena
            Me.Admin = Admin
            Me.Spol = Spol
            Me.Aktivna = Aktivna
            Me.Newsletter = Newsletter
            Me.KontaktID = KontaktID
            Me.xLozinka = xLozinka
            Me.Latitud = Latitud
            Me.Longitud = Longitud
            Me.isNew = isNew
            Me.saLozinkom = saLozinkom
        End Sub
    End Class

    ''' <summary>
    ''' Request message for UpdateKontakt. It carries a subset of the KontaktWebReq fields: it has
    ''' no GradID, xLozinka, Latitud, Longitud, isNew or saLozinkom. Its Order values are numbered
    ''' independently, for example Napomena is Order 5 here but Order 6 in KontaktWebReq. The two
    ''' request types therefore produce different bodies and cannot be swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KontaktUpdateReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class KontaktUpdateReq

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Prezime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public eMail As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Mobitel As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Adresa As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Napomena As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Admin As Short

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Spol As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public Aktivna As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public Newsletter As Short

        ''' <summary>
        ''' Last body member at Order 10. It is the only Integer in this body; the other numeric
        ''' members are Shorts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public KontaktID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Same argument sequence as the KontaktWebReq constructor, minus the fields this message
        ''' does not carry.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Ime As String, ByVal Prezime As String, ByVal eMail As String, ByVal Mobitel As String, ByVal Adresa As String, ByVal Napomena As String, ByVal Admin As Short, ByVal Spol As String, ByVal Aktivna As Boolean, ByVal Newsletter As Short, ByVal KontaktID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Ime = Ime
            Me.Prezime = Prezime
            Me.eMail = eMail
            Me.Mobitel = Mobitel
            Me.Adresa = Adresa
            Me.Napomena = Napomena
            Me.Admin = Admin
            Me.Spol = Spol
            Me.Aktivna = Aktivna
            Me.Newsletter = Newsletter
            Me.KontaktID = KontaktID
        End Sub
    End Class

    ''' <summary>
    ''' Proxy over the service contract. Every interface member forwards to MyBase.Channel, which
    ''' ClientBase creates and opens on first use. Channel failures come back as WCF exceptions such
    ''' as CommunicationException or TimeoutException; after a fault the client must be aborted and
    ''' replaced rather than reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudKlubPotrosacaClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca)
        Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca

        ''' <summary>
        ''' Takes the binding and address from the application's configuration for this contract, so
        ''' the config file must define a matching client endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element in configuration when more than one is defined for the
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the previous overload, but with a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client without configuration; the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The result is a DataSet deserialized from the reply, and the returned instance is owned
        ''' by the caller. The same pass-through pattern is used by every other DataSet-returning
        ''' member below.
        ''' </summary>
        Public Function DajKontakte(ByVal FirmaID As String) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajKontakte
            Return MyBase.Channel.DajKontakte(FirmaID)
        End Function

        ''' <summary>
        ''' kontaktID and the saGradom flag are passed to the service unchanged; the client does not
        ''' check them.
        ''' </summary>
        Public Function DajKontakt(ByVal FirmaID As String, ByVal kontaktID As Integer, ByVal saGradom As Boolean) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajKontakt
            Return MyBase.Channel.DajKontakt(FirmaID, kontaktID, saGradom)
        End Function

        ''' <summary>
        ''' Message-contract form used by the flat overload below. KontaktReq supplies the FirmaID,
        ''' rowKontakt and isNew fields that the flat overload fills.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function SnimiKontakt(ByVal request As LineWin.CloudKlubPotrosaca.KontaktReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.SnimiKontakt
            Return MyBase.Channel.SnimiKontakt(request)
        End Function

        ''' <summary>
        ''' Example: with a reply whose noviID header is 42, the call returns 42 and writes the
        ''' reply's sOdgovor into the caller's variable. The Out attribute only marks sOdgovor as
        ''' output for other .NET languages; VB still passes it ByRef.
        ''' </summary>
        Public Function SnimiKontakt(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktReq = New LineWin.CloudKlubPotrosaca.KontaktReq()
            inValue.FirmaID = FirmaID
            inValue.rowKontakt = rowKontakt
            inValue.isNew = isNew
            ' Casting Me to the interface selects the KontaktReq member rather than this flat
            ' overload, which has the same name. The call then goes through the same channel path
            ' as a direct message-contract call.
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).SnimiKontakt(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' Takes and returns full message objects, so the caller can read noviID and sOdgovor from
        ''' one KontaktResp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function SnimiKontaktWeb(ByVal request As LineWin.CloudKlubPotrosaca.KontaktWebReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.SnimiKontaktWeb
            Return MyBase.Channel.SnimiKontaktWeb(request)
        End Function

        ''' <summary>
        ''' Copies all eighteen arguments into a KontaktWebReq, sends it, and unpacks the reply the
        ''' same way as SnimiKontakt. If an assignment is left out, that field is sent with its
        ''' default value.
        ''' </summary>
        Public Function SnimiKontaktWeb(ByVal FirmaID As String, ByVal Ime As String, ByVal Prezime As String, ByVal eMail As String, ByVal Mobitel As String, ByVal Adresa As String, ByVal GradID As Integer, ByVal Napomena As String, ByVal Admin As Short, ByVal Spol As String, ByVal Aktivna As Boolean, ByVal Newsletter As Short, ByVal KontaktID As Integer, ByVal xLozinka As String, ByVal Latitud As Double, ByVal Longitud As Double, ByVal isNew As Boolean, ByVal saLozinkom As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktWebReq = New LineWin.CloudKlubPotrosaca.KontaktWebReq()
            inValue.FirmaID = FirmaID
            inValue.Ime = Ime
            inValue.Prezime = Prezime
            inValue.eMail = eMail
            inValue.Mobitel = Mobitel
            inValue.Adresa = Adresa
            inValue.GradID = GradID
            inValue.Napomena = Napomena
            inValue.Admin = Admin
            inValue.Spol = Spol
            inValue.Aktivna = Aktivna
            inValue.Newsletter = Newsletter
            inValue.KontaktID = KontaktID
            inValue.xLozinka = xLozinka
            inValue.Latitud = Latitud
            inValue.Longitud = Longitud
            inValue.isNew = isNew
            inValue.saLozinkom = saLozinkom
            ' Goes through the interface member for the same overload-selection reason as in
            ' SnimiKontakt.
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).SnimiKontaktWeb(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' Returns the service's String reply directly. This operation has no message contract and
        ''' no ByRef output.
        ''' </summary>
        Public Function BrisiKontakt(ByVal FirmaID As String, ByVal KontaktID As Integer) As String Implements ICloudKlubPotrosaca.BrisiKontakt
            Return MyBase.Channel.BrisiKontakt(FirmaID, KontaktID)
        End Function

        ''' <summary>
        ''' Sends both the current number and the new number; the client applies no comparison or
        ''' format check of its own.
        ''' </summary>
        Public Function PromjenaBrojaKartice(ByVal FirmaID As String, ByVal KontaktID As Integer, ByVal PostojeciBroj As String, ByVal NoviBroj As String) As String Implements ICloudKlubPotrosaca.PromjenaBrojaKartice
            Return MyBase.Channel.PromjenaBrojaKartice(FirmaID, KontaktID, PostojeciBroj, NoviBroj)
        End Function

        ''' <summary>
        ''' Accepts a prepared KontaktUpdateReq, whose field set is smaller than the one
        ''' SnimiKontaktWeb sends.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function UpdateKontakt(ByVal request As LineWin.CloudKlubPotrosaca.KontaktUpdateReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.UpdateKontakt
            Return MyBase.Channel.UpdateKontakt(request)
        End Function

        ''' <summary>
        ''' Builds a KontaktUpdateReq from twelve arguments, then returns noviID and writes sOdgovor
        ''' like the other flat save overloads.
        ''' </summary>
        Public Function UpdateKontakt(ByVal FirmaID As String, ByVal Ime As String, ByVal Prezime As String, ByVal eMail As String, ByVal Mobitel As String, ByVal Adresa As String, ByVal Napomena As String, ByVal Admin As Short, ByVal Spol As String, ByVal Aktivna As Boolean, ByVal Newsletter As Short, ByVal KontaktID As Integer, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktUpdateReq = New LineWin.CloudKlubPotrosaca.KontaktUpdateReq()
            inValue.FirmaID = FirmaID
            inValue.Ime = Ime
            inValue.Prezime = Prezime
            inValue.eMail = eMail
            inValue.Mobitel = Mobitel
            inValue.Adresa = Adresa
            inValue.Napomena = Napomena
            inValue.Admin = Admin
            inValue.Spol = Spol
            inValue.Aktivna = Aktivna
            inValue.Newsletter = Newsletter
            inValue.KontaktID = KontaktID
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).UpdateKontakt(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' A Sub; no value comes back from the service to the caller.
        ''' </summary>
        Public Sub OsvjeziLoginKontakt(ByVal FirmaID As String, ByVal KontaktID As Integer) Implements ICloudKlubPotrosaca.OsvjeziLoginKontakt
            MyBase.Channel.OsvjeziLoginKontakt(FirmaID, KontaktID)
        End Sub

        ''' <summary>
        ''' Same shape as OsvjeziLoginKontakt: both arguments are forwarded and nothing is returned.
        ''' </summary>
        Public Sub OdobriKorisnika(ByVal FirmaID As String, ByVal KontaktID As Integer) Implements ICloudKlubPotrosaca.OdobriKorisnika
            MyBase.Channel.OdobriKorisnika(FirmaID, KontaktID)
        End Sub

        ''' <summary>
        ''' AdminStatus is ByRef, so the value the caller passes in is sent, and whatever the
        ''' channel writes back replaces it in the caller's variable. The Integer result is returned
        ''' separately.
        ''' </summary>
        Public Function AutorizacijaKontakta(ByVal FirmaID As String, ByVal user As String, ByVal pass As String, ByRef AdminStatus As Short) As Integer Implements ICloudKlubPotrosaca.AutorizacijaKontakta
            Return MyBase.Channel.AutorizacijaKontakta(FirmaID, user, pass, AdminStatus)
        End Function

        ''' <summary>
        ''' Passes xStaraSifra through unchanged and returns the service's Boolean answer.
        ''' </summary>
        Public Function ProvjeraSifreNaResetu(ByVal FirmaID As String, ByVal xStaraSifra As String, ByVal KontaktID As Integer) As Boolean Implements ICloudKlubPotrosaca.ProvjeraSifreNaResetu
            Return MyBase.Channel.ProvjeraSifreNaResetu(FirmaID, xStaraSifra, KontaktID)
        End Function

        ''' <summary>
        ''' Returns the service's Boolean reply unchanged; the proxy does not interpret it.
        ''' </summary>
        Public Function SnimiNoviPassword(ByVal FirmaID As String, ByVal xNoviPassword As String, ByVal KontaktID As Integer) As Boolean Implements ICloudKlubPotrosaca.SnimiNoviPassword
            Return MyBase.Channel.SnimiNoviPassword(FirmaID, xNoviPassword, KontaktID)
        End Function

        ''' <summary>
        ''' Returns the service's String reply for one eMail value.
        ''' </summary>
        Public Function ProvjeriPostojiLiEmail(ByVal FirmaID As String, ByVal eMail As String) As String Implements ICloudKlubPotrosaca.ProvjeriPostojiLiEmail
            Return MyBase.Channel.ProvjeriPostojiLiEmail(FirmaID, eMail)
        End Function

        ''' <summary>
        ''' Same as ProvjeriPostojiLiEmail but also sends a KontaktID, so the service receives a
        ''' third argument.
        ''' </summary>
        Public Function ProvjeriPostojiLiEmail_Ext(ByVal FirmaID As String, ByVal eMail As String, ByVal KontaktID As Integer) As String Implements ICloudKlubPotrosaca.ProvjeriPostojiLiEmail_Ext
            Return MyBase.Channel.ProvjeriPostojiLiEmail_Ext(FirmaID, eMail, KontaktID)
        End Function

        ''' <summary>
        ''' Takes only FirmaID, like DajKontakte, DajSpecijalneAkcije and DajBonitetnePeriode.
        ''' </summary>
        Public Function DajGrupeKartica(ByVal FirmaID As String) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajGrupeKartica
            Return MyBase.Channel.DajGrupeKartica(FirmaID)
        End Function

        ''' <summary>
        ''' Skladiste is an Integer passed straight to the service.
        ''' </summary>
        Public Function DajKarticeZaRad(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajKarticeZaRad
            Return MyBase.Channel.DajKarticeZaRad(FirmaID, Skladiste)
        End Function

        ''' <summary>
        ''' Returns a DataSet for one grupaID. DajGrupuKarticaReport below takes the same arguments
        ''' but calls a separate operation.
        ''' </summary>
        Public Function DajGrupuKartica(ByVal FirmaID As String, ByVal grupaID As Integer) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajGrupuKartica
            Return MyBase.Channel.DajGrupuKartica(FirmaID, grupaID)
        End Function

        Public Function DajGrupuKarticaReport(ByVal FirmaID As String, ByVal grupaID As Integer) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajGrupuKarticaReport
            Return MyBase.Channel.DajGrupuKarticaReport(FirmaID, grupaID)
        End Function

        ''' <summary>
        ''' sMsg is an ordinary ByRef parameter of the operation itself, not a field of a message
        ''' contract, so the channel fills it directly alongside the Integer result.
        ''' </summary>
        Public Function SnimiGrupuKarticu(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMsg As String) As Integer Implements ICloudKlubPotrosaca.SnimiGrupuKarticu
            Return MyBase.Channel.SnimiGrupuKarticu(FirmaID, xDS, isNew, sMsg)
        End Function

        ''' <summary>
        ''' Returns the service's String reply for the given GrupaID.
        ''' </summary>
        Public Function BrisiGrupuKartica(ByVal FirmaID As String, ByVal GrupaID As Integer) As String Implements ICloudKlubPotrosaca.BrisiGrupuKartica
            Return MyBase.Channel.BrisiGrupuKartica(FirmaID, GrupaID)
        End Function

        ''' <summary>
        ''' A pass-through that takes only FirmaID.
        ''' </summary>
        Public Function DajSpecijalneAkcije(ByVal FirmaID As String) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajSpecijalneAkcije
            Return MyBase.Channel.DajSpecijalneAkcije(FirmaID)
        End Function

        ''' <summary>
        ''' Reuses the KontaktReq request type and the KontaktResp reply that the contact operations
        ''' also use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function SnimiSpecijalneAkcije(ByVal request As LineWin.CloudKlubPotrosaca.KontaktReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.SnimiSpecijalneAkcije
            Return MyBase.Channel.SnimiSpecijalneAkcije(request)
        End Function

        ''' <summary>
        ''' Same unpacking as SnimiKontakt: the noviID header becomes the return value and sOdgovor
        ''' goes into the caller's ByRef variable.
        ''' </summary>
        Public Function SnimiSpecijalneAkcije(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktReq = New LineWin.CloudKlubPotrosaca.KontaktReq()
            inValue.FirmaID = FirmaID
            inValue.rowKontakt = rowKontakt
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).SnimiSpecijalneAkcije(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' akcijaID is a String here, while the other delete calls take Integer identifiers.
        ''' </summary>
        Public Function BrisiSpecijalnuAkciju(ByVal FirmaID As String, ByVal akcijaID As String) As String Implements ICloudKlubPotrosaca.BrisiSpecijalnuAkciju
            Return MyBase.Channel.BrisiSpecijalnuAkciju(FirmaID, akcijaID)
        End Function

        ''' <summary>
        ''' Like DajSpecijalneAkcije, it takes only FirmaID and returns a DataSet.
        ''' </summary>
        Public Function DajBonitetnePeriode(ByVal FirmaID As String) As System.Data.DataSet Implements ICloudKlubPotrosaca.DajBonitetnePeriode
            Return MyBase.Channel.DajBonitetnePeriode(FirmaID)
        End Function

        ''' <summary>
        ''' Message-contract form with KontaktReq in and KontaktResp out, reached through the
        ''' interface by the flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function SnimiBonitetniPeriod(ByVal request As LineWin.CloudKlubPotrosaca.KontaktReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.SnimiBonitetniPeriod
            Return MyBase.Channel.SnimiBonitetniPeriod(request)
        End Function

        ''' <summary>
        ''' Copies the three arguments into KontaktReq and unpacks the reply exactly as the other
        ''' flat save overloads do.
        ''' </summary>
        Public Function SnimiBonitetniPeriod(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktReq = New LineWin.CloudKlubPotrosaca.KontaktReq()
            inValue.FirmaID = FirmaID
            inValue.rowKontakt = rowKontakt
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).SnimiBonitetniPeriod(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' Returns the service's String reply for periodID.
        ''' </summary>
        Public Function BrisiBonitetniPeriod(ByVal FirmaID As String, ByVal periodID As Integer) As String Implements ICloudKlubPotrosaca.BrisiBonitetniPeriod
            Return MyBase.Channel.BrisiBonitetniPeriod(FirmaID, periodID)
        End Function

        ''' <summary>
        ''' The only member that returns a Decimal. The value is returned to the caller as the
        ''' service sends it.
        ''' </summary>
        Public Function StanjeBodova(ByVal FirmaID As String, ByVal KontaktID As Integer) As Decimal Implements ICloudKlubPotrosaca.StanjeBodova
            Return MyBase.Channel.StanjeBodova(FirmaID, KontaktID)
        End Function

        ''' <summary>
        ''' Returns a DataSet for one KontaktID.
        ''' </summary>
        Public Function PregledBodova(ByVal FirmaID As String, ByVal KontaktID As Integer) As System.Data.DataSet Implements ICloudKlubPotrosaca.PregledBodova
            Return MyBase.Channel.PregledBodova(FirmaID, KontaktID)
        End Function

        ''' <summary>
        ''' Keyed by RMZID rather than KontaktID; the value is forwarded unchanged.
        ''' </summary>
        Public Function PregledBodovaDetalji(ByVal FirmaID As String, ByVal RMZID As Integer) As System.Data.DataSet Implements ICloudKlubPotrosaca.PregledBodovaDetalji
            Return MyBase.Channel.PregledBodovaDetalji(FirmaID, RMZID)
        End Function

        ''' <summary>
        ''' Uses the same KontaktReq and KontaktResp messages as SnimiKontakt.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function SnimiBodove(ByVal request As LineWin.CloudKlubPotrosaca.KontaktReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.SnimiBodove
            Return MyBase.Channel.SnimiBodove(request)
        End Function

        ''' <summary>
        ''' Flat form: it fills KontaktReq, calls through the interface, writes sOdgovor, and
        ''' returns noviID.
        ''' </summary>
        Public Function SnimiBodove(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktReq = New LineWin.CloudKlubPotrosaca.KontaktReq()
            inValue.FirmaID = FirmaID
            inValue.rowKontakt = rowKontakt
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).SnimiBodove(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' Another KontaktReq to KontaktResp operation on the same channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function PrenesiBodove(ByVal request As LineWin.CloudKlubPotrosaca.KontaktReq) As LineWin.CloudKlubPotrosaca.KontaktResp Implements LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca.PrenesiBodove
            Return MyBase.Channel.PrenesiBodove(request)
        End Function

        ''' <summary>
        ''' Follows the same fill, send and unpack sequence as SnimiBodove, with only the operation
        ''' name changed.
        ''' </summary>
        Public Function PrenesiBodove(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudKlubPotrosaca.KontaktReq = New LineWin.CloudKlubPotrosaca.KontaktReq()
            inValue.FirmaID = FirmaID
            inValue.rowKontakt = rowKontakt
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudKlubPotrosaca.KontaktResp = CType(Me, LineWin.CloudKlubPotrosaca.ICloudKlubPotrosaca).PrenesiBodove(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.noviID
        End Function

        ''' <summary>
        ''' Keyed by a String card number instead of an Integer identifier.
        ''' </summary>
        Public Function PregledBodovaJedneKartice(ByVal FirmaID As String, ByVal BrojKartice As String) As System.Data.DataSet Implements ICloudKlubPotrosaca.PregledBodovaJedneKartice
            Return MyBase.Channel.PregledBodovaJedneKartice(FirmaID, BrojKartice)
        End Function

        ''' <summary>
        ''' Sends KontaktID and an Artikal string, and returns the service's String reply unchanged.
        ''' </summary>
        Public Function DaLiJeKupioArtikal(ByVal FirmaID As String, ByVal KontaktID As Integer, ByVal Artikal As String) As String Implements ICloudKlubPotrosaca.DaLiJeKupioArtikal
            Return MyBase.Channel.DaLiJeKupioArtikal(FirmaID, KontaktID, Artikal)
        End Function
    End Class
End Namespace
