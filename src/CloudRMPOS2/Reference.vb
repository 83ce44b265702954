' Defines the data shapes that a POS client exchanges with a SOAP service through WCF: one
' change-notifying data class, classRMZag, with 57 serialized values, and six message-contract
' classes that describe request and reply envelopes. A caller fills a classRMZag and places it,
' together with two DataTables and two strings, into a RobnoSnimiZagSta message;
' RobnoSnimiResponse splits its values between a SOAP header (newID) and the body (oldID,
' sOdgovor). TotaliReq, OznaciPredracunIzPOSa, VauceriReq and VauceriRespon are further envelopes
' built the same way: public fields, a parameterless constructor for the serializer and a
' constructor that copies every argument. No state is shared between instances, and classRMZag's
' only behaviour is raising PropertyChanged after each setter stores its value.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRMPOS2

    ''' <summary>
    ''' Serializable and XmlType place the class's elements in the service namespace so the
    ''' XmlSerializer reads and writes them under that namespace. Implementing
    ''' INotifyPropertyChanged lets bound UI controls refresh when any of the 57 properties is set.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the file in code view instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classRMZag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts at its type default until a setter runs: 0 for Integer, Short
        ''' and Decimal, False for Boolean, Nothing for String and Date.MinValue for Date. The
        ''' properties below are the only way the serializer and callers reach these fields.
        ''' </summary>
        Private p01_RMZ_IDField As Integer

        Private p02_RMZ_SKLADISTEField As Short

        Private f02_SKL_NAZIVField As String

        Private p03_RMZ_DOKField As String

        Private p04_RMZ_DATDOKField As Date

        Private p05_RMZ_VNField As String

        Private p06_RMZ_NALOGField As String

        Private p07_RMZ_DATNALOGField As Date

        Private p08_RMZ_OBRJEDField As String

        Private f08_OBRJEDNAZIVField As String

        Private p09_RMZ_VDField As Short

        Private p10_RMZ_PodVDField As String

        Private p11_RMZ_OTAC_IDField As Integer

        Private p12_RMZ_NAPOMENAField As String

        Private p13_RMZ_PARTNERField As String

        Private f13_PARTNERNAZIVField As String

        Private p14_RMZ_KONTOPARField As String

        Private f14_KONTOPARNAZIVField As String

        Private p15_RMZ_PRIMALACField As String

        Private f15_PRIMALACNAZIVField As String

        Private p16_RMZ_PRIMALACOPISField As String

        Private p17_RMZ_DPOField As Date

        Private p18_RMZ_PDVOSNOVICAField As Decimal

        Private p19_RMZ_STATVRIJEDNOSTField As Decimal

        Private p20_RMZ_PDVDAField As Decimal

        Private p21_RMZ_PDVNEField As Decimal

        Private p22_RMZ_ZAVPOSTOField As Decimal

        Private p23_RMZ_PDVKNJIGAField As Short

        Private p24_RMZ_DOKPRATECIField As String

        Private p25_RMZ_DATDOKPRATECIField As Date

        Private p26_RMZ_BFField As String

        Private p27_RMZ_RFField As String

        Private p28_RMZ_POS_KASAField As Short

        Private p29_RMZ_POS_SMJENAField As Integer

        Private p30_RMZ_POS_STATUSField As Short

        Private p31_RMZ_POS_STOLField As Short

        Private p32_RMZ_POS_IZNOSSABODOVAField As Decimal

        Private p33_RMZ_POS_SIFRAOSIGURANJAField As String

        Private p34_RMZ_MJESEC_PUMPAField As Short

        Private p35_RMZ_GODINA_PISTOLJField As Short

        Private p36_RMZ_REAL_UGOVORIDField As Integer

        Private p37_RMZ_KNJIZENOField As Boolean

        Private p38_RMZ_FAKIZNOSField As Decimal

        Private p39_RMZ_FAKPOPUSTField As Decimal

        Private p40_RMZ_VALUTAField As String

        Private p41_RMZ_USERIDField As System.Guid

        Private p42_RMZ_ISPORUKA_NACINField As Short

        Private p43_RMZ_ISPORUKA_STATUSField As Short

        Private p44_RMZ_ISPORUKA_BESPLATNAField As Boolean

        Private p45_RMZ_ISPORUKA_BROJField As Integer

        Private p46_RMZ_TKMField As String

        Private f42_ISPORUKANACINField As String

        Private f43_ISPORUKASTATUSField As String

        Private f44_P_TIPPARTNERAField As String

        Private p47_RMZ_VOZACField As String

        Private p48_RMZ_NARUDZBAField As String

        Private p49_RMZ_DATNARUDZBEField As Date

        ''' <summary>
        ''' Order values on this class run from 0 to 56 with no gaps and fix the position of each
        ''' element in the XML. Once any member uses Order, XmlSerializer requires every serialized
        ''' member to use it, so a new property needs its own Order value, and reordering existing
        ''' ones changes the message layout the service sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RMZ_ID() As Integer
            Get
                Return Me.p01_RMZ_IDField
            End Get
            Set
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' that reads P01_RMZ_ID back sees the new value. There is no equality check:
                ' setting it to 5 twice raises two events with the same name.
                Me.p01_RMZ_IDField = value
                ' The string passed must match the property name exactly, because binding code
                ' compares it with the name of the property it watches; renaming the property
                ' without changing this literal would leave bound controls stale.
                Me.RaisePropertyChanged("P01_RMZ_ID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property P02_RMZ_SKLADISTE() As Short
            Get
                Return Me.p02_RMZ_SKLADISTEField
            End Get
            Set
                Me.p02_RMZ_SKLADISTEField = value
                Me.RaisePropertyChanged("P02_RMZ_SKLADISTE")
            End Set
        End Property

        ''' <summary>
        ''' F-prefixed properties sit between the P-prefixed ones in Order: F02_SKL_NAZIV at Order 2
        ''' follows P02_RMZ_SKLADISTE at Order 1 and precedes P03_RMZ_DOK at Order 3, so a name's
        ''' numeric prefix is not its element position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property F02_SKL_NAZIV() As String
            Get
                Return Me.f02_SKL_NAZIVField
            End Get
            Set
                Me.f02_SKL_NAZIVField = value
                Me.RaisePropertyChanged("F02_SKL_NAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property P03_RMZ_DOK() As String
            Get
                Return Me.p03_RMZ_DOKField
            End Get
            Set
                Me.p03_RMZ_DOKField = value
                Me.RaisePropertyChanged("P03_RMZ_DOK")
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type and has no Specified companion, so this element is always written;
        ''' an instance whose date was never set sends Date.MinValue rather than leaving the element
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property P04_RMZ_DATDOK() As Date
            Get
                Return Me.p04_RMZ_DATDOKField
            End Get
            Set
                Me.p04_RMZ_DATDOKField = value
                Me.RaisePropertyChanged("P04_RMZ_DATDOK")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property P05_RMZ_VN() As String
            Get
                Return Me.p05_RMZ_VNField
            End Get
            Set
                Me.p05_RMZ_VNField = value
                Me.RaisePropertyChanged("P05_RMZ_VN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property P06_RMZ_NALOG() As String
            Get
                Return Me.p06_RMZ_NALOGField
            End Get
            Set
                Me.p06_RMZ_NALOGField = value
                Me.RaisePropertyChanged("P06_RMZ_NALOG")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property P07_RMZ_DATNALOG() As Date
            Get
                Return Me.p07_RMZ_DATNALOGField
            End Get
            Set
                Me.p07_RMZ_DATNALOGField = value
                Me.RaisePropertyChanged("P07_RMZ_DATNALOG")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property P08_RMZ_OBRJED() As String
            Get
                Return Me.p08_RMZ_OBRJEDField
            End Get
            Set
                Me.p08_RMZ_OBRJEDField = value
                Me.RaisePropertyChanged("P08_RMZ_OBRJED")
            End Set
        End Property

        ''' <summary>
        ''' Like the other String properties, a value of Nothing is left out of the XML because the
        ''' element is not marked nullable, while an empty string is written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property F08_OBRJEDNAZIV() As String
            Get
                Return Me.f08_OBRJEDNAZIVField
            End Get
            Set
                Me.f08_OBRJEDNAZIVField = value
                Me.RaisePropertyChanged("F08_OBRJEDNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property P09_RMZ_VD() As Short
            Get
                Return Me.p09_RMZ_VDField
            End Get
            Set
                Me.p09_RMZ_VDField = value
                Me.RaisePropertyChanged("P09_RMZ_VD")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property P10_RMZ_PodVD() As String
            Get
                Return Me.p10_RMZ_PodVDField
            End Get
            Set
                Me.p10_RMZ_PodVDField = value
                Me.RaisePropertyChanged("P10_RMZ_PodVD")
            End Set
        End Property

        ''' <summary>
        ''' Integer properties such as this one are written as numbers even when zero, so the
        ''' receiver cannot tell an unset 0 from an assigned 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P11_RMZ_OTAC_ID() As Integer
            Get
                Return Me.p11_RMZ_OTAC_IDField
            End Get
            Set
                Me.p11_RMZ_OTAC_IDField = value
                Me.RaisePropertyChanged("P11_RMZ_OTAC_ID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property P12_RMZ_NAPOMENA() As String
            Get
                Return Me.p12_RMZ_NAPOMENAField
            End Get
            Set
                Me.p12_RMZ_NAPOMENAField = value
                Me.RaisePropertyChanged("P12_RMZ_NAPOMENA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P13_RMZ_PARTNER() As String
            Get
                Return Me.p13_RMZ_PARTNERField
            End Get
            Set
                Me.p13_RMZ_PARTNERField = value
                Me.RaisePropertyChanged("P13_RMZ_PARTNER")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property F13_PARTNERNAZIV() As String
            Get
                Return Me.f13_PARTNERNAZIVField
            End Get
            Set
                Me.f13_PARTNERNAZIVField = value
                Me.RaisePropertyChanged("F13_PARTNERNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P14_RMZ_KONTOPAR() As String
            Get
                Return Me.p14_RMZ_KONTOPARField
            End Get
            Set
                Me.p14_RMZ_KONTOPARField = value
                Me.RaisePropertyChanged("P14_RMZ_KONTOPAR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property F14_KONTOPARNAZIV() As String
            Get
                Return Me.f14_KONTOPARNAZIVField
            End Get
            Set
                Me.f14_KONTOPARNAZIVField = value
                Me.RaisePropertyChanged("F14_KONTOPARNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property P15_RMZ_PRIMALAC() As String
            Get
                Return Me.p15_RMZ_PRIMALACField
            End Get
            Set
                Me.p15_RMZ_PRIMALACField = value
                Me.RaisePropertyChanged("P15_RMZ_PRIMALAC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property F15_PRIMALACNAZIV() As String
            Get
                Return Me.f15_PRIMALACNAZIVField
            End Get
            Set
                Me.f15_PRIMALACNAZIVField = value
                Me.RaisePropertyChanged("F15_PRIMALACNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P16_RMZ_PRIMALACOPIS() As String
            Get
                Return Me.p16_RMZ_PRIMALACOPISField
            End Get
            Set
                Me.p16_RMZ_PRIMALACOPISField = value
                Me.RaisePropertyChanged("P16_RMZ_PRIMALACOPIS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P17_RMZ_DPO() As Date
            Get
                Return Me.p17_RMZ_DPOField
            End Get
            Set
                Me.p17_RMZ_DPOField = value
                Me.RaisePropertyChanged("P17_RMZ_DPO")
            End Set
        End Property

        ''' <summary>
        ''' Decimal values are kept exactly as assigned; the class does no rounding or scaling, so
        ''' 12.345 is sent as 12.345 and any rounding to a currency precision must happen before the
        ''' setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property P18_RMZ_PDVOSNOVICA() As Decimal
            Get
                Return Me.p18_RMZ_PDVOSNOVICAField
            End Get
            Set
                Me.p18_RMZ_PDVOSNOVICAField = value
                Me.RaisePropertyChanged("P18_RMZ_PDVOSNOVICA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P19_RMZ_STATVRIJEDNOST() As Decimal
            Get
                Return Me.p19_RMZ_STATVRIJEDNOSTField
            End Get
            Set
                Me.p19_RMZ_STATVRIJEDNOSTField = value
                Me.RaisePropertyChanged("P19_RMZ_STATVRIJEDNOST")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P20_RMZ_PDVDA() As Decimal
            Get
                Return Me.p20_RMZ_PDVDAField
            End Get
            Set
                Me.p20_RMZ_PDVDAField = value
                Me.RaisePropertyChanged("P20_RMZ_PDVDA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P21_RMZ_PDVNE() As Decimal
            Get
                Return Me.p21_RMZ_PDVNEField
            End Get
            Set
                Me.p21_RMZ_PDVNEField = value
                Me.RaisePropertyChanged("P21_RMZ_PDVNE")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property P22_RMZ_ZAVPOSTO() As Decimal
            Get
                Return Me.p22_RMZ_ZAVPOSTOField
            End Get
            Set
                Me.p22_RMZ_ZAVPOSTOField = value
                Me.RaisePropertyChanged("P22_RMZ_ZAVPOSTO")
            End Set
        End Property

        ''' <summary>
        ''' Short limits this value to the range -32768 to 32767; converting a larger number such as
        ''' 40000 with CShort throws an OverflowException before the setter is ever reached.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property P23_RMZ_PDVKNJIGA() As Short
            Get
                Return Me.p23_RMZ_PDVKNJIGAField
            End Get
            Set
                Me.p23_RMZ_PDVKNJIGAField = value
                Me.RaisePropertyChanged("P23_RMZ_PDVKNJIGA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property P24_RMZ_DOKPRATECI() As String
            Get
                Return Me.p24_RMZ_DOKPRATECIField
            End Get
            Set
                Me.p24_RMZ_DOKPRATECIField = value
                Me.RaisePropertyChanged("P24_RMZ_DOKPRATECI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property P25_RMZ_DATDOKPRATECI() As Date
            Get
                Return Me.p25_RMZ_DATDOKPRATECIField
            End Get
            Set
                Me.p25_RMZ_DATDOKPRATECIField = value
                Me.RaisePropertyChanged("P25_RMZ_DATDOKPRATECI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property P26_RMZ_BF() As String
            Get
                Return Me.p26_RMZ_BFField
            End Get
            Set
                Me.p26_RMZ_BFField = value
                Me.RaisePropertyChanged("P26_RMZ_BF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property P27_RMZ_RF() As String
            Get
                Return Me.p27_RMZ_RFField
            End Get
            Set
                Me.p27_RMZ_RFField = value
                Me.RaisePropertyChanged("P27_RMZ_RF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property P28_RMZ_POS_KASA() As Short
            Get
                Return Me.p28_RMZ_POS_KASAField
            End Get
            Set
                Me.p28_RMZ_POS_KASAField = value
                Me.RaisePropertyChanged("P28_RMZ_POS_KASA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property P29_RMZ_POS_SMJENA() As Integer
            Get
                Return Me.p29_RMZ_POS_SMJENAField
            End Get
            Set
                Me.p29_RMZ_POS_SMJENAField = value
                Me.RaisePropertyChanged("P29_RMZ_POS_SMJENA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property P30_RMZ_POS_STATUS() As Short
            Get
                Return Me.p30_RMZ_POS_STATUSField
            End Get
            Set
                Me.p30_RMZ_POS_STATUSField = value
                Me.RaisePropertyChanged("P30_RMZ_POS_STATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property P31_RMZ_POS_STOL() As Short
            Get
                Return Me.p31_RMZ_POS_STOLField
            End Get
            Set
                Me.p31_RMZ_POS_STOLField = value
                Me.RaisePropertyChanged("P31_RMZ_POS_STOL")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property P32_RMZ_POS_IZNOSSABODOVA() As Decimal
            Get
                Return Me.p32_RMZ_POS_IZNOSSABODOVAField
            End Get
            Set
                Me.p32_RMZ_POS_IZNOSSABODOVAField = value
                Me.RaisePropertyChanged("P32_RMZ_POS_IZNOSSABODOVA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property P33_RMZ_POS_SIFRAOSIGURANJA() As String
            Get
                Return Me.p33_RMZ_POS_SIFRAOSIGURANJAField
            End Get
            Set
                Me.p33_RMZ_POS_SIFRAOSIGURANJAField = value
                Me.RaisePropertyChanged("P33_RMZ_POS_SIFRAOSIGURANJA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property P34_RMZ_MJESEC_PUMPA() As Short
            Get
                Return Me.p34_RMZ_MJESEC_PUMPAField
            End Get
            Set
                Me.p34_RMZ_MJESEC_PUMPAField = value
                Me.RaisePropertyChanged("P34_RMZ_MJESEC_PUMPA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property P35_RMZ_GODINA_PISTOLJ() As Short
            Get
                Return Me.p35_RMZ_GODINA_PISTOLJField
            End Get
            Set
                Me.p35_RMZ_GODINA_PISTOLJField = value
                Me.RaisePropertyChanged("P35_RMZ_GODINA_PISTOLJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property P36_RMZ_REAL_UGOVORID() As Integer
            Get
                Return Me.p36_RMZ_REAL_UGOVORIDField
            End Get
            Set
                Me.p36_RMZ_REAL_UGOVORIDField = value
                Me.RaisePropertyChanged("P36_RMZ_REAL_UGOVORID")
            End Set
        End Property

        ''' <summary>
        ''' Boolean properties always serialize, so an unset flag reaches the service as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property P37_RMZ_KNJIZENO() As Boolean
            Get
                Return Me.p37_RMZ_KNJIZENOField
            End Get
            Set
                Me.p37_RMZ_KNJIZENOField = value
                Me.RaisePropertyChanged("P37_RMZ_KNJIZENO")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property P38_RMZ_FAKIZNOS() As Decimal
            Get
                Return Me.p38_RMZ_FAKIZNOSField
            End Get
            Set
                Me.p38_RMZ_FAKIZNOSField = value
                Me.RaisePropertyChanged("P38_RMZ_FAKIZNOS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property P39_RMZ_FAKPOPUST() As Decimal
            Get
                Return Me.p39_RMZ_FAKPOPUSTField
            End Get
            Set
                Me.p39_RMZ_FAKPOPUSTField = value
                Me.RaisePropertyChanged("P39_RMZ_FAKPOPUST")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property P40_RMZ_VALUTA() As String
            Get
                Return Me.p40_RMZ_VALUTAField
            End Get
            Set
                Me.p40_RMZ_VALUTAField = value
                Me.RaisePropertyChanged("P40_RMZ_VALUTA")
            End Set
        End Property

        ''' <summary>
        ''' System.Guid is a value type, so this element is always written, using the Guid's
        ''' standard hyphenated text form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property P41_RMZ_USERID() As System.Guid
            Get
                Return Me.p41_RMZ_USERIDField
            End Get
            Set
                Me.p41_RMZ_USERIDField = value
                Me.RaisePropertyChanged("P41_RMZ_USERID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property P42_RMZ_ISPORUKA_NACIN() As Short
            Get
                Return Me.p42_RMZ_ISPORUKA_NACINField
            End Get
            Set
                Me.p42_RMZ_ISPORUKA_NACINField = value
                Me.RaisePropertyChanged("P42_RMZ_ISPORUKA_NACIN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property P43_RMZ_ISPORUKA_STATUS() As Short
            Get
                Return Me.p43_RMZ_ISPORUKA_STATUSField
            End Get
            Set
                Me.p43_RMZ_ISPORUKA_STATUSField = value
                Me.RaisePropertyChanged("P43_RMZ_ISPORUKA_STATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property P44_RMZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Return Me.p44_RMZ_ISPORUKA_BESPLATNAField
            End Get
            Set
                Me.p44_RMZ_ISPORUKA_BESPLATNAField = value
                Me.RaisePropertyChanged("P44_RMZ_ISPORUKA_BESPLATNA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property P45_RMZ_ISPORUKA_BROJ() As Integer
            Get
                Return Me.p45_RMZ_ISPORUKA_BROJField
            End Get
            Set
                Me.p45_RMZ_ISPORUKA_BROJField = value
                Me.RaisePropertyChanged("P45_RMZ_ISPORUKA_BROJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property P46_RMZ_TKM() As String
            Get
                Return Me.p46_RMZ_TKMField
            End Get
            Set
                Me.p46_RMZ_TKMField = value
                Me.RaisePropertyChanged("P46_RMZ_TKM")
            End Set
        End Property

        ''' <summary>
        ''' F42_ISPORUKANACIN, F43_ISPORUKASTATUS and F44_P_TIPPARTNERA take Orders 51 to 53, after
        ''' P46_RMZ_TKM at 50 and before P47_RMZ_VOZAC at 54, so the P47 to P49 properties come last
        ''' in the XML even though their numbers suggest they belong after P46.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property F42_ISPORUKANACIN() As String
            Get
                Return Me.f42_ISPORUKANACINField
            End Get
            Set
                Me.f42_ISPORUKANACINField = value
                Me.RaisePropertyChanged("F42_ISPORUKANACIN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property F43_ISPORUKASTATUS() As String
            Get
                Return Me.f43_ISPORUKASTATUSField
            End Get
            Set
                Me.f43_ISPORUKASTATUSField = value
                Me.RaisePropertyChanged("F43_ISPORUKASTATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property F44_P_TIPPARTNERA() As String
            Get
                Return Me.f44_P_TIPPARTNERAField
            End Get
            Set
                Me.f44_P_TIPPARTNERAField = value
                Me.RaisePropertyChanged("F44_P_TIPPARTNERA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property P47_RMZ_VOZAC() As String
            Get
                Return Me.p47_RMZ_VOZACField
            End Get
            Set
                Me.p47_RMZ_VOZACField = value
                Me.RaisePropertyChanged("P47_RMZ_VOZAC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property P48_RMZ_NARUDZBA() As String
            Get
                Return Me.p48_RMZ_NARUDZBAField
            End Get
            Set
                Me.p48_RMZ_NARUDZBAField = value
                Me.RaisePropertyChanged("P48_RMZ_NARUDZBA")
            End Set
        End Property

        ''' <summary>
        ''' Order 56 is the last element; a property added after it would take Order 57.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
        Public Property P49_RMZ_DATNARUDZBE() As Date
            Get
                Return Me.p49_RMZ_DATNARUDZBEField
            End Get
            Set
                Me.p49_RMZ_DATNARUDZBEField = value
                Me.RaisePropertyChanged("P49_RMZ_DATNARUDZBE")
            End Set
        End Property

        ''' <summary>
        ''' Declared with Implements so the interface event and the class event are the same member;
        ''' with no subscribers, RaiseEvent does nothing and needs no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can raise the event for its own properties; every
        ''' setter above calls it with its own property name right after storing the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call, and Me is the sender, so a
            ' handler shared across several instances can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped makes WCF put the body members inside one element named RobnoSnimiZagSta in the
    ''' service namespace, in the Order given on each member; only FirmaID travels outside that
    ''' element, as a SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiZagSta", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiZagSta

        ''' <summary>
        ''' Because this is a MessageHeader, FirmaID is sent in the SOAP header and not among the
        ''' body members, so its position is not governed by the body Order values.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean

        ''' <summary>
        ''' Byte limits Tip to 0 through 255; converting 300 with CByte throws an OverflowException
        ''' before the message is built.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Tip As Byte

        ''' <summary>
        ''' The header object goes into the body as a whole, with its 57 elements in their own Order
        ''' inside it; the constructor stores the reference without checking it for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public clZag As LineWin.CloudRMPOS2.classRMZag

        ''' <summary>
        ''' DataTables serialize together with their schema, and a DataTable without a TableName
        ''' cannot be serialized, so callers must name both tables before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtNP As System.Data.DataTable

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dtSta As System.Data.DataTable

        ''' <summary>
        ''' Body member Order 5 and 6 fix sVaucer and sLyonessID after the two tables inside the
        ''' wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public sVaucer As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public sLyonessID As String

        ''' <summary>
        ''' The parameterless constructor lets WCF create an empty instance and fill the fields
        ''' while reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies each argument into the field with the same name, in the order given, with no
        ''' validation; Me is needed because every parameter shadows its field.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Tip As Byte, ByVal clZag As LineWin.CloudRMPOS2.classRMZag, ByVal dtNP As System.Data.DataTable, ByVal dtSta As System.Data.DataTable, ByVal sVaucer As String, ByVal sLyonessID As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.Tip = Tip
            Me.clZag = clZag
            Me.dtNP = dtNP
            Me.dtSta = dtSta
            Me.sVaucer = sVaucer
            Me.sLyonessID = sLyonessID
        End Sub
    End Class

    ''' <summary>
    ''' The reply envelope is wrapped in an element named RobnoSnimiResponse; of its three values,
    ''' one is a header and two are body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiResponse

        ''' <summary>
        ''' newID is read from the SOAP header, so code that inspects only the body element sees
        ''' oldID and sOdgovor but not newID.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public newID As Integer

        ''' <summary>
        ''' oldID and sOdgovor are body members at Order 0 and 1; both are plain fields, and an
        ''' Integer that the message does not supply stays 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oldID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sOdgovor As String

        ''' <summary>
        ''' Needed so the serializer can create the reply object before filling its fields from the
        ''' incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Each argument is stored unchanged in the field of the same name; a sOdgovor of Nothing
        ''' is kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class

    ''' <summary>
    ''' Wraps dtTotal, semafajl and ProdavnicaID in an element named TotaliReq, with FirmaID carried
    ''' as a SOAP header as in RobnoSnimiZagSta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TotaliReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TotaliReq

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String

        ''' <summary>
        ''' As with the tables in RobnoSnimiZagSta, dtTotal must have a TableName to serialize, and
        ''' its schema travels with its rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtTotal As System.Data.DataTable

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public semafajl As String

        ''' <summary>
        ''' Short caps ProdavnicaID at 32767; a larger number fails when it is converted to Short,
        ''' before it reaches this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public ProdavnicaID As Short

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies the four arguments into the same-named fields without checks, so a Nothing table
        ''' or string is passed on as is.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal dtTotal As System.Data.DataTable, ByVal semafajl As String, ByVal ProdavnicaID As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.dtTotal = dtTotal
            Me.semafajl = semafajl
            Me.ProdavnicaID = ProdavnicaID
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other requests, this envelope has no header member: FirmaID is a body member at
    ''' Order 0, so it sits inside the OznaciPredracunIzPOSa element next to FaktID and PredRN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="OznaciPredracunIzPOSa", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class OznaciPredracunIzPOSa

        ''' <summary>
        ''' Moving FirmaID to a MessageHeader here would change where it appears in the SOAP message
        ''' and break a receiver that expects it in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public FaktID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public PredRN As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores FirmaID, FaktID and PredRN as given; both Integers arrive as 0 when the
        ''' parameterless constructor is used and nothing sets them.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal FaktID As Integer, ByVal PredRN As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.FaktID = FaktID
            Me.PredRN = PredRN
        End Sub
    End Class

    ''' <summary>
    ''' Wraps uneseniVaucer and SkladID in an element named VauceriReq, with FirmaID in the SOAP
    ''' header like the other request envelopes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VauceriReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VauceriReq

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public uneseniVaucer As String

        ''' <summary>
        ''' SkladID is a Short, the same type as P02_RMZ_SKLADISTE in classRMZag, so a value from
        ''' that property can be assigned here without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SkladID As Short

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies the three arguments into the fields of the same name with no checks; an empty or
        ''' Nothing uneseniVaucer is stored unchanged.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal uneseniVaucer As String, ByVal SkladID As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.uneseniVaucer = uneseniVaucer
            Me.SkladID = SkladID
        End Sub
    End Class

    ''' <summary>
    ''' A reply envelope wrapped in an element named VauceriRespon, with its text value in the SOAP
    ''' header and its two numbers in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VauceriRespon", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VauceriRespon

        ''' <summary>
        ''' sOdgovor is a header here, while in RobnoSnimiResponse the field with the same name is a
        ''' body member, so code that reads both replies must look in different parts of the
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public sOdgovor As String

        ''' <summary>
        ''' The Decimal is stored exactly as received; zero is also what the field holds when the
        ''' message does not supply it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public vrijednost As Decimal

        ''' <summary>
        ''' tip here is an Integer, while Tip in RobnoSnimiZagSta is a Byte, so assigning this field
        ''' to that one needs a conversion that throws an OverflowException above 255.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public tip As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the three arguments in their fields as given, with no validation, matching the
        ''' other envelope constructors.
        ''' </summary>
        Public Sub New(ByVal sOdgovor As String, ByVal vrijednost As Decimal, ByVal tip As Integer)
            MyBase.New
            Me.sOdgovor = sOdgovor
            Me.vrijednost = vrijednost
            Me.tip = tip
        End Sub
    End Class
End Namespace
