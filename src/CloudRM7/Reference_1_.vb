' Defines the shapes a client uses to exchange one classRMSta record, and related requests, with a
' SOAP service. classRMSta holds fifty XML-serialized properties, and each setter announces the
' change through PropertyChanged so that a bound view refreshes whenever a caller assigns a value.
' RobnoSnimiStaRequest sends one such record to the service together with a flag, a byte and a
' DataSet. RNRequest sends two integer keys, a DataTable and a byte. RobnoSnimiResponse brings
' back two integers and a string, and the two CompletedEventArgs classes pass that response to
' event-based asynchronous callers only after checking for an error or a cancellation.
Namespace CloudRM7

    ''' <summary>
    ''' The XmlType namespace, the element names and the Order on every property together fix the
    ''' XML the service expects, so renaming a property or changing an Order changes the wire
    ''' format. XmlSerializer requires that once any serialized public member has an Order, every
    ''' such member has one, so a new property needs its own Order value too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classRMSta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field is read and written only through its matching property, and nothing
        ''' validates it. Until assigned, the string fields stay Nothing and the Integer and Decimal
        ''' fields stay zero.
        ''' </summary>
        Private p01_RMS_IDField As Integer

        Private p02_RMZ_IDField As Integer

        Private p03_RMS_SIFRAField As String

        Private f03_ART_NAZIVField As String

        Private f03_ART_JMField As String

        Private f03_ART_KATBRField As String

        Private f03_ART_POS_PLUKASEField As Integer

        Private f03_ART_GRUPAField As Integer

        Private f03_AGP_NAZIVField As String

        ''' <summary>
        ''' Decimal keeps exact base-ten values, so amounts held in these fields are written to XML
        ''' without binary floating-point rounding.
        ''' </summary>
        Private f03_ART_PAKOVANJEField As Decimal

        Private f03_ART_PROIZVIDField As String

        Private p04_RMS_ULAZField As Decimal

        Private p05_RMS_IZLAZField As Decimal

        Private p06_RMS_UNESENIBARKODField As String

        Private p07_RMS_FCField As Decimal

        Private p08_RMS_ZAVISNI_NIVField As Decimal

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

        Private p20_RMS_ULAZNVField As Decimal

        Private p21_RMS_ULAZMARZAVField As Decimal

        Private p22_RMS_ULAZVPVField As Decimal

        Private p23_RMS_ULAZPOREZVField As Decimal

        Private p24_RMS_ULAZMPVField As Decimal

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

        Private p34_RMS_POS_PRINTORDERField As Integer

        Private p35_RMS_POS_UDIOZAVODAField As Decimal

        Private p36_RMS_POS_DOKTORField As String

        Private p37_RMS_STATUSField As Integer

        Private p38_RMS_OTACIDField As Integer

        Private p39_RMS_USERIDField As System.Guid

        ''' <summary>
        ''' Like the other value-type fields, this one is never Nothing, so the serializer writes an
        ''' element for it even when no caller has assigned it.
        ''' </summary>
        Private p40_RMS_DATUM_VRIJEMEField As Date

        ''' <summary>
        ''' The Orders run from 0 to 49 with no gaps, and XmlSerializer writes the elements in that
        ''' sequence. The number in a property's prefix is not its Order, because the F-prefixed
        ''' properties are slotted between the P-prefixed ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RMS_ID() As Integer
            Get
                Return Me.p01_RMS_IDField
            End Get
            Set
                ' Assigning always raises PropertyChanged, even when the new value equals the old
                ' one, because the setter does no comparison before storing and notifying.
                Me.p01_RMS_IDField = value
                ' This text must match the property name exactly. If the property were renamed
                ' without updating it, a listener that filters by name would miss the change.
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
                Me.RaisePropertyChanged("P02_RMZ_ID")
            End Set
        End Property

        ''' <summary>
        ''' A string property left as Nothing is omitted from the XML by XmlSerializer rather than
        ''' written as an empty element, so the receiver sees it as absent.
        ''' </summary>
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
        ''' The eight F03-prefixed properties take Orders 3 to 10, between P03_RMS_SIFRA at 2 and
        ''' P04_RMS_ULAZ at 11.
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
        ''' Order 11 is the three P elements at 0 to 2 plus the eight F03 elements. P04 through P10
        ''' therefore sit at their prefix plus seven; for example, P10_RMS_MARZA is 10 + 7 = 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property P04_RMS_ULAZ() As Decimal
            Get
                Return Me.p04_RMS_ULAZField
            End Get
            Set
                Me.p04_RMS_ULAZField = value
                Me.RaisePropertyChanged("P04_RMS_ULAZ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P05_RMS_IZLAZ() As Decimal
            Get
                Return Me.p05_RMS_IZLAZField
            End Get
            Set
                Me.p05_RMS_IZLAZField = value
                Me.RaisePropertyChanged("P05_RMS_IZLAZ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property P06_RMS_UNESENIBARKOD() As String
            Get
                Return Me.p06_RMS_UNESENIBARKODField
            End Get
            Set
                Me.p06_RMS_UNESENIBARKODField = value
                Me.RaisePropertyChanged("P06_RMS_UNESENIBARKOD")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P07_RMS_FC() As Decimal
            Get
                Return Me.p07_RMS_FCField
            End Get
            Set
                Me.p07_RMS_FCField = value
                Me.RaisePropertyChanged("P07_RMS_FC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property P08_RMS_ZAVISNI_NIV() As Decimal
            Get
                Return Me.p08_RMS_ZAVISNI_NIVField
            End Get
            Set
                Me.p08_RMS_ZAVISNI_NIVField = value
                Me.RaisePropertyChanged("P08_RMS_ZAVISNI_NIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P09_RMS_NC() As Decimal
            Get
                Return Me.p09_RMS_NCField
            End Get
            Set
                Me.p09_RMS_NCField = value
                Me.RaisePropertyChanged("P09_RMS_NC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' F10_RMS_MARZAPOS takes Order 18, which pushes every later P property one slot further.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property F10_RMS_MARZAPOS() As Decimal
            Get
                Return Me.f10_RMS_MARZAPOSField
            End Get
            Set
                Me.f10_RMS_MARZAPOSField = value
                Me.RaisePropertyChanged("F10_RMS_MARZAPOS")
            End Set
        End Property

        ''' <summary>
        ''' P11_RMS_VPC sits at 19, its prefix plus eight, and this offset of eight holds through
        ''' P29_RMS_IZLAZMPV at 37.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property P11_RMS_VPC() As Decimal
            Get
                Return Me.p11_RMS_VPCField
            End Get
            Set
                Me.p11_RMS_VPCField = value
                Me.RaisePropertyChanged("P11_RMS_VPC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P12_RMS_MPC() As Decimal
            Get
                Return Me.p12_RMS_MPCField
            End Get
            Set
                Me.p12_RMS_MPCField = value
                Me.RaisePropertyChanged("P12_RMS_MPC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P13_RMS_POPUSTPOS() As Decimal
            Get
                Return Me.p13_RMS_POPUSTPOSField
            End Get
            Set
                Me.p13_RMS_POPUSTPOSField = value
                Me.RaisePropertyChanged("P13_RMS_POPUSTPOS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property P14_RMS_POPUSTV() As Decimal
            Get
                Return Me.p14_RMS_POPUSTVField
            End Get
            Set
                Me.p14_RMS_POPUSTVField = value
                Me.RaisePropertyChanged("P14_RMS_POPUSTV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P15_RMS_POPUSTRACUNICA() As String
            Get
                Return Me.p15_RMS_POPUSTRACUNICAField
            End Get
            Set
                Me.p15_RMS_POPUSTRACUNICAField = value
                Me.RaisePropertyChanged("P15_RMS_POPUSTRACUNICA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P16_RMS_POPUSTOPIS() As String
            Get
                Return Me.p16_RMS_POPUSTOPISField
            End Get
            Set
                Me.p16_RMS_POPUSTOPISField = value
                Me.RaisePropertyChanged("P16_RMS_POPUSTOPIS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P17_RMS_TARIFA() As String
            Get
                Return Me.p17_RMS_TARIFAField
            End Get
            Set
                Me.p17_RMS_TARIFAField = value
                Me.RaisePropertyChanged("P17_RMS_TARIFA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property P18_RMS_POREZPOS() As Decimal
            Get
                Return Me.p18_RMS_POREZPOSField
            End Get
            Set
                Me.p18_RMS_POREZPOSField = value
                Me.RaisePropertyChanged("P18_RMS_POREZPOS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property P19_RMS_POREZ() As Decimal
            Get
                Return Me.p19_RMS_POREZField
            End Get
            Set
                Me.p19_RMS_POREZField = value
                Me.RaisePropertyChanged("P19_RMS_POREZ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property P20_RMS_ULAZNV() As Decimal
            Get
                Return Me.p20_RMS_ULAZNVField
            End Get
            Set
                Me.p20_RMS_ULAZNVField = value
                Me.RaisePropertyChanged("P20_RMS_ULAZNV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property P21_RMS_ULAZMARZAV() As Decimal
            Get
                Return Me.p21_RMS_ULAZMARZAVField
            End Get
            Set
                Me.p21_RMS_ULAZMARZAVField = value
                Me.RaisePropertyChanged("P21_RMS_ULAZMARZAV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property P22_RMS_ULAZVPV() As Decimal
            Get
                Return Me.p22_RMS_ULAZVPVField
            End Get
            Set
                Me.p22_RMS_ULAZVPVField = value
                Me.RaisePropertyChanged("P22_RMS_ULAZVPV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property P23_RMS_ULAZPOREZV() As Decimal
            Get
                Return Me.p23_RMS_ULAZPOREZVField
            End Get
            Set
                Me.p23_RMS_ULAZPOREZVField = value
                Me.RaisePropertyChanged("P23_RMS_ULAZPOREZV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property P24_RMS_ULAZMPV() As Decimal
            Get
                Return Me.p24_RMS_ULAZMPVField
            End Get
            Set
                Me.p24_RMS_ULAZMPVField = value
                Me.RaisePropertyChanged("P24_RMS_ULAZMPV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property P25_RMS_IZLAZNV() As Decimal
            Get
                Return Me.p25_RMS_IZLAZNVField
            End Get
            Set
                Me.p25_RMS_IZLAZNVField = value
                Me.RaisePropertyChanged("P25_RMS_IZLAZNV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property P26_RMS_IZLAZMARZAV() As Decimal
            Get
                Return Me.p26_RMS_IZLAZMARZAVField
            End Get
            Set
                Me.p26_RMS_IZLAZMARZAVField = value
                Me.RaisePropertyChanged("P26_RMS_IZLAZMARZAV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property P27_RMS_IZLAZVPV() As Decimal
            Get
                Return Me.p27_RMS_IZLAZVPVField
            End Get
            Set
                Me.p27_RMS_IZLAZVPVField = value
                Me.RaisePropertyChanged("P27_RMS_IZLAZVPV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property P28_RMS_IZLAZPOREZV() As Decimal
            Get
                Return Me.p28_RMS_IZLAZPOREZVField
            End Get
            Set
                Me.p28_RMS_IZLAZPOREZVField = value
                Me.RaisePropertyChanged("P28_RMS_IZLAZPOREZV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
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
        ''' F29_CUSTOMSUMMPV at 38 adds one more slot, so P30 to P40 sit at their prefix plus nine,
        ''' ending with P40_RMS_DATUM_VRIJEME at 49.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property F29_CUSTOMSUMMPV() As Decimal
            Get
                Return Me.f29_CUSTOMSUMMPVField
            End Get
            Set
                Me.f29_CUSTOMSUMMPVField = value
                Me.RaisePropertyChanged("F29_CUSTOMSUMMPV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property P30_RMS_SERBR() As String
            Get
                Return Me.p30_RMS_SERBRField
            End Get
            Set
                Me.p30_RMS_SERBRField = value
                Me.RaisePropertyChanged("P30_RMS_SERBR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property P31_RMS_GARANCIJA() As String
            Get
                Return Me.p31_RMS_GARANCIJAField
            End Get
            Set
                Me.p31_RMS_GARANCIJAField = value
                Me.RaisePropertyChanged("P31_RMS_GARANCIJA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property P32_RMS_ROK() As String
            Get
                Return Me.p32_RMS_ROKField
            End Get
            Set
                Me.p32_RMS_ROKField = value
                Me.RaisePropertyChanged("P32_RMS_ROK")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property P33_RMS_DODATNIOPIS() As String
            Get
                Return Me.p33_RMS_DODATNIOPISField
            End Get
            Set
                Me.p33_RMS_DODATNIOPISField = value
                Me.RaisePropertyChanged("P33_RMS_DODATNIOPIS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property P34_RMS_POS_PRINTORDER() As Integer
            Get
                Return Me.p34_RMS_POS_PRINTORDERField
            End Get
            Set
                Me.p34_RMS_POS_PRINTORDERField = value
                Me.RaisePropertyChanged("P34_RMS_POS_PRINTORDER")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property P35_RMS_POS_UDIOZAVODA() As Decimal
            Get
                Return Me.p35_RMS_POS_UDIOZAVODAField
            End Get
            Set
                Me.p35_RMS_POS_UDIOZAVODAField = value
                Me.RaisePropertyChanged("P35_RMS_POS_UDIOZAVODA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property P36_RMS_POS_DOKTOR() As String
            Get
                Return Me.p36_RMS_POS_DOKTORField
            End Get
            Set
                Me.p36_RMS_POS_DOKTORField = value
                Me.RaisePropertyChanged("P36_RMS_POS_DOKTOR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property P37_RMS_STATUS() As Integer
            Get
                Return Me.p37_RMS_STATUSField
            End Get
            Set
                Me.p37_RMS_STATUSField = value
                Me.RaisePropertyChanged("P37_RMS_STATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property P38_RMS_OTACID() As Integer
            Get
                Return Me.p38_RMS_OTACIDField
            End Get
            Set
                Me.p38_RMS_OTACIDField = value
                Me.RaisePropertyChanged("P38_RMS_OTACID")
            End Set
        End Property

        ''' <summary>
        ''' Because Guid is a value type, this property cannot be Nothing, and an element for it is
        ''' always present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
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
        ''' XmlSerializer writes a Date in the XML dateTime format. The value's Kind decides whether
        ''' a UTC marker or a local offset is appended, so the same moment can appear differently
        ''' depending on how it was created.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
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
        ''' The event is raised only through RaisePropertyChanged. Handlers run synchronously on the
        ''' thread that made the assignment, and that includes deserialization, when the serializer
        ''' sets each property in turn (though a newly created instance has no handlers yet).
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can announce its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same on
            ' an unbound instance. The sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped places the body members inside one RobnoSnimiStaRequest wrapper element, while the
    ''' header member travels outside the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiStaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiStaRequest

        ''' <summary>
        ''' Firma is sent as a SOAP header rather than as a body element, so the service reads it
        ''' apart from the body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public Firma As String

        ''' <summary>
        ''' Body members are written in Order 0 to 3. Changing an Order changes the element sequence
        ''' the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNewSta As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public TipStavke As Byte

        ''' <summary>
        ''' The record is serialized under classRMSta's own XML rules, including its fifty ordered
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public clSta As classRMSta

        ''' <summary>
        ''' A DataSet is serialized with its schema and its rows, so every table it holds adds to
        ''' the message size.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public xDS As System.Data.DataSet

        ''' <summary>
        ''' This parameterless constructor lets the message serializer create an empty instance
        ''' before filling in the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies each argument into the field of the same name; Me is required because the
        ''' parameters shadow the fields. No argument is checked, so a Nothing clSta or xDS is
        ''' stored and sent as given.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal isNewSta As Boolean, ByVal TipStavke As Byte, ByVal clSta As classRMSta, ByVal xDS As System.Data.DataSet)
            MyBase.New
            Me.Firma = Firma
            Me.isNewSta = isNewSta
            Me.TipStavke = TipStavke
            Me.clSta = clSta
            Me.xDS = xDS
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply shape: newID travels as a header, and oldID and sOdgovor are body elements
    ''' inside the RobnoSnimiResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiResponse

        ''' <summary>
        ''' Although newID arrives in a SOAP header rather than the body, a caller using this class
        ''' still reads it as an ordinary field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public newID As Integer

        ''' <summary>
        ''' The body elements appear in Order 0 then 1, oldID before sOdgovor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oldID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sOdgovor As String

        ''' <summary>
        ''' This parameterless constructor lets the serializer build the reply before setting its
        ''' three fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills all three fields directly from the arguments, with no checks.
        ''' </summary>
        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class

    ''' <summary>
    ''' Sends FirmaID as a header and four body members, in the sequence staID, staOtacID, xDT,
    ''' samoStavka, inside the RNRequest wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RNRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RNRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public staID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public staOtacID As Integer

        ''' <summary>
        ''' A DataTable serialized on its own must have a TableName set, or serialization throws
        ''' before the message is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public xDT As System.Data.DataTable

        ''' <summary>
        ''' As a Byte, samoStavka can carry only the values 0 to 255.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public samoStavka As Byte

        ''' <summary>
        ''' This parameterless constructor lets the serializer create the request before filling in
        ''' its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies the five arguments unchanged into the fields of the same names; a Nothing xDT is
        ''' stored as given.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal staID As Integer, ByVal staOtacID As Integer, ByVal xDT As System.Data.DataTable, ByVal samoStavka As Byte)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.staID = staID
            Me.staOtacID = staOtacID
            Me.xDT = xDT
            Me.samoStavka = samoStavka
        End Sub
    End Class

    ''' <summary>
    ''' Carries the outcome of an event-based asynchronous call to its completion handler. The base
    ''' class keeps the error, the cancellation flag and the user state, and this class adds the
    ''' returned values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' results is kept as the same array that was passed in, and Result reads only its first
        ''' element.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Passes the error, cancellation flag and user state to the base class, which exposes them
        ''' as Error, Cancelled and UserState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result throws when the call failed or was cancelled, so a handler that must not
        ''' throw should check Error and Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As RobnoSnimiResponse
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' an error was recorded. Otherwise it throws InvalidOperationException when
                ' Cancelled is true, and otherwise it returns without effect.
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if the first element is not a
                ' RobnoSnimiResponse, and returns Nothing if that element is Nothing. Indexing
                ' throws if results is empty.
                Return CType(Me.results(0),RobnoSnimiResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Follows the same pattern as SaveStaCompletedEventArgs, and its Result is also a
    ''' RobnoSnimiResponse taken from the first element of results.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadniNalozi_OsvjeziNCMaterijalaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the results array and hands the error, cancellation flag and user state to the
        ''' base class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As RobnoSnimiResponse
            Get
                ' The same steps apply as in SaveStaCompletedEventArgs: a failed or cancelled call
                ' throws here, and only a completed call reaches the cast of the first element.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RobnoSnimiResponse)
            End Get
        End Property
    End Class
End Namespace
