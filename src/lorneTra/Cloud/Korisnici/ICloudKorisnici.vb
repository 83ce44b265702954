' Declares the WCF contract a client uses to call a remote user service, plus two DataContract
' enums that travel through it. Each operation is matched to the service by its Action string, and
' the reply by the same string with Response appended. Results come back as String, Short,
' Boolean, Integer, Object, Byte() or DataSet. Several operations also return text through a ByRef
' sMessage or sMsg parameter, which WCF writes back from the reply. The Object-typed operations
' rely on ServiceKnownType lists so the serializer accepts the enums inside them, and
' ObjaviLog_Email is the single fire-and-forget operation.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace lorneTra.Cloud.Korisnici
    
    ''' <summary>
    ''' A client endpoint's contract setting must use this ConfigurationName string. Renaming the
    ''' interface or its .NET namespace leaves endpoint lookup alone, but editing this string does
    ''' not. No operation declares a fault contract, so service errors reach callers as general
    ''' faults or communication exceptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="lorneTra.Cloud.Korisnici.ICloudKorisnici")>  _
    Public Interface ICloudKorisnici
        
        ''' <summary>
        ''' WCF sends a ByRef parameter in the request and copies the reply's value back into the
        ''' caller's variable, so whatever sMsg held before the call is overwritten. The DataSet
        ''' result is serialized as XML that carries its own schema, so the caller gets typed
        ''' columns without a separate schema.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/PopisFirmiZaServis", ReplyAction:="http://tempuri.org/ICloudKorisnici/PopisFirmiZaServisResponse")>  _
        Function PopisFirmiZaServis(ByVal par1 As Integer, ByRef sMsg As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This lookup returns Byte(), not a DataSet. The contract fixes only that type, so the
        ''' caller must decode the bytes the same way the service encodes them. sMessage comes back
        ''' through the reply in the same way as sMsg does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetUserByUserNameWPasswordCheck", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetUserByUserNameWPasswordCheckResponse")>  _
        Function GetUserByUserNameWPasswordCheck(ByVal newUserName As String, ByVal newPassword As String, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' Seven String parameters go in and one String comes out, with no ByRef message. Any
        ''' status the service reports for this call has to travel inside the returned String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/RegisterNewCloudUser", ReplyAction:="http://tempuri.org/ICloudKorisnici/RegisterNewCloudUserResponse")>  _
        Function RegisterNewCloudUser(ByVal newImePrezime As String, ByVal newUserName As String, ByVal newEmail As String, ByVal newPass As String, ByVal newQuestion As String, ByVal newAnswer As String, ByVal Napomena As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/RegisterUpdateCloudUserByLocalAdmin", ReplyAction:="http://tempuri.org/ICloudKorisnici/RegisterUpdateCloudUserByLocalAdminResponse")>  _
        Function RegisterUpdateCloudUserByLocalAdmin(ByVal isNew As Boolean, ByVal AddedUserName As String, ByVal zaFirme As String, ByVal zahtjevSalje As String) As String
        
        ''' <summary>
        ''' GetAllUsersForFirma returns Byte(), while the next two user lookups return a DataSet. A
        ''' caller switching between them must change how it reads the result, not just which method
        ''' it calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetAllUsersForFirma", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetAllUsersForFirmaResponse")>  _
        Function GetAllUsersForFirma(ByVal zaFirmu As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetAllUsersForFirmaPOS", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetAllUsersForFirmaPOSResponse")>  _
        Function GetAllUsersForFirmaPOS(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetAllUsersWithEmailsForComp", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetAllUsersWithEmailsForCompResponse")>  _
        Function GetAllUsersWithEmailsForComp(ByVal zaFirmu As String) As System.Data.DataSet
        
        ''' <summary>
        ''' A String result sent as nil deserializes as Nothing, so callers of this and
        ''' GetUserIDByUsername should test for Nothing as well as for an empty value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetUserEmailByUsername", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetUserEmailByUsernameResponse")>  _
        Function GetUserEmailByUsername(ByVal Juzer As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetUserIDByUsername", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetUserIDByUsernameResponse")>  _
        Function GetUserIDByUsername(ByVal Juzer As String) As String
        
        ''' <summary>
        ''' All three search strings are required parameters. A caller still has to pass a value,
        ''' even Nothing, for any criterion it does not use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/GetUserByUserNameOrEmail", ReplyAction:="http://tempuri.org/ICloudKorisnici/GetUserByUserNameOrEmailResponse")>  _
        Function GetUserByUserNameOrEmail(ByVal searchUserName As String, ByVal searchEmail As String, ByVal searchFirma As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ShowUserCompanies", ReplyAction:="http://tempuri.org/ICloudKorisnici/ShowUserCompaniesResponse")>  _
        Function ShowUserCompanies(ByVal forUser As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This uses the same status shape as the other Short-returning calls: a numeric result
        ''' plus detail text in ByRef sMessage. The ELI variant below adds MachineInfo and uses its
        ''' own action, so the two are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ValidacijaLokacije", ReplyAction:="http://tempuri.org/ICloudKorisnici/ValidacijaLokacijeResponse")>  _
        Function ValidacijaLokacije(ByVal forUser As String, ByRef sMessage As String) As Short
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ValidacijaLokacijeELI", ReplyAction:="http://tempuri.org/ICloudKorisnici/ValidacijaLokacijeELIResponse")>  _
        Function ValidacijaLokacijeELI(ByVal forUser As String, ByVal MachineInfo As String, ByRef sMessage As String) As Short
        
        ''' <summary>
        ''' The Boolean result comes with detail in ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ProvjeraAuthCode", ReplyAction:="http://tempuri.org/ICloudKorisnici/ProvjeraAuthCodeResponse")>  _
        Function ProvjeraAuthCode(ByVal forUser As String, ByVal uneseniAuthCode As String, ByVal zapamtiLokaciju As Boolean, ByRef sMessage As String) As Boolean
        
        ''' <summary>
        ''' Compared with ProvjeraAuthCode, this variant inserts MachineInfo before uneseniAuthCode.
        ''' If a call copied from the shorter method adds the new argument in the wrong slot, the
        ''' code and MachineInfo swap silently, because both are String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ProvjeraAuthCodeELI", ReplyAction:="http://tempuri.org/ICloudKorisnici/ProvjeraAuthCodeELIResponse")>  _
        Function ProvjeraAuthCodeELI(ByVal forUser As String, ByVal MachineInfo As String, ByVal uneseniAuthCode As String, ByVal zapamtiLokaciju As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ResendEmailToVerifyUser", ReplyAction:="http://tempuri.org/ICloudKorisnici/ResendEmailToVerifyUserResponse")>  _
        Function ResendEmailToVerifyUser(ByVal forUser As String) As Short
        
        ''' <summary>
        ''' Three String identifiers go in, with a Short result and ByRef sMessage. This is the same
        ''' status-plus-message shape as ValidacijaLokacije, so callers can read the result the same
        ''' way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/MoguLiDodatiRekord", ReplyAction:="http://tempuri.org/ICloudKorisnici/MoguLiDodatiRekordResponse")>  _
        Function MoguLiDodatiRekord(ByVal userName As String, ByVal FirmaID As String, ByVal MachineInfo As String, ByRef sMessage As String) As Short
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/SpisakLogovanihKorisnika", ReplyAction:="http://tempuri.org/ICloudKorisnici/SpisakLogovanihKorisnikaResponse")>  _
        Function SpisakLogovanihKorisnika(ByVal zaFirmu As String) As System.Data.DataSet
        
        ''' <summary>
        ''' A Sub without IsOneWay is still request-reply. The call blocks until the service's empty
        ''' reply arrives, and service faults surface to the caller, unlike ObjaviLog_Email.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/OdlogujMe", ReplyAction:="http://tempuri.org/ICloudKorisnici/OdlogujMeResponse")>  _
        Sub OdlogujMe(ByVal userName As String, ByVal FirmaID As String, ByVal MachineInfo As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/SaveUserSetting", ReplyAction:="http://tempuri.org/ICloudKorisnici/SaveUserSettingResponse")>  _
        Sub SaveUserSetting(ByVal isNew As Boolean, ByVal user As String, ByVal Forma As String, ByVal Setovanje As String, ByVal Val1 As String, ByVal Val2 As String)
        
        ''' <summary>
        ''' RemoveUserSetting takes the same user, Forma and Setovanje strings as SaveUserSetting,
        ''' minus Val1 and Val2. RemoveAllUserSettings drops Forma and Setovanje and adds an isEDI
        ''' flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/RemoveUserSetting", ReplyAction:="http://tempuri.org/ICloudKorisnici/RemoveUserSettingResponse")>  _
        Sub RemoveUserSetting(ByVal user As String, ByVal Forma As String, ByVal Setovanje As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/RemoveAllUserSettings", ReplyAction:="http://tempuri.org/ICloudKorisnici/RemoveAllUserSettingsResponse")>  _
        Sub RemoveAllUserSettings(ByVal user As String, ByVal isEDI As Boolean)
        
        ''' <summary>
        ''' userDS is passed ByVal, so it travels only in the request. Changes the service makes to
        ''' it never reach the caller, whose copy stays as sent, and only sMessage comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/SAveUserParcijalno", ReplyAction:="http://tempuri.org/ICloudKorisnici/SAveUserParcijalnoResponse")>  _
        Sub SAveUserParcijalno(ByVal userDS As System.Data.DataSet, ByRef sMessage As String)
        
        ''' <summary>
        ''' xKorisnici is one String. Any list it carries must use a format both sides agree on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ObrisiStareKorisnike", ReplyAction:="http://tempuri.org/ICloudKorisnici/ObrisiStareKorisnikeResponse")>  _
        Sub ObrisiStareKorisnike(ByVal FirmaID As String, ByVal xKorisnici As String)
        
        ''' <summary>
        ''' Because of IsOneWay, the client returns as soon as the message is sent. There is no
        ''' reply and no return value, and a service-side fault does not reach the caller, so
        ''' success cannot be checked here. WCF requires one-way operations to be Subs without ByRef
        ''' parameters, which this signature satisfies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudKorisnici/ObjaviLog_Email")>  _
        Sub ObjaviLog_Email(ByVal FirmaIme As String, ByVal Opis As String, ByVal Izvor As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetUser", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetUserResponse")>  _
        Function ELI_GetUser(ByVal UserName As String) As System.Data.DataSet
        
        ''' <summary>
        ''' UserID is a System.Guid, a value type, so unlike the String parameters it can never be
        ''' Nothing and some value is always sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetFirmaProsljedjeno", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetFirmaProsljedjenoResponse")>  _
        Function ELI_GetFirmaProsljedjeno(ByVal UserID As System.Guid, ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetFirma", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetFirmaResponse")>  _
        Function ELI_GetFirma(ByVal UserID As System.Guid, ByVal Mirror As String) As String
        
        ''' <summary>
        ''' The result is typed Object, so the serializer only accepts the non-primitive types named
        ''' in this list. UserProperty, UserRight or UserSettings values can come back; an instance
        ''' of any other non-primitive type fails to deserialize. UP itself is sent by the name of
        ''' its enum member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetU", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetUResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserProperty)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserRight)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserSettings))>  _
        Function ELI_GetU(ByVal UP As UserProperty, ByVal UserID As System.Guid, ByVal Decrypt As Boolean) As Object
        
        ''' <summary>
        ''' ELI_SetU mirrors ELI_GetU but with Value typed Object. On the client side the same
        ''' known-type list governs what may be put in Value: an instance of a non-primitive type
        ''' outside it fails when the request is serialized, before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_SetU", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_SetUResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserProperty)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserRight)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserSettings))>  _
        Sub ELI_SetU(ByVal UP As UserProperty, ByVal Value As Object, ByVal UserID As System.Guid)
        
        ''' <summary>
        ''' This has the same parameter and result types as EMI_GetUserEmail, but a different
        ''' action. Switching between the two changes which service operation runs, even though
        ''' callers compile unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetUserEmail", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetUserEmailResponse")>  _
        Function ELI_GetUserEmail(ByVal UserID As System.Guid) As String
        
        ''' <summary>
        ''' Like ELI_GetU, this returns Object and shares the same known-type list, so the same
        ''' deserialization limits apply to its result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetUR", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetURResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserProperty)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserRight)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(UserSettings))>  _
        Function ELI_GetUR(ByVal UR As UserRight, ByVal UserID As System.Guid, ByVal FirmaID As String) As Object
        
        ''' <summary>
        ''' This takes the same UserID and FirmaID as ELI_GetUR, with no UserRight argument. It
        ''' returns a whole DataSet instead of one Object value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_GetUR_DT", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_GetUR_DTResponse")>  _
        Function ELI_GetUR_DT(ByVal UserID As System.Guid, ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_Load", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_LoadResponse")>  _
        Function ELI_UserSettings_Load(ByVal UserID As System.Guid, ByVal FormaName As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Options is typed UserSettings directly, so the serializer knows the type from the
        ''' signature without a ServiceKnownType entry. ELI_UserSettings_Load, by contrast, returns
        ''' a DataSet rather than a UserSettings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_Save", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_SaveResponse")>  _
        Sub ELI_UserSettings_Save(ByVal UserID As System.Guid, ByVal FormaName As String, ByVal Options As UserSettings)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_Reset", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_UserSettings_ResetResponse")>  _
        Sub ELI_UserSettings_Reset(ByVal UserID As System.Guid, ByVal FormaName As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_PopulateCBOKorisnici", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_PopulateCBOKorisniciResponse")>  _
        Function ELI_PopulateCBOKorisnici(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' VrstaFiltera is a plain Integer, not an enum, so the contract does not limit which
        ''' values a caller may send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_PopulatePartneri", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_PopulatePartneriResponse")>  _
        Function ELI_PopulatePartneri(ByVal FirmaID As String, ByVal Trazi As String, ByVal VrstaFiltera As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/ELI_PopulateLV", ReplyAction:="http://tempuri.org/ICloudKorisnici/ELI_PopulateLVResponse")>  _
        Function ELI_PopulateLV(ByVal UserID As System.Guid, ByVal Trazi As String, ByVal Vlasnik As String, ByVal Mirror As String) As System.Data.DataSet
        
        ''' <summary>
        ''' EMI_DaliFirmaImaRobno returns a String, while the similar EMI_DaliFirmaImaEMILicencu
        ''' returns an Integer. Callers must read each result in its own type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_DaliFirmaImaRobno", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_DaliFirmaImaRobnoResponse")>  _
        Function EMI_DaliFirmaImaRobno(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_DaliFirmaImaEMILicencu", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_DaliFirmaImaEMILicencuResponse")>  _
        Function EMI_DaliFirmaImaEMILicencu(ByVal FirmaID As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_GetUserObrJed", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_GetUserObrJedResponse")>  _
        Function EMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_GetUserEmail", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_GetUserEmailResponse")>  _
        Function EMI_GetUserEmail(ByVal UserID As System.Guid) As String
        
        ''' <summary>
        ''' EMI_Tema_Set and EMI_Tema_Get pass the same UserID and a single String value. What Get
        ''' returns after a Set depends on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_Tema_Set", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_Tema_SetResponse")>  _
        Sub EMI_Tema_Set(ByVal UserID As System.Guid, ByVal Tema As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_Tema_Get", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_Tema_GetResponse")>  _
        Function EMI_Tema_Get(ByVal UserID As System.Guid) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_GetUserFullName", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_GetUserFullNameResponse")>  _
        Function EMI_GetUserFullName(ByVal UserID As System.Guid) As String
        
        ''' <summary>
        ''' This takes the same UserID and Mirror pair as ELI_GetFirma, but returns a DataSet
        ''' instead of a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKorisnici/EMI_xcFirme", ReplyAction:="http://tempuri.org/ICloudKorisnici/EMI_xcFirmeResponse")>  _
        Function EMI_xcFirme(ByVal UserID As System.Guid, ByVal Mirror As String) As System.Data.DataSet
    End Interface
    
    ''' <summary>
    ''' DataContractSerializer writes each enum member by its name, not its number. Renaming a
    ''' member breaks exchange with a peer that still uses the old name, while the numbers matter
    ''' only inside each program. A value the receiver has no member for makes deserialization fail.
    ''' The contract Name and Namespace, not the .NET namespace, identify this type on the wire.
    ''' Values run from 0 to 27 with no gaps, 28 members in all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserProperty", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BA")>  _
    Public Enum UserProperty
        
        ''' <summary>
        ''' Only members marked with EnumMemberAttribute can be serialized. A member added without
        ''' it cannot be sent or received.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserID = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LogIn = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ime = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Prezime = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Password = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Jezik = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Admin = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NacinPrintanja = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DefSifra = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DefOznaka = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Memo = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DefDok = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazPorezInfo = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazPopustInfo = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazRokInfo = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazMasaInfo = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazZapreminaInfo = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazPrimaoca = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazDodatniOpis = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazSerBrojevi = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PrikazNetoFaktura = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NacinUnosaKalkulacije = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TopRekordi = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserGodina = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IsGrupa = 24
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Zvuk = 25
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PRINTPOGRUPAMA = 26
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PRINTBARKODOVI = 27
    End Enum
    
    ''' <summary>
    ''' This enum shares the same contract namespace and by-name encoding as UserProperty. For
    ''' example, Racuni is sent as the text Racuni, not as 25. Values run from 0 to 48 with no gaps,
    ''' 49 members in all, and any change must be matched on the service side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserRight", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BA")>  _
    Public Enum UserRight
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IsAdmin = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_GK = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_VP = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_MP = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_PRO = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_SS = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_SIF = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Plate = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Alati = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Web = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Stat = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_AutoServis = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Hotel = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Real = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Travel = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Build = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Add1 = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Add2 = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Add3 = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        mnu_Add4 = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sistemski = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PovratNaloga = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        GK = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Kalkulacije = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Predracuni = 24
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Racuni = 25
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ELPOS = 26
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Nivelacije = 27
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Inventure = 28
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Prijenosnice = 29
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DefSkladista = 30
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OstaliDokumenti = 31
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ambalaza = 32
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Uprosjecenje = 33
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RadniServisi = 34
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RadniNalozi = 35
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sifrarnici = 36
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Cjenovnici = 37
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UlazSIS = 38
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Profit = 39
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Rabat_Kolicina = 40
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BrojKartice = 41
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        KodKartice = 42
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo1 = 43
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo2 = 44
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo3 = 45
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo4 = 46
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo5 = 47
        
        ''' <summary>
        ''' A new member after Pravo6 needs both its own EnumMemberAttribute and a matching member
        ''' on the peer before it can be exchanged.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pravo6 = 48
    End Enum
End Namespace
