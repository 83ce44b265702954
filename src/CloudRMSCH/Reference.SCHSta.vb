' Defines the payload types sent to and from a SOAP service, and the event-argument types that
' return the results of asynchronous calls. classSCHSta is an XML-serialized record. Each of its
' properties keeps its value in a private backing field and announces every assignment through
' PropertyChanged, and it travels inside SCHSnimiStaRequest. The request and response classes are
' wrapped message contracts: fields marked as headers go into the SOAP header, and the rest become
' ordered body elements under the wrapper element. Each CompletedEventArgs class holds the raw
' results array of a call and exposes its first element, typed, after checking for an error or
' cancellation.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace CloudRMSCH
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class classSCHSta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the record's state. Only the matching property setters write them,
        ''' so any change made through the public surface also raises PropertyChanged. Integer
        ''' fields read zero until they are set.
        ''' </summary>
        Private p01_RMS_IDField As Integer
        
        Private p02_RMZ_IDField As Integer
        
        ''' <summary>
        ''' String fields stay Nothing until assigned. By default XmlSerializer writes no element
        ''' for a Nothing string, so unset text values are missing from the XML rather than sent as
        ''' empty elements.
        ''' </summary>
        Private p03_RMS_SIFRAField As String
        
        Private f03_ART_NAZIVField As String
        
        Private f03_ART_JMField As String
        
        Private f03_ART_KATBRField As String
        
        Private f03_ART_POS_PLUKASEField As Integer
        
        Private f03_ART_GRUPAField As Integer
        
        Private f03_AGP_NAZIVField As String
        
        ''' <summary>
        ''' Decimal fields keep exact base-10 values, so amounts survive the round trip through XML
        ''' text without binary floating-point drift. They read zero until set.
        ''' </summary>
        Private f03_ART_PAKOVANJEField As Decimal
        
        Private f03_ART_PROIZVIDField As String
        
        Private p05_RMS_IZLAZField As Decimal
        
        Private p06_RMS_UNESENIBARKODField As String
        
        Private p09_RMS_NCField As Decimal
        
        Private p10_RMS_MARZAField As Decimal
        
        Private f10_RMS_MARZAPOSField As Decimal
        
        Private p11_RMS_VPCField As Decimal
        
        Private p12_RMS_MPCField As Decimal
        
        Private p13_RMS_POPUSTPOSField As Decimal
        
        Private p14_RMS_POPUSTVField As Decimal
        
        Private p15_RMS_POPUSTRACUNICAField As String
        
        Private p16_RMS_POPUSTOPISField As String
        
        Private p17_RMS_TARIFAField As String
        
        Private p18_RMS_POREZPOSField As Decimal
        
        Private p19_RMS_POREZField As Decimal
        
        Private p25_RMS_IZLAZNVField As Decimal
        
        Private p26_RMS_IZLAZMARZAVField As Decimal
        
        Private p27_RMS_IZLAZVPVField As Decimal
        
        Private p28_RMS_IZLAZPOREZVField As Decimal
        
        Private p29_RMS_IZLAZMPVField As Decimal
        
        Private f29_CUSTOMSUMMPVField As Decimal
        
        Private p30_RMS_SERBRField As String
        
        Private p31_RMS_GARANCIJAField As String
        
        Private p32_RMS_ROKField As String
        
        Private p33_RMS_DODATNIOPISField As String
        
        ''' <summary>
        ''' A Guid field defaults to Guid.Empty, so a record built without setting it still
        ''' serializes a value, the all-zero Guid.
        ''' </summary>
        Private p39_RMS_USERIDField As System.Guid
        
        ''' <summary>
        ''' An unset Date field holds the type's default value, and that default is serialized like
        ''' any other date rather than being left out.
        ''' </summary>
        Private p40_RMS_DATUM_VRIJEMEField As Date
        
        ''' <summary>
        ''' Order fixes this as the first child element. Every serialized property here carries an
        ''' explicit Order, and XmlSerializer requires that once any member of a type uses Order,
        ''' all such members do. A new property therefore needs its own Order value, or serializing
        ''' the type fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RMS_ID() As Integer
            Get
                ' The getter returns the stored field as is, with no computation or lazy loading,
                ' so reads never raise events.
                Return Me.p01_RMS_IDField
            End Get
            Set
                ' The value is stored before the event is raised. Handlers that read the property
                ' back inside PropertyChanged therefore see the new value and not the old one.
                Me.p01_RMS_IDField = value
                ' No equality check comes first, so assigning the same value again still raises
                ' PropertyChanged. Setting P01_RMS_ID to 5 twice raises the event twice, each time
                ' with the name "P01_RMS_ID".
                Me.RaisePropertyChanged("P01_RMS_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property P02_RMZ_ID() As Integer
            Get
                Return Me.p02_RMZ_IDField
            End Get
            Set
                Me.p02_RMZ_IDField = value
                ' The name passed must match the property name exactly. Listeners that filter on
                ' PropertyName would otherwise treat the change as belonging to a different or
                ' nonexistent property.
                Me.RaisePropertyChanged("P02_RMZ_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property P03_RMS_SIFRA() As String
            Get
                Return Me.p03_RMS_SIFRAField
            End Get
            Set
                Me.p03_RMS_SIFRAField = value
                Me.RaisePropertyChanged("P03_RMS_SIFRA")
            End Set
        End Property
        
        ''' <summary>
        ''' Element position comes from Order and not from the numeric prefix in the name.
        ''' F03_ART_NAZIV has Order 3 even though P03_RMS_SIFRA, which shares the prefix, is Order
        ''' 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property F03_ART_NAZIV() As String
            Get
                Return Me.f03_ART_NAZIVField
            End Get
            Set
                Me.f03_ART_NAZIVField = value
                Me.RaisePropertyChanged("F03_ART_NAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property F03_ART_JM() As String
            Get
                Return Me.f03_ART_JMField
            End Get
            Set
                Me.f03_ART_JMField = value
                Me.RaisePropertyChanged("F03_ART_JM")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property F03_ART_KATBR() As String
            Get
                Return Me.f03_ART_KATBRField
            End Get
            Set
                Me.f03_ART_KATBRField = value
                Me.RaisePropertyChanged("F03_ART_KATBR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property F03_ART_POS_PLUKASE() As Integer
            Get
                Return Me.f03_ART_POS_PLUKASEField
            End Get
            Set
                Me.f03_ART_POS_PLUKASEField = value
                Me.RaisePropertyChanged("F03_ART_POS_PLUKASE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property F03_ART_GRUPA() As Integer
            Get
                Return Me.f03_ART_GRUPAField
            End Get
            Set
                Me.f03_ART_GRUPAField = value
                Me.RaisePropertyChanged("F03_ART_GRUPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property F03_AGP_NAZIV() As String
            Get
                Return Me.f03_AGP_NAZIVField
            End Get
            Set
                Me.f03_AGP_NAZIVField = value
                Me.RaisePropertyChanged("F03_AGP_NAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property F03_ART_PAKOVANJE() As Decimal
            Get
                Return Me.f03_ART_PAKOVANJEField
            End Get
            Set
                Me.f03_ART_PAKOVANJEField = value
                Me.RaisePropertyChanged("F03_ART_PAKOVANJE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property F03_ART_PROIZVID() As String
            Get
                Return Me.f03_ART_PROIZVIDField
            End Get
            Set
                Me.f03_ART_PROIZVIDField = value
                Me.RaisePropertyChanged("F03_ART_PROIZVID")
            End Set
        End Property
        
        ''' <summary>
        ''' P05_RMS_IZLAZ has Order 11, so it is written as the twelfth element, after the eight
        ''' F03-prefixed members that follow P03_RMS_SIFRA.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property P05_RMS_IZLAZ() As Decimal
            Get
                Return Me.p05_RMS_IZLAZField
            End Get
            Set
                Me.p05_RMS_IZLAZField = value
                Me.RaisePropertyChanged("P05_RMS_IZLAZ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P06_RMS_UNESENIBARKOD() As String
            Get
                Return Me.p06_RMS_UNESENIBARKODField
            End Get
            Set
                Me.p06_RMS_UNESENIBARKODField = value
                Me.RaisePropertyChanged("P06_RMS_UNESENIBARKOD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property P09_RMS_NC() As Decimal
            Get
                Return Me.p09_RMS_NCField
            End Get
            Set
                Me.p09_RMS_NCField = value
                Me.RaisePropertyChanged("P09_RMS_NC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P10_RMS_MARZA() As Decimal
            Get
                Return Me.p10_RMS_MARZAField
            End Get
            Set
                Me.p10_RMS_MARZAField = value
                Me.RaisePropertyChanged("P10_RMS_MARZA")
            End Set
        End Property
        
        ''' <summary>
        ''' F10_RMS_MARZAPOS has Order 15, between P10_RMS_MARZA at 14 and P11_RMS_VPC at 16. Order
        ''' values run without gaps even where the name prefixes repeat or jump.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property F10_RMS_MARZAPOS() As Decimal
            Get
                Return Me.f10_RMS_MARZAPOSField
            End Get
            Set
                Me.f10_RMS_MARZAPOSField = value
                Me.RaisePropertyChanged("F10_RMS_MARZAPOS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P11_RMS_VPC() As Decimal
            Get
                Return Me.p11_RMS_VPCField
            End Get
            Set
                Me.p11_RMS_VPCField = value
                Me.RaisePropertyChanged("P11_RMS_VPC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property P12_RMS_MPC() As Decimal
            Get
                Return Me.p12_RMS_MPCField
            End Get
            Set
                Me.p12_RMS_MPCField = value
                Me.RaisePropertyChanged("P12_RMS_MPC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property P13_RMS_POPUSTPOS() As Decimal
            Get
                Return Me.p13_RMS_POPUSTPOSField
            End Get
            Set
                Me.p13_RMS_POPUSTPOSField = value
                Me.RaisePropertyChanged("P13_RMS_POPUSTPOS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property P14_RMS_POPUSTV() As Decimal
            Get
                Return Me.p14_RMS_POPUSTVField
            End Get
            Set
                Me.p14_RMS_POPUSTVField = value
                Me.RaisePropertyChanged("P14_RMS_POPUSTV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P15_RMS_POPUSTRACUNICA() As String
            Get
                Return Me.p15_RMS_POPUSTRACUNICAField
            End Get
            Set
                Me.p15_RMS_POPUSTRACUNICAField = value
                Me.RaisePropertyChanged("P15_RMS_POPUSTRACUNICA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P16_RMS_POPUSTOPIS() As String
            Get
                Return Me.p16_RMS_POPUSTOPISField
            End Get
            Set
                Me.p16_RMS_POPUSTOPISField = value
                Me.RaisePropertyChanged("P16_RMS_POPUSTOPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property P17_RMS_TARIFA() As String
            Get
                Return Me.p17_RMS_TARIFAField
            End Get
            Set
                Me.p17_RMS_TARIFAField = value
                Me.RaisePropertyChanged("P17_RMS_TARIFA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P18_RMS_POREZPOS() As Decimal
            Get
                Return Me.p18_RMS_POREZPOSField
            End Get
            Set
                Me.p18_RMS_POREZPOSField = value
                Me.RaisePropertyChanged("P18_RMS_POREZPOS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P19_RMS_POREZ() As Decimal
            Get
                Return Me.p19_RMS_POREZField
            End Get
            Set
                Me.p19_RMS_POREZField = value
                Me.RaisePropertyChanged("P19_RMS_POREZ")
            End Set
        End Property
        
        ''' <summary>
        ''' The prefix jumps from P19 to P25, but Order goes straight from 24 to 25. The sequence
        ''' stays gapless, so reordering or inserting a member means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P25_RMS_IZLAZNV() As Decimal
            Get
                Return Me.p25_RMS_IZLAZNVField
            End Get
            Set
                Me.p25_RMS_IZLAZNVField = value
                Me.RaisePropertyChanged("P25_RMS_IZLAZNV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property P26_RMS_IZLAZMARZAV() As Decimal
            Get
                Return Me.p26_RMS_IZLAZMARZAVField
            End Get
            Set
                Me.p26_RMS_IZLAZMARZAVField = value
                Me.RaisePropertyChanged("P26_RMS_IZLAZMARZAV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property P27_RMS_IZLAZVPV() As Decimal
            Get
                Return Me.p27_RMS_IZLAZVPVField
            End Get
            Set
                Me.p27_RMS_IZLAZVPVField = value
                Me.RaisePropertyChanged("P27_RMS_IZLAZVPV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property P28_RMS_IZLAZPOREZV() As Decimal
            Get
                Return Me.p28_RMS_IZLAZPOREZVField
            End Get
            Set
                Me.p28_RMS_IZLAZPOREZVField = value
                Me.RaisePropertyChanged("P28_RMS_IZLAZPOREZV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property P29_RMS_IZLAZMPV() As Decimal
            Get
                Return Me.p29_RMS_IZLAZMPVField
            End Get
            Set
                Me.p29_RMS_IZLAZMPVField = value
                Me.RaisePropertyChanged("P29_RMS_IZLAZMPV")
            End Set
        End Property
        
        ''' <summary>
        ''' F29_CUSTOMSUMMPV takes Order 30, directly after P29_RMS_IZLAZMPV at 29. That pushes
        ''' P30_RMS_SERBR to 31 and each later member one place past its prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property F29_CUSTOMSUMMPV() As Decimal
            Get
                Return Me.f29_CUSTOMSUMMPVField
            End Get
            Set
                Me.f29_CUSTOMSUMMPVField = value
                Me.RaisePropertyChanged("F29_CUSTOMSUMMPV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property P30_RMS_SERBR() As String
            Get
                Return Me.p30_RMS_SERBRField
            End Get
            Set
                Me.p30_RMS_SERBRField = value
                Me.RaisePropertyChanged("P30_RMS_SERBR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property P31_RMS_GARANCIJA() As String
            Get
                Return Me.p31_RMS_GARANCIJAField
            End Get
            Set
                Me.p31_RMS_GARANCIJAField = value
                Me.RaisePropertyChanged("P31_RMS_GARANCIJA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property P32_RMS_ROK() As String
            Get
                Return Me.p32_RMS_ROKField
            End Get
            Set
                Me.p32_RMS_ROKField = value
                Me.RaisePropertyChanged("P32_RMS_ROK")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property P33_RMS_DODATNIOPIS() As String
            Get
                Return Me.p33_RMS_DODATNIOPISField
            End Get
            Set
                Me.p33_RMS_DODATNIOPISField = value
                Me.RaisePropertyChanged("P33_RMS_DODATNIOPIS")
            End Set
        End Property
        
        ''' <summary>
        ''' Guid is serialized in its standard string form, Order 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property P39_RMS_USERID() As System.Guid
            Get
                Return Me.p39_RMS_USERIDField
            End Get
            Set
                Me.p39_RMS_USERIDField = value
                Me.RaisePropertyChanged("P39_RMS_USERID")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36 makes this the last child element of the record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property P40_RMS_DATUM_VRIJEME() As Date
            Get
                Return Me.p40_RMS_DATUM_VRIJEMEField
            End Get
            Set
                Me.p40_RMS_DATUM_VRIJEMEField = value
                Me.RaisePropertyChanged("P40_RMS_DATUM_VRIJEME")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared as the implementation of INotifyPropertyChanged.PropertyChanged.
        ''' Listeners that subscribe through the interface, such as data bindings, get the same
        ''' notifications as those that subscribe to the class directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is the single path every setter uses to notify. It is Protected, so members
        ''' added in a derived type can raise notifications with their own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so properties can be set freely
            ' before anything subscribes. The sender is always this record, and the argument
            ' carries only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHSnimiZagRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHSnimiZagRequest
        
        ''' <summary>
        ''' The wrapper is named SCHSnimiZagRequest with IsWrapped true, so the body members sit
        ''' inside that element. FirmaID is sent as a SOAP header, separate from the body elements.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The body order is isNew at 0, clZag at 1 and xDT at 2, so the receiver expects the
        ''' elements in that order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public clZag As classSCHZag
        
        ''' <summary>
        ''' The DataTable travels as the last body element, after the classSCHZag value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public xDT As System.Data.DataTable
        
        ''' <summary>
        ''' The parameterless constructor leaves every field at its default: Nothing for references
        ''' and False for isNew. The fields can then be filled one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name. Me. is required because the
        ''' parameters hide the fields that share their names.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal clZag As classSCHZag, ByVal xDT As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.clZag = clZag
            Me.xDT = xDT
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHSnimiResponse
        
        ''' <summary>
        ''' newID is a SOAP header, while oldID and sOdgovor are body elements. Once the message is
        ''' read, all three are fields of the same object.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public newID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oldID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is stored in the field of the same name. This response type is shared by
        ''' four of the CompletedEventArgs classes below.
        ''' </summary>
        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHSnimiStaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHSnimiStaRequest
        
        ''' <summary>
        ''' This header field is named Firma, not FirmaID. The header element takes its name from
        ''' the field by default, so on the wire it differs from the FirmaID headers of the other
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNewSta As Boolean
        
        ''' <summary>
        ''' TipStavke is a Byte, so it holds only values from 0 through 255. It is sent as body
        ''' element 1, between isNewSta and clSta.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public TipStavke As Byte
        
        ''' <summary>
        ''' clSta carries the classSCHSta record defined at the top of this namespace, as body
        ''' element 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public clSta As classSCHSta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name, with Me. telling each field
        ''' apart from the parameter that shares its name.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal isNewSta As Boolean, ByVal TipStavke As Byte, ByVal clSta As classSCHSta)
            MyBase.New
            Me.Firma = Firma
            Me.isNewSta = isNewSta
            Me.TipStavke = TipStavke
            Me.clSta = clSta
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHBrisiZagReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHBrisiZagReq
        
        ''' <summary>
        ''' FirmaID goes in the header, and zagId is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public zagId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' After the parameterless constructor, zagId stays 0 and FirmaID stays Nothing unless they
        ''' are assigned.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal zagId As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.zagId = zagId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHBrisanjeOdgovor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHBrisanjeOdgovor
        
        ''' <summary>
        ''' brojObrisanih is sent as a header integer, while the text answer sOdgovor is the only
        ''' body element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public brojObrisanih As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal brojObrisanih As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.brojObrisanih = brojObrisanih
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SCHBrisiStaReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SCHBrisiStaReq
        
        ''' <summary>
        ''' The wrapper is named SCHBrisiStaReq. Apart from the FirmaID header, the body carries
        ''' only the single string niz.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public niz As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal niz As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.niz = niz
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NapraviFakturaTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class NapraviFakturaTemplateRequest
        
        ''' <summary>
        ''' Here FirmaID is body member 0, not a header as in the other requests, and ZagID is body
        ''' member 1. The wrapper element is named NapraviFakturaTemplate, not after this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NapraviFakturaTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class NapraviFakturaTemplateResponse
        
        ''' <summary>
        ''' The whole result is one string body element under the NapraviFakturaTemplateResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public NapraviFakturaTemplateResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal NapraviFakturaTemplateResult As String)
            MyBase.New
            Me.NapraviFakturaTemplateResult = NapraviFakturaTemplateResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RMRevZagReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RMRevZagReq
        
        ''' <summary>
        ''' The shape matches SCHSnimiZagRequest, with a FirmaID header and isNew and clZag in the
        ''' body. There is no DataTable member, and clZag is a classRMRevZag.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public clZag As classRMRevZag
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal clZag As classRMRevZag)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.clZag = clZag
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RMRevStaReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RMRevStaReq
        
        ''' <summary>
        ''' This mirrors SCHSnimiStaRequest, including the header named Firma, but carries a
        ''' classRMRevSta in place of classSCHSta.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNewSta As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public TipStavke As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public clSta As classRMRevSta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name, so the four values reach the
        ''' message unchanged.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal isNewSta As Boolean, ByVal TipStavke As Byte, ByVal clSta As classRMRevSta)
            MyBase.New
            Me.Firma = Firma
            Me.isNewSta = isNewSta
            Me.TipStavke = TipStavke
            Me.clSta = clSta
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaveZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results holds the values handed in when the call completes. Result only ever reads index
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores exception, cancelled and userState, and
        ''' RaiseExceptionIfNecessary checks them before any result is read. The array is kept as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SCHSnimiResponse
            Get
                ' RaiseExceptionIfNecessary throws before indexing if the call failed or was
                ' cancelled. With Error set it throws a TargetInvocationException that wraps that
                ' exception, and with Cancelled true it throws InvalidOperationException. Result
                ' therefore returns a value only for calls that completed.
                Me.RaiseExceptionIfNecessary
                ' If results(0) is Nothing, CType returns Nothing. If it holds a different type,
                ' InvalidCastException is thrown. An empty array throws IndexOutOfRangeException,
                ' and a Nothing array throws NullReferenceException.
                Return CType(Me.results(0),SCHSnimiResponse)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaveStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like SaveZagCompletedEventArgs, this stores the results array and hands the error,
        ''' cancellation and user state to the base class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is the same SCHSnimiResponse used by SaveZagCompletedEventArgs, so
        ''' callers read newID, oldID and sOdgovor the same way for both.
        ''' </summary>
        Public ReadOnly Property Result() As SCHSnimiResponse
            Get
                ' Reading Result rethrows a stored error, or signals cancellation, before the
                ' array is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SCHSnimiResponse)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class DeleteSchZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This returns SCHBrisanjeOdgovor, with the count in brojObrisanih and the text in
        ''' sOdgovor, instead of the save response.
        ''' </summary>
        Public ReadOnly Property Result() As SCHBrisanjeOdgovor
            Get
                ' The error and cancellation check comes first. On a failed call, reading Result
                ' throws rather than returning a partial response.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SCHBrisanjeOdgovor)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class DeleteSchStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This shares the SCHBrisanjeOdgovor result type with DeleteSchZagCompletedEventArgs.
        ''' </summary>
        Public ReadOnly Property Result() As SCHBrisanjeOdgovor
            Get
                Me.RaiseExceptionIfNecessary
                ' The object at index 0 is cast to SCHBrisanjeOdgovor. Any other type there throws
                ' InvalidCastException, and Nothing passes through as Nothing.
                Return CType(Me.results(0),SCHBrisanjeOdgovor)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class NapraviFakturaTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The caller gets the NapraviFakturaTemplateResponse wrapper and reads the string from its
        ''' NapraviFakturaTemplateResult field.
        ''' </summary>
        Public ReadOnly Property Result() As NapraviFakturaTemplateResponse
            Get
                ' A failed or cancelled call throws here, so NapraviFakturaTemplateResult is only
                ' reached after a completed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),NapraviFakturaTemplateResponse)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaveRevZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This returns SCHSnimiResponse, the same type as the SCH save results, even though its
        ''' request carries a classRMRevZag.
        ''' </summary>
        Public ReadOnly Property Result() As SCHSnimiResponse
            Get
                ' The stored error or cancellation is checked before index 0 is read, as in the
                ' other CompletedEventArgs classes.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SCHSnimiResponse)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaveRevStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is SCHSnimiResponse again. Four of the seven CompletedEventArgs classes
        ''' here share it.
        ''' </summary>
        Public ReadOnly Property Result() As SCHSnimiResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The element at index 0 is cast to SCHSnimiResponse. A missing element or a
                ' different type throws as described for SaveZagCompletedEventArgs.
                Return CType(Me.results(0),SCHSnimiResponse)
            End Get
        End Property
    End Class
    
End Namespace
