' Defines the UserSettings data contract and a typed WCF client for the ICloudKorisnici contract.
' UserSettings holds five optional values: a ColumnsSize string plus four integers for location
' and size. They serialise under the lorneTra.Cloud.BA data-contract namespace, and its setters
' raise PropertyChanged only when a value actually changes. CloudKorisniciClient forwards each
' call unchanged to the ClientBase channel. UserSettings reaches the service through
' ELI_UserSettings_Save, while ELI_UserSettings_Load returns a DataSet instead. ByRef message
' parameters carry text back from the service alongside the main result.
Option Strict On
Option Explicit On


Namespace lorneTra.Cloud.Korisnici
    
    ''' <summary>
    ''' Only DataMember properties are serialised. Name and Namespace must match what the service
    ''' expects for the value to deserialise on either side. Being a Structure, every assignment
    ''' copies all five values together with the extension-data reference.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserSettings", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BA")>  _
    Public Structure UserSettings
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members received from a newer contract that this type does not declare, so they
        ''' are written back when the value is reserialised. NonSerialized keeps it out of
        ''' field-based runtime serialisation.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialisation accept payloads lacking this member,
        ''' leaving it Nothing. The four integer fields below behave the same way and stay 0 when
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColumnsSizeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationXField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationYField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeXField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeYField As Integer
        
        ''' <summary>
        ''' DataContractSerializer fills this during deserialisation and reads it back when
        ''' serialising, so callers normally leave it untouched.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ColumnsSize() As String
            Get
                Return Me.ColumnsSizeField
            End Get
            Set
                ' Compares references, not text. A different string instance with equal content is
                ' still stored and raises ColumnsSize, while reassigning the same instance raises
                ' nothing.
                If (Object.ReferenceEquals(Me.ColumnsSizeField, value) <> true) Then
                    Me.ColumnsSizeField = value
                    Me.RaisePropertyChanged("ColumnsSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LocationX() As Integer
            Get
                Return Me.LocationXField
            End Get
            Set
                ' Integer Equals compares values. Setting LocationX from 10 to 10 raises no event,
                ' while 10 to 12 stores 12 and raises LocationX. LocationY, SizeX and SizeY use
                ' the same check.
                If (Me.LocationXField.Equals(value) <> true) Then
                    Me.LocationXField = value
                    Me.RaisePropertyChanged("LocationX")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LocationY() As Integer
            Get
                Return Me.LocationYField
            End Get
            Set
                If (Me.LocationYField.Equals(value) <> true) Then
                    Me.LocationYField = value
                    Me.RaisePropertyChanged("LocationY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SizeX() As Integer
            Get
                Return Me.SizeXField
            End Get
            Set
                If (Me.SizeXField.Equals(value) <> true) Then
                    Me.SizeXField = value
                    Me.RaisePropertyChanged("SizeX")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SizeY() As Integer
            Get
                Return Me.SizeYField
            End Get
            Set
                If (Me.SizeYField.Equals(value) <> true) Then
                    Me.SizeYField = value
                    Me.RaisePropertyChanged("SizeY")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public so callers can announce a change made without the setters. RaiseEvent does
        ''' nothing when no handler is attached.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    ''' <summary>
    ''' Each member forwards to MyBase.Channel, which is created on first use and shared by every
    ''' later call on this instance. There is no local caching, so every call is a round trip to the
    ''' service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudKorisniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici)
        Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici
        
        ''' <summary>
        ''' Uses the one ICloudKorisnici endpoint in configuration; construction fails when there is
        ''' none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element, needed when several are configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration but overrides its address. The string must parse as an
        ''' absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configuration-free construction: binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' par1 is forwarded as is, and sMsg is both sent and overwritten from the reply.
        ''' </summary>
        Public Function PopisFirmiZaServis(ByVal par1 As Integer, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.PopisFirmiZaServis
            Return MyBase.Channel.PopisFirmiZaServis(par1, sMsg)
        End Function
        
        ''' <summary>
        ''' Credentials are passed unchanged. The result is a Byte array whose layout this proxy
        ''' does not define, and sMessage returns with the reply's text.
        ''' </summary>
        Public Function GetUserByUserNameWPasswordCheck(ByVal newUserName As String, ByVal newPassword As String, ByRef sMessage As String) As Byte() Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetUserByUserNameWPasswordCheck
            Return MyBase.Channel.GetUserByUserNameWPasswordCheck(newUserName, newPassword, sMessage)
        End Function
        
        ''' <summary>
        ''' All seven arguments are Strings sent positionally, so swapping two of them, such as
        ''' newUserName and newEmail, compiles without warning and is sent as swapped.
        ''' </summary>
        Public Function RegisterNewCloudUser(ByVal newImePrezime As String, ByVal newUserName As String, ByVal newEmail As String, ByVal newPass As String, ByVal newQuestion As String, ByVal newAnswer As String, ByVal Napomena As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.RegisterNewCloudUser
            Return MyBase.Channel.RegisterNewCloudUser(newImePrezime, newUserName, newEmail, newPass, newQuestion, newAnswer, Napomena)
        End Function
        
        ''' <summary>
        ''' Four values are forwarded as given, with the String result returned directly from the
        ''' reply.
        ''' </summary>
        Public Function RegisterUpdateCloudUserByLocalAdmin(ByVal isNew As Boolean, ByVal AddedUserName As String, ByVal zaFirme As String, ByVal zahtjevSalje As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.RegisterUpdateCloudUserByLocalAdmin
            Return MyBase.Channel.RegisterUpdateCloudUserByLocalAdmin(isNew, AddedUserName, zaFirme, zahtjevSalje)
        End Function
        
        ''' <summary>
        ''' Returns raw bytes for a firm, while GetAllUsersForFirmaPOS below returns a DataSet keyed
        ''' by FirmaID.
        ''' </summary>
        Public Function GetAllUsersForFirma(ByVal zaFirmu As String) As Byte() Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetAllUsersForFirma
            Return MyBase.Channel.GetAllUsersForFirma(zaFirmu)
        End Function
        
        Public Function GetAllUsersForFirmaPOS(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetAllUsersForFirmaPOS
            Return MyBase.Channel.GetAllUsersForFirmaPOS(FirmaID)
        End Function
        
        Public Function GetAllUsersWithEmailsForComp(ByVal zaFirmu As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetAllUsersWithEmailsForComp
            Return MyBase.Channel.GetAllUsersWithEmailsForComp(zaFirmu)
        End Function
        
        ''' <summary>
        ''' GetUserEmailByUsername and GetUserIDByUsername both take Juzer and return a String, so
        ''' the user ID arrives as text, not as a Guid.
        ''' </summary>
        Public Function GetUserEmailByUsername(ByVal Juzer As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetUserEmailByUsername
            Return MyBase.Channel.GetUserEmailByUsername(Juzer)
        End Function
        
        Public Function GetUserIDByUsername(ByVal Juzer As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetUserIDByUsername
            Return MyBase.Channel.GetUserIDByUsername(Juzer)
        End Function
        
        ''' <summary>
        ''' All three search values are always sent; passing Nothing or an empty string for one is
        ''' left for the service to interpret.
        ''' </summary>
        Public Function GetUserByUserNameOrEmail(ByVal searchUserName As String, ByVal searchEmail As String, ByVal searchFirma As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.GetUserByUserNameOrEmail
            Return MyBase.Channel.GetUserByUserNameOrEmail(searchUserName, searchEmail, searchFirma)
        End Function
        
        Public Function ShowUserCompanies(ByVal forUser As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ShowUserCompanies
            Return MyBase.Channel.ShowUserCompanies(forUser)
        End Function
        
        ''' <summary>
        ''' Returns a Short status and fills sMessage from the same reply.
        ''' </summary>
        Public Function ValidacijaLokacije(ByVal forUser As String, ByRef sMessage As String) As Short Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ValidacijaLokacije
            Return MyBase.Channel.ValidacijaLokacije(forUser, sMessage)
        End Function
        
        ''' <summary>
        ''' Same shape as ValidacijaLokacije, with MachineInfo added as a second argument.
        ''' </summary>
        Public Function ValidacijaLokacijeELI(ByVal forUser As String, ByVal MachineInfo As String, ByRef sMessage As String) As Short Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ValidacijaLokacijeELI
            Return MyBase.Channel.ValidacijaLokacijeELI(forUser, MachineInfo, sMessage)
        End Function
        
        ''' <summary>
        ''' zapamtiLokaciju goes out as a plain flag; the Boolean result and sMessage come back
        ''' together.
        ''' </summary>
        Public Function ProvjeraAuthCode(ByVal forUser As String, ByVal uneseniAuthCode As String, ByVal zapamtiLokaciju As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ProvjeraAuthCode
            Return MyBase.Channel.ProvjeraAuthCode(forUser, uneseniAuthCode, zapamtiLokaciju, sMessage)
        End Function
        
        ''' <summary>
        ''' ELI counterpart of ProvjeraAuthCode that also sends MachineInfo ahead of the code.
        ''' </summary>
        Public Function ProvjeraAuthCodeELI(ByVal forUser As String, ByVal MachineInfo As String, ByVal uneseniAuthCode As String, ByVal zapamtiLokaciju As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ProvjeraAuthCodeELI
            Return MyBase.Channel.ProvjeraAuthCodeELI(forUser, MachineInfo, uneseniAuthCode, zapamtiLokaciju, sMessage)
        End Function
        
        Public Function ResendEmailToVerifyUser(ByVal forUser As String) As Short Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ResendEmailToVerifyUser
            Return MyBase.Channel.ResendEmailToVerifyUser(forUser)
        End Function
        
        ''' <summary>
        ''' Returns a Short status plus sMessage, with userName, FirmaID and MachineInfo sent
        ''' together.
        ''' </summary>
        Public Function MoguLiDodatiRekord(ByVal userName As String, ByVal FirmaID As String, ByVal MachineInfo As String, ByRef sMessage As String) As Short Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.MoguLiDodatiRekord
            Return MyBase.Channel.MoguLiDodatiRekord(userName, FirmaID, MachineInfo, sMessage)
        End Function
        
        Public Function SpisakLogovanihKorisnika(ByVal zaFirmu As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.SpisakLogovanihKorisnika
            Return MyBase.Channel.SpisakLogovanihKorisnika(zaFirmu)
        End Function
        
        ''' <summary>
        ''' As a Sub it returns nothing. Errors from the channel or service still surface as
        ''' exceptions.
        ''' </summary>
        Public Sub OdlogujMe(ByVal userName As String, ByVal FirmaID As String, ByVal MachineInfo As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.OdlogujMe
            MyBase.Channel.OdlogujMe(userName, FirmaID, MachineInfo)
        End Sub
        
        ''' <summary>
        ''' Val1 and Val2 are both Strings, so any number or flag stored this way must be formatted
        ''' by the caller and parsed again when read.
        ''' </summary>
        Public Sub SaveUserSetting(ByVal isNew As Boolean, ByVal user As String, ByVal Forma As String, ByVal Setovanje As String, ByVal Val1 As String, ByVal Val2 As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.SaveUserSetting
            MyBase.Channel.SaveUserSetting(isNew, user, Forma, Setovanje, Val1, Val2)
        End Sub
        
        Public Sub RemoveUserSetting(ByVal user As String, ByVal Forma As String, ByVal Setovanje As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.RemoveUserSetting
            MyBase.Channel.RemoveUserSetting(user, Forma, Setovanje)
        End Sub
        
        Public Sub RemoveAllUserSettings(ByVal user As String, ByVal isEDI As Boolean) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.RemoveAllUserSettings
            MyBase.Channel.RemoveAllUserSettings(user, isEDI)
        End Sub
        
        ''' <summary>
        ''' userDS is serialised whole into the request, so a large DataSet can exceed the binding's
        ''' message-size quotas. sMessage is returned by reference.
        ''' </summary>
        Public Sub SAveUserParcijalno(ByVal userDS As System.Data.DataSet, ByRef sMessage As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.SAveUserParcijalno
            MyBase.Channel.SAveUserParcijalno(userDS, sMessage)
        End Sub
        
        ''' <summary>
        ''' xKorisnici is a single String forwarded as given; any list packed into it is split only
        ''' by the service.
        ''' </summary>
        Public Sub ObrisiStareKorisnike(ByVal FirmaID As String, ByVal xKorisnici As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ObrisiStareKorisnike
            MyBase.Channel.ObrisiStareKorisnike(FirmaID, xKorisnici)
        End Sub
        
        Public Sub ObjaviLog_Email(ByVal FirmaIme As String, ByVal Opis As String, ByVal Izvor As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ObjaviLog_Email
            MyBase.Channel.ObjaviLog_Email(FirmaIme, Opis, Izvor)
        End Sub
        
        Public Function ELI_GetUser(ByVal UserName As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetUser
            Return MyBase.Channel.ELI_GetUser(UserName)
        End Function
        
        ''' <summary>
        ''' User identity switches here from user-name strings to Guid UserID values, as in the
        ''' other ELI_ and EMI_ members.
        ''' </summary>
        Public Function ELI_GetFirmaProsljedjeno(ByVal UserID As System.Guid, ByVal FirmaID As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetFirmaProsljedjeno
            Return MyBase.Channel.ELI_GetFirmaProsljedjeno(UserID, FirmaID)
        End Function
        
        Public Function ELI_GetFirma(ByVal UserID As System.Guid, ByVal Mirror As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetFirma
            Return MyBase.Channel.ELI_GetFirma(UserID, Mirror)
        End Function
        
        ''' <summary>
        ''' Returns Object, so under Option Strict the caller needs an explicit cast. Decrypt is
        ''' only forwarded; this proxy does no decryption.
        ''' </summary>
        Public Function ELI_GetU(ByVal UP As LineWin.lorneTra.Cloud.Korisnici.UserProperty, ByVal UserID As System.Guid, ByVal Decrypt As Boolean) As Object Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetU
            Return MyBase.Channel.ELI_GetU(UP, UserID, Decrypt)
        End Function
        
        ''' <summary>
        ''' Value is typed Object, so whatever is passed must be a type the serializer knows, or the
        ''' call fails while the request is built.
        ''' </summary>
        Public Sub ELI_SetU(ByVal UP As LineWin.lorneTra.Cloud.Korisnici.UserProperty, ByVal Value As Object, ByVal UserID As System.Guid) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_SetU
            MyBase.Channel.ELI_SetU(UP, Value, UserID)
        End Sub
        
        Public Function ELI_GetUserEmail(ByVal UserID As System.Guid) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetUserEmail
            Return MyBase.Channel.ELI_GetUserEmail(UserID)
        End Function
        
        ''' <summary>
        ''' Returns Object like ELI_GetU, and the caller must cast the result to the expected type.
        ''' </summary>
        Public Function ELI_GetUR(ByVal UR As LineWin.lorneTra.Cloud.Korisnici.UserRight, ByVal UserID As System.Guid, ByVal FirmaID As String) As Object Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetUR
            Return MyBase.Channel.ELI_GetUR(UR, UserID, FirmaID)
        End Function
        
        Public Function ELI_GetUR_DT(ByVal UserID As System.Guid, ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_GetUR_DT
            Return MyBase.Channel.ELI_GetUR_DT(UserID, FirmaID)
        End Function
        
        ''' <summary>
        ''' Settings come back as a DataSet, even though ELI_UserSettings_Save takes a UserSettings
        ''' value, so reading and writing use different shapes.
        ''' </summary>
        Public Function ELI_UserSettings_Load(ByVal UserID As System.Guid, ByVal FormaName As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_UserSettings_Load
            Return MyBase.Channel.ELI_UserSettings_Load(UserID, FormaName)
        End Function
        
        ''' <summary>
        ''' Options is a Structure passed ByVal, so the call works on a copy and the caller's
        ''' variable is never changed by it.
        ''' </summary>
        Public Sub ELI_UserSettings_Save(ByVal UserID As System.Guid, ByVal FormaName As String, ByVal Options As LineWin.lorneTra.Cloud.Korisnici.UserSettings) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_UserSettings_Save
            MyBase.Channel.ELI_UserSettings_Save(UserID, FormaName, Options)
        End Sub
        
        Public Sub ELI_UserSettings_Reset(ByVal UserID As System.Guid, ByVal FormaName As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_UserSettings_Reset
            MyBase.Channel.ELI_UserSettings_Reset(UserID, FormaName)
        End Sub
        
        Public Function ELI_PopulateCBOKorisnici(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_PopulateCBOKorisnici
            Return MyBase.Channel.ELI_PopulateCBOKorisnici(FirmaID)
        End Function
        
        ''' <summary>
        ''' VrstaFiltera is an Integer passed through untouched; no range is checked here.
        ''' </summary>
        Public Function ELI_PopulatePartneri(ByVal FirmaID As String, ByVal Trazi As String, ByVal VrstaFiltera As Integer) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_PopulatePartneri
            Return MyBase.Channel.ELI_PopulatePartneri(FirmaID, Trazi, VrstaFiltera)
        End Function
        
        ''' <summary>
        ''' Takes a Guid plus three Strings, all forwarded unchanged in this order.
        ''' </summary>
        Public Function ELI_PopulateLV(ByVal UserID As System.Guid, ByVal Trazi As String, ByVal Vlasnik As String, ByVal Mirror As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.ELI_PopulateLV
            Return MyBase.Channel.ELI_PopulateLV(UserID, Trazi, Vlasnik, Mirror)
        End Function
        
        Public Function EMI_DaliFirmaImaRobno(ByVal FirmaID As String) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_DaliFirmaImaRobno
            Return MyBase.Channel.EMI_DaliFirmaImaRobno(FirmaID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer, whereas EMI_DaliFirmaImaRobno returns a String, so the two results
        ''' need different handling.
        ''' </summary>
        Public Function EMI_DaliFirmaImaEMILicencu(ByVal FirmaID As String) As Integer Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_DaliFirmaImaEMILicencu
            Return MyBase.Channel.EMI_DaliFirmaImaEMILicencu(FirmaID)
        End Function
        
        Public Function EMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_GetUserObrJed
            Return MyBase.Channel.EMI_GetUserObrJed(FirmaID, UserID)
        End Function
        
        Public Function EMI_GetUserEmail(ByVal UserID As System.Guid) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_GetUserEmail
            Return MyBase.Channel.EMI_GetUserEmail(UserID)
        End Function
        
        ''' <summary>
        ''' Tema is sent as given; nothing is returned, and failures surface only as exceptions.
        ''' </summary>
        Public Sub EMI_Tema_Set(ByVal UserID As System.Guid, ByVal Tema As String) Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_Tema_Set
            MyBase.Channel.EMI_Tema_Set(UserID, Tema)
        End Sub
        
        Public Function EMI_Tema_Get(ByVal UserID As System.Guid) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_Tema_Get
            Return MyBase.Channel.EMI_Tema_Get(UserID)
        End Function
        
        Public Function EMI_GetUserFullName(ByVal UserID As System.Guid) As String Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_GetUserFullName
            Return MyBase.Channel.EMI_GetUserFullName(UserID)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet for a Guid UserID and a Mirror string, matching the argument pair of
        ''' ELI_GetFirma.
        ''' </summary>
        Public Function EMI_xcFirme(ByVal UserID As System.Guid, ByVal Mirror As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Korisnici.ICloudKorisnici.EMI_xcFirme
            Return MyBase.Channel.EMI_xcFirme(UserID, Mirror)
        End Function
    End Class
End Namespace
