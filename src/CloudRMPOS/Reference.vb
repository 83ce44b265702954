' Holds the client-side types for calls to a SOAP service. classRMZag is a header record of 57
' values that raises change notifications. RobnoSnimiZagSta and POS_ZaPumpePresjekBezZakljucenja
' are wrapped request messages, and RobnoSnimiResponse is the reply to the first. Data flows one
' way: a caller fills a classRMZag, places it with two DataTables and two strings in a
' RobnoSnimiZagSta, and receives newID, oldID and sOdgovor back. On the asynchronous path the
' reply arrives in SaveZagCompletedEventArgs, whose Result rethrows any recorded failure before it
' unwraps the first result object.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudRMPOS
    
    ''' <summary>
    ''' Header record exchanged with the service. XmlTypeAttribute puts its XML type in the service
    ''' namespace so both sides agree on element names. Each public property carries an explicit
    ''' Order, so XmlSerializer writes the 57 elements in the sequence 0 to 56. Every setter raises
    ''' PropertyChanged, so bound views refresh as values are assigned one by one.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classRMZag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold all state. XmlSerializer reaches them only through the public
        ''' properties, so a field added without a matching Order-tagged property would never be
        ''' sent or received.
        ''' </summary>
        Private p01_RMZ_IDField As Integer
        
        ''' <summary>
        ''' Short fields accept -32768 to 32767; assigning a larger Integer to the property fails
        ''' with an overflow at the call site rather than being truncated.
        ''' </summary>
        Private p02_RMZ_SKLADISTEField As Short
        
        ''' <summary>
        ''' F-prefixed fields are plain strings beside their P-prefixed partners, such as F02 after
        ''' P02. Nothing here fills or checks them; they stay Nothing until a caller or the
        ''' deserializer sets them.
        ''' </summary>
        Private f02_SKL_NAZIVField As String
        
        Private p03_RMZ_DOKField As String
        
        ''' <summary>
        ''' An unset DateTime field keeps DateTime's minimum value, not Nothing, so it is still
        ''' serialized as a real date element.
        ''' </summary>
        Private p04_RMZ_DATDOKField As System.DateTime
        
        Private p05_RMZ_VNField As String
        
        Private p06_RMZ_NALOGField As String
        
        Private p07_RMZ_DATNALOGField As System.DateTime
        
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
        
        Private p17_RMZ_DPOField As System.DateTime
        
        ''' <summary>
        ''' Decimal fields start at 0, so an unset amount cannot be told apart from an explicit
        ''' zero.
        ''' </summary>
        Private p18_RMZ_PDVOSNOVICAField As Decimal
        
        Private p19_RMZ_STATVRIJEDNOSTField As Decimal
        
        Private p20_RMZ_PDVDAField As Decimal
        
        Private p21_RMZ_PDVNEField As Decimal
        
        Private p22_RMZ_ZAVPOSTOField As Decimal
        
        Private p23_RMZ_PDVKNJIGAField As Short
        
        Private p24_RMZ_DOKPRATECIField As String
        
        Private p25_RMZ_DATDOKPRATECIField As System.DateTime
        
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
        
        ''' <summary>
        ''' Boolean fields default to False, which is also what serializes when the caller never
        ''' sets them.
        ''' </summary>
        Private p37_RMZ_KNJIZENOField As Boolean
        
        Private p38_RMZ_FAKIZNOSField As Decimal
        
        Private p39_RMZ_FAKPOPUSTField As Decimal
        
        Private p40_RMZ_VALUTAField As String
        
        ''' <summary>
        ''' A Guid field defaults to Guid.Empty. That value is still sent, because value types are
        ''' always written by these properties.
        ''' </summary>
        Private p41_RMZ_USERIDField As System.Guid
        
        Private p42_RMZ_ISPORUKA_NACINField As Short
        
        Private p43_RMZ_ISPORUKA_STATUSField As Short
        
        Private p44_RMZ_ISPORUKA_BESPLATNAField As Boolean
        
        Private p45_RMZ_ISPORUKA_BROJField As Integer
        
        Private p46_RMZ_TKMField As String
        
        ''' <summary>
        ''' These three F fields are declared after P46 rather than beside P42 to P44, and their
        ''' Order values (51 to 53) follow the same placement.
        ''' </summary>
        Private f42_ISPORUKANACINField As String
        
        Private f43_ISPORUKASTATUSField As String
        
        Private f44_P_TIPPARTNERAField As String
        
        Private p47_RMZ_VOZACField As String
        
        Private p48_RMZ_NARUDZBAField As String
        
        Private p49_RMZ_DATNARUDZBEField As System.DateTime
        
        ''' <summary>
        ''' Order values must cover every serialized member once another member uses Order. Removing
        ''' it from one property while keeping it on the others makes XmlSerializer reject the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RMZ_ID() As Integer
            Get
                ' The getter returns the stored value unchanged; no conversion or default
                ' substitution happens on read.
                Return Me.p01_RMZ_IDField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property back inside PropertyChanged already sees the new value.
                Me.p01_RMZ_IDField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one, so deserialization raises one event per element read.
                Me.RaisePropertyChanged("P01_RMZ_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 here means this is the second element; Order numbers start at 0 and differ from
        ''' the P numbers in the names.
        ''' </summary>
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
        ''' Order 2 places F02 directly between P02 (Order 1) and P03 (Order 3) in the XML stream.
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
        
        ''' <summary>
        ''' From here on the Order runs one higher than the P number until the next F field. For
        ''' example, P03 is at 3 only because F02 took 2.
        ''' </summary>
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
        ''' A Date-typed property serializes as an XML dateTime. An unset one still appears,
        ''' carrying the minimum value.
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
        ''' After F08 takes Order 9, the offset grows to one over the P number: P09 follows at Order
        ''' 10.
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
        ''' An Integer property is serialized even at 0, so the receiver gets an explicit 0 rather
        ''' than a missing element.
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
        
        ''' <summary>
        ''' F13 takes Order 15, so P14 shifts to 16; each F property inserted earlier pushes every
        ''' later P property one slot further.
        ''' </summary>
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
        
        ''' <summary>
        ''' F15 is the last F property placed next to its partner; the remaining F properties are
        ''' grouped after P46.
        ''' </summary>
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
        ''' Decimal amounts travel as XML decimals without rounding here, so scale is whatever the
        ''' caller assigned.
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
        ''' P23 sits at Order 27, four above its number, because F02, F08, F13 and F15 all come
        ''' earlier in the sequence.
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
        
        ''' <summary>
        ''' Changing this or any other Order value changes the element sequence on the wire, and the
        ''' service must expect the same sequence.
        ''' </summary>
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
        ''' A Boolean element is always written, as true or false, since the field cannot be
        ''' Nothing.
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
        ''' P41 is at Order 45. A Guid serializes as its string form, and Guid.Empty is sent when
        ''' unset.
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
        
        ''' <summary>
        ''' P46 at Order 50 is the last P property before the grouped F properties.
        ''' </summary>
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
        ''' F42 takes Order 51, after P46, even though its name pairs with P42 at Order 46.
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
        
        ''' <summary>
        ''' P47 resumes the P properties at Order 54, seven above its number, because all eight F
        ''' properties precede it, minus the offset P01 starts with.
        ''' </summary>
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
        ''' The final property has Order 56, giving 57 ordered elements. A new property would take
        ''' Order 57 to keep the sequence unbroken.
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
        ''' This event is the only notification channel; subscribers get the sender and the property
        ''' name as it appears in each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties using the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed is a literal string. Renaming a property without updating its
            ' setter's string leaves listeners watching the old name. With no subscribers,
            ' RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request message: with IsWrapped set, the body members are nested under a wrapper
    ''' element named RobnoSnimiZagSta in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiZagSta", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiZagSta
        
        ''' <summary>
        ''' FirmaID travels as a SOAP header, not in the body, so it sits outside the wrapper
        ''' element and the body Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Body members are written in their Order sequence, 0 to 6. A receiver expecting another
        ''' order would not bind these values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        ''' <summary>
        ''' Tip is a Byte, so only 0 to 255 can be sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Tip As Byte
        
        ''' <summary>
        ''' Carries the header record with its 57 ordered elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public clZag As classRMZag
        
        ''' <summary>
        ''' The two DataTables are sent as whole tables inside the body; Nothing can be passed when
        ''' a table is not needed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtNP As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dtSta As System.Data.DataTable
        
        ''' <summary>
        ''' Plain strings; Nothing is passed through as is by this class without any check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public sVaucer As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public sLyonessID As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for references, False for isNew and 0 for
        ''' Tip. A caller can then set the public fields one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter names match the field names, so each value lands in the field of the same
        ''' name.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Tip As Byte, ByVal clZag As classRMZag, ByVal dtNP As System.Data.DataTable, ByVal dtSta As System.Data.DataTable, ByVal sVaucer As String, ByVal sLyonessID As String)
            MyBase.New
            ' Me. is required: the parameter shadows the field, and without it the assignment
            ' would copy the parameter onto itself.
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
    ''' Wrapped reply to RobnoSnimiZagSta, with one header value and two body values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoSnimiResponse
        
        ''' <summary>
        ''' newID comes back in a SOAP header, so it is read apart from the wrapped body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public newID As Integer
        
        ''' <summary>
        ''' oldID and sOdgovor are body members in Order 0 and 1 under the RobnoSnimiResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oldID As Integer
        
        ''' <summary>
        ''' sOdgovor is a free-form string. This class puts no format on it, and it may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sOdgovor As String
        
        ''' <summary>
        ''' Leaves newID and oldID at 0 and sOdgovor at Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three values straight into the fields with no checks.
        ''' </summary>
        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' Separate wrapped request with four body members. Unlike RobnoSnimiZagSta, FirmaID here is a
    ''' body member at Order 0, not a header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POS_ZaPumpePresjekBezZakljucenja", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class POS_ZaPumpePresjekBezZakljucenja
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Prodavnica and Kasa are Shorts, each limited to -32768 to 32767.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Prodavnica As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Kasa As Short
        
        ''' <summary>
        ''' Korisnik is the only string besides FirmaID, and Nothing is not rejected here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Korisnik As String
        
        ''' <summary>
        ''' Leaves both Shorts at 0 and both strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four parameters to the fields of the same name, using Me. to get past
        ''' shadowing.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal Korisnik As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Prodavnica = Prodavnica
            Me.Kasa = Kasa
            Me.Korisnik = Korisnik
        End Sub
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous call. It pairs the raw result array with the error,
    ''' cancellation flag and user state kept by AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SaveZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is kept as given; only its first element is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancellation and user state go to the base class. The results array is stored
        ''' without being copied or checked.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read only after completion: it returns the typed reply held at index 0 of the results
        ''' array.
        ''' </summary>
        Public ReadOnly Property Result() As RobnoSnimiResponse
            Get
                ' Throws first if the call failed or was cancelled, so a caller never reads a
                ' result from an operation that did not finish.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing, an element of another type throws
                ' InvalidCastException, and an empty or Nothing array fails before the cast.
                Return CType(Me.results(0),RobnoSnimiResponse)
            End Get
        End Property
    End Class
End Namespace
