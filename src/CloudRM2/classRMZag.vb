Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.ComponentModel
Namespace CloudRM2
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.Serializable(), _
ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class classRMZag

        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing field for P01_RMZ_ID. As an Integer it starts at 0, so a new instance reads as
        ''' ID 0 until something assigns it.
        ''' </summary>
        Private p01_RMZ_IDField As Integer

        ''' <summary>
        ''' Short fields accept only -32768 to 32767. The setter takes a Short, so a caller holding
        ''' a larger number must narrow it first.
        ''' </summary>
        Private p02_RMZ_SKLADISTEField As Short

        ''' <summary>
        ''' f-prefixed fields are stored and serialized exactly like p-prefixed ones. Nothing in
        ''' this class treats the two groups differently.
        ''' </summary>
        Private f02_SKL_NAZIVField As String

        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves out the element for a null string,
        ''' so the receiver sees that value as absent rather than empty.
        ''' </summary>
        Private p03_RMZ_DOKField As String

        ''' <summary>
        ''' Date is a value type, so an unset date holds Date's default value, never a null
        ''' reference.
        ''' </summary>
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

        ''' <summary>
        ''' Decimal fields start at 0 and are written as plain decimal text, so no binary
        ''' floating-point rounding is added on the way through.
        ''' </summary>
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

        ''' <summary>
        ''' Boolean fields default to False, and XmlSerializer writes them as true or false.
        ''' </summary>
        Private p37_RMZ_KNJIZENOField As Boolean

        Private p38_RMZ_FAKIZNOSField As Decimal

        Private p39_RMZ_FAKPOPUSTField As Decimal

        Private p40_RMZ_VALUTAField As String

        ''' <summary>
        ''' A Guid field defaults to Guid.Empty, and an instance built without setting
        ''' P41_RMZ_USERID carries that value.
        ''' </summary>
        Private p41_RMZ_USERIDField As System.Guid

        Private p42_RMZ_ISPORUKA_NACINField As Short

        Private p43_RMZ_ISPORUKA_STATUSField As Short

        Private p44_RMZ_ISPORUKA_BESPLATNAField As Boolean

        Private p45_RMZ_ISPORUKA_BROJField As Integer

        Private p46_RMZ_TKMField As String

        ''' <summary>
        ''' F42 to F44 are declared after P46 and before P47, and their Order values of 51 to 53
        ''' follow that position, not their numbers.
        ''' </summary>
        Private f42_ISPORUKANACINField As String

        Private f43_ISPORUKASTATUSField As String

        Private f44_P_TIPPARTNERAField As String

        Private p47_RMZ_VOZACField As String

        Private p48_RMZ_NARUDZBAField As String

        Private p49_RMZ_DATNARUDZBEField As Date

        ''' <summary>
        ''' Once any member has an Order, XmlSerializer requires an Order on every element member. A
        ''' newly added property therefore needs one too, or the serializer refuses the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property P01_RMZ_ID() As Integer
            Get
                ' The getter returns the backing field directly, with no conversion or lookup, so
                ' reading a property never raises PropertyChanged.
                Return Me.p01_RMZ_IDField
            End Get
            Set(value As Integer)
                Me.p01_RMZ_IDField = value
                ' The event is raised after the field is written, so a handler that reads the
                ' property sees the new value. It fires even when the value equals the old one,
                ' because the setter makes no comparison.
                Me.RaisePropertyChanged("P01_RMZ_ID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property P02_RMZ_SKLADISTE() As Short
            Get
                Return Me.p02_RMZ_SKLADISTEField
            End Get
            Set(value As Short)
                Me.p02_RMZ_SKLADISTEField = value
                ' XmlSerializer fills the object through these public setters. A deserialized
                ' instance therefore raises one notification per element read, in Order sequence,
                ' if handlers are attached by then.
                Me.RaisePropertyChanged("P02_RMZ_SKLADISTE")
            End Set
        End Property

        ''' <summary>
        ''' F02_SKL_NAZIV takes Order 2, between P02 at Order 1 and P03 at Order 3. From here on the
        ''' Order no longer equals the P number minus one: P03 is Order 3, not 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property F02_SKL_NAZIV() As String
            Get
                Return Me.f02_SKL_NAZIVField
            End Get
            Set(value As String)
                Me.f02_SKL_NAZIVField = value
                ' This literal must match the property name exactly, including case, because
                ' listeners match on the string. Renaming the property without changing the
                ' literal leaves listeners waiting on a name that no longer exists.
                Me.RaisePropertyChanged("F02_SKL_NAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property P03_RMZ_DOK() As String
            Get
                Return Me.p03_RMZ_DOKField
            End Get
            Set(value As String)
                Me.p03_RMZ_DOKField = value
                Me.RaisePropertyChanged("P03_RMZ_DOK")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer always writes value-type members, so an unset P04_RMZ_DATDOK is still
        ''' sent, as Date's default value, rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property P04_RMZ_DATDOK() As Date
            Get
                Return Me.p04_RMZ_DATDOKField
            End Get
            Set(value As Date)
                Me.p04_RMZ_DATDOKField = value
                Me.RaisePropertyChanged("P04_RMZ_DATDOK")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property P05_RMZ_VN() As String
            Get
                Return Me.p05_RMZ_VNField
            End Get
            Set(value As String)
                Me.p05_RMZ_VNField = value
                Me.RaisePropertyChanged("P05_RMZ_VN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property P06_RMZ_NALOG() As String
            Get
                Return Me.p06_RMZ_NALOGField
            End Get
            Set(value As String)
                Me.p06_RMZ_NALOGField = value
                Me.RaisePropertyChanged("P06_RMZ_NALOG")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property P07_RMZ_DATNALOG() As Date
            Get
                Return Me.p07_RMZ_DATNALOGField
            End Get
            Set(value As Date)
                Me.p07_RMZ_DATNALOGField = value
                Me.RaisePropertyChanged("P07_RMZ_DATNALOG")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property P08_RMZ_OBRJED() As String
            Get
                Return Me.p08_RMZ_OBRJEDField
            End Get
            Set(value As String)
                Me.p08_RMZ_OBRJEDField = value
                Me.RaisePropertyChanged("P08_RMZ_OBRJED")
            End Set
        End Property

        ''' <summary>
        ''' F08_OBRJEDNAZIV at Order 9 comes right after P08 at Order 8. Each f-member shifts the
        ''' later P members by one, so P09 lands on Order 10, its P number plus one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property F08_OBRJEDNAZIV() As String
            Get
                Return Me.f08_OBRJEDNAZIVField
            End Get
            Set(value As String)
                Me.f08_OBRJEDNAZIVField = value
                Me.RaisePropertyChanged("F08_OBRJEDNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property P09_RMZ_VD() As Short
            Get
                Return Me.p09_RMZ_VDField
            End Get
            Set(value As Short)
                Me.p09_RMZ_VDField = value
                Me.RaisePropertyChanged("P09_RMZ_VD")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property P10_RMZ_PodVD() As String
            Get
                Return Me.p10_RMZ_PodVDField
            End Get
            Set(value As String)
                Me.p10_RMZ_PodVDField = value
                Me.RaisePropertyChanged("P10_RMZ_PodVD")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property P11_RMZ_OTAC_ID() As Integer
            Get
                Return Me.p11_RMZ_OTAC_IDField
            End Get
            Set(value As Integer)
                Me.p11_RMZ_OTAC_IDField = value
                Me.RaisePropertyChanged("P11_RMZ_OTAC_ID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property P12_RMZ_NAPOMENA() As String
            Get
                Return Me.p12_RMZ_NAPOMENAField
            End Get
            Set(value As String)
                Me.p12_RMZ_NAPOMENAField = value
                Me.RaisePropertyChanged("P12_RMZ_NAPOMENA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property P13_RMZ_PARTNER() As String
            Get
                Return Me.p13_RMZ_PARTNERField
            End Get
            Set(value As String)
                Me.p13_RMZ_PARTNERField = value
                Me.RaisePropertyChanged("P13_RMZ_PARTNER")
            End Set
        End Property

        ''' <summary>
        ''' F13_PARTNERNAZIV at Order 15 pushes P14 to Order 16, its P number plus two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property F13_PARTNERNAZIV() As String
            Get
                Return Me.f13_PARTNERNAZIVField
            End Get
            Set(value As String)
                Me.f13_PARTNERNAZIVField = value
                Me.RaisePropertyChanged("F13_PARTNERNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
        Public Property P14_RMZ_KONTOPAR() As String
            Get
                Return Me.p14_RMZ_KONTOPARField
            End Get
            Set(value As String)
                Me.p14_RMZ_KONTOPARField = value
                Me.RaisePropertyChanged("P14_RMZ_KONTOPAR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property F14_KONTOPARNAZIV() As String
            Get
                Return Me.f14_KONTOPARNAZIVField
            End Get
            Set(value As String)
                Me.f14_KONTOPARNAZIVField = value
                Me.RaisePropertyChanged("F14_KONTOPARNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
        Public Property P15_RMZ_PRIMALAC() As String
            Get
                Return Me.p15_RMZ_PRIMALACField
            End Get
            Set(value As String)
                Me.p15_RMZ_PRIMALACField = value
                Me.RaisePropertyChanged("P15_RMZ_PRIMALAC")
            End Set
        End Property

        ''' <summary>
        ''' After F15_PRIMALACNAZIV at Order 19, P16 lands at Order 20. Each later P member up to
        ''' P46 then sits at its P number plus four, for example P46 at Order 50.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
        Public Property F15_PRIMALACNAZIV() As String
            Get
                Return Me.f15_PRIMALACNAZIVField
            End Get
            Set(value As String)
                Me.f15_PRIMALACNAZIVField = value
                Me.RaisePropertyChanged("F15_PRIMALACNAZIV")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
        Public Property P16_RMZ_PRIMALACOPIS() As String
            Get
                Return Me.p16_RMZ_PRIMALACOPISField
            End Get
            Set(value As String)
                Me.p16_RMZ_PRIMALACOPISField = value
                Me.RaisePropertyChanged("P16_RMZ_PRIMALACOPIS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
        Public Property P17_RMZ_DPO() As Date
            Get
                Return Me.p17_RMZ_DPOField
            End Get
            Set(value As Date)
                Me.p17_RMZ_DPOField = value
                Me.RaisePropertyChanged("P17_RMZ_DPO")
            End Set
        End Property

        ''' <summary>
        ''' As with every Decimal member here, the setter stores the value as given. Nothing in the
        ''' class computes this amount from the other decimal fields or keeps it in step with them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
        Public Property P18_RMZ_PDVOSNOVICA() As Decimal
            Get
                Return Me.p18_RMZ_PDVOSNOVICAField
            End Get
            Set(value As Decimal)
                Me.p18_RMZ_PDVOSNOVICAField = value
                Me.RaisePropertyChanged("P18_RMZ_PDVOSNOVICA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
        Public Property P19_RMZ_STATVRIJEDNOST() As Decimal
            Get
                Return Me.p19_RMZ_STATVRIJEDNOSTField
            End Get
            Set(value As Decimal)
                Me.p19_RMZ_STATVRIJEDNOSTField = value
                Me.RaisePropertyChanged("P19_RMZ_STATVRIJEDNOST")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
        Public Property P20_RMZ_PDVDA() As Decimal
            Get
                Return Me.p20_RMZ_PDVDAField
            End Get
            Set(value As Decimal)
                Me.p20_RMZ_PDVDAField = value
                Me.RaisePropertyChanged("P20_RMZ_PDVDA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
        Public Property P21_RMZ_PDVNE() As Decimal
            Get
                Return Me.p21_RMZ_PDVNEField
            End Get
            Set(value As Decimal)
                Me.p21_RMZ_PDVNEField = value
                Me.RaisePropertyChanged("P21_RMZ_PDVNE")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)> _
        Public Property P22_RMZ_ZAVPOSTO() As Decimal
            Get
                Return Me.p22_RMZ_ZAVPOSTOField
            End Get
            Set(value As Decimal)
                Me.p22_RMZ_ZAVPOSTOField = value
                Me.RaisePropertyChanged("P22_RMZ_ZAVPOSTO")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=27)> _
        Public Property P23_RMZ_PDVKNJIGA() As Short
            Get
                Return Me.p23_RMZ_PDVKNJIGAField
            End Get
            Set(value As Short)
                Me.p23_RMZ_PDVKNJIGAField = value
                Me.RaisePropertyChanged("P23_RMZ_PDVKNJIGA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=28)> _
        Public Property P24_RMZ_DOKPRATECI() As String
            Get
                Return Me.p24_RMZ_DOKPRATECIField
            End Get
            Set(value As String)
                Me.p24_RMZ_DOKPRATECIField = value
                Me.RaisePropertyChanged("P24_RMZ_DOKPRATECI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
        Public Property P25_RMZ_DATDOKPRATECI() As Date
            Get
                Return Me.p25_RMZ_DATDOKPRATECIField
            End Get
            Set(value As Date)
                Me.p25_RMZ_DATDOKPRATECIField = value
                Me.RaisePropertyChanged("P25_RMZ_DATDOKPRATECI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property P26_RMZ_BF() As String
            Get
                Return Me.p26_RMZ_BFField
            End Get
            Set(value As String)
                Me.p26_RMZ_BFField = value
                Me.RaisePropertyChanged("P26_RMZ_BF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
        Public Property P27_RMZ_RF() As String
            Get
                Return Me.p27_RMZ_RFField
            End Get
            Set(value As String)
                Me.p27_RMZ_RFField = value
                Me.RaisePropertyChanged("P27_RMZ_RF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=32)> _
        Public Property P28_RMZ_POS_KASA() As Short
            Get
                Return Me.p28_RMZ_POS_KASAField
            End Get
            Set(value As Short)
                Me.p28_RMZ_POS_KASAField = value
                Me.RaisePropertyChanged("P28_RMZ_POS_KASA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)> _
        Public Property P29_RMZ_POS_SMJENA() As Integer
            Get
                Return Me.p29_RMZ_POS_SMJENAField
            End Get
            Set(value As Integer)
                Me.p29_RMZ_POS_SMJENAField = value
                Me.RaisePropertyChanged("P29_RMZ_POS_SMJENA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)> _
        Public Property P30_RMZ_POS_STATUS() As Short
            Get
                Return Me.p30_RMZ_POS_STATUSField
            End Get
            Set(value As Short)
                Me.p30_RMZ_POS_STATUSField = value
                Me.RaisePropertyChanged("P30_RMZ_POS_STATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)> _
        Public Property P31_RMZ_POS_STOL() As Short
            Get
                Return Me.p31_RMZ_POS_STOLField
            End Get
            Set(value As Short)
                Me.p31_RMZ_POS_STOLField = value
                Me.RaisePropertyChanged("P31_RMZ_POS_STOL")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)> _
        Public Property P32_RMZ_POS_IZNOSSABODOVA() As Decimal
            Get
                Return Me.p32_RMZ_POS_IZNOSSABODOVAField
            End Get
            Set(value As Decimal)
                Me.p32_RMZ_POS_IZNOSSABODOVAField = value
                Me.RaisePropertyChanged("P32_RMZ_POS_IZNOSSABODOVA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
        Public Property P33_RMZ_POS_SIFRAOSIGURANJA() As String
            Get
                Return Me.p33_RMZ_POS_SIFRAOSIGURANJAField
            End Get
            Set(value As String)
                Me.p33_RMZ_POS_SIFRAOSIGURANJAField = value
                Me.RaisePropertyChanged("P33_RMZ_POS_SIFRAOSIGURANJA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
        Public Property P34_RMZ_MJESEC_PUMPA() As Short
            Get
                Return Me.p34_RMZ_MJESEC_PUMPAField
            End Get
            Set(value As Short)
                Me.p34_RMZ_MJESEC_PUMPAField = value
                Me.RaisePropertyChanged("P34_RMZ_MJESEC_PUMPA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)> _
        Public Property P35_RMZ_GODINA_PISTOLJ() As Short
            Get
                Return Me.p35_RMZ_GODINA_PISTOLJField
            End Get
            Set(value As Short)
                Me.p35_RMZ_GODINA_PISTOLJField = value
                Me.RaisePropertyChanged("P35_RMZ_GODINA_PISTOLJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
        Public Property P36_RMZ_REAL_UGOVORID() As Integer
            Get
                Return Me.p36_RMZ_REAL_UGOVORIDField
            End Get
            Set(value As Integer)
                Me.p36_RMZ_REAL_UGOVORIDField = value
                Me.RaisePropertyChanged("P36_RMZ_REAL_UGOVORID")
            End Set
        End Property

        ''' <summary>
        ''' A Boolean member always appears in the XML, so false is sent explicitly rather than left
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)> _
        Public Property P37_RMZ_KNJIZENO() As Boolean
            Get
                Return Me.p37_RMZ_KNJIZENOField
            End Get
            Set(value As Boolean)
                Me.p37_RMZ_KNJIZENOField = value
                Me.RaisePropertyChanged("P37_RMZ_KNJIZENO")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)> _
        Public Property P38_RMZ_FAKIZNOS() As Decimal
            Get
                Return Me.p38_RMZ_FAKIZNOSField
            End Get
            Set(value As Decimal)
                Me.p38_RMZ_FAKIZNOSField = value
                Me.RaisePropertyChanged("P38_RMZ_FAKIZNOS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
        Public Property P39_RMZ_FAKPOPUST() As Decimal
            Get
                Return Me.p39_RMZ_FAKPOPUSTField
            End Get
            Set(value As Decimal)
                Me.p39_RMZ_FAKPOPUSTField = value
                Me.RaisePropertyChanged("P39_RMZ_FAKPOPUST")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)> _
        Public Property P40_RMZ_VALUTA() As String
            Get
                Return Me.p40_RMZ_VALUTAField
            End Get
            Set(value As String)
                Me.p40_RMZ_VALUTAField = value
                Me.RaisePropertyChanged("P40_RMZ_VALUTA")
            End Set
        End Property

        ''' <summary>
        ''' Guid values are written in their standard hyphenated text form, so the empty Guid is
        ''' sent as all zeros rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)> _
        Public Property P41_RMZ_USERID() As System.Guid
            Get
                Return Me.p41_RMZ_USERIDField
            End Get
            Set(value As System.Guid)
                Me.p41_RMZ_USERIDField = value
                Me.RaisePropertyChanged("P41_RMZ_USERID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)> _
        Public Property P42_RMZ_ISPORUKA_NACIN() As Short
            Get
                Return Me.p42_RMZ_ISPORUKA_NACINField
            End Get
            Set(value As Short)
                Me.p42_RMZ_ISPORUKA_NACINField = value
                Me.RaisePropertyChanged("P42_RMZ_ISPORUKA_NACIN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)> _
        Public Property P43_RMZ_ISPORUKA_STATUS() As Short
            Get
                Return Me.p43_RMZ_ISPORUKA_STATUSField
            End Get
            Set(value As Short)
                Me.p43_RMZ_ISPORUKA_STATUSField = value
                Me.RaisePropertyChanged("P43_RMZ_ISPORUKA_STATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)> _
        Public Property P44_RMZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Return Me.p44_RMZ_ISPORUKA_BESPLATNAField
            End Get
            Set(value As Boolean)
                Me.p44_RMZ_ISPORUKA_BESPLATNAField = value
                Me.RaisePropertyChanged("P44_RMZ_ISPORUKA_BESPLATNA")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=49)> _
        Public Property P45_RMZ_ISPORUKA_BROJ() As Integer
            Get
                Return Me.p45_RMZ_ISPORUKA_BROJField
            End Get
            Set(value As Integer)
                Me.p45_RMZ_ISPORUKA_BROJField = value
                Me.RaisePropertyChanged("P45_RMZ_ISPORUKA_BROJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=50)> _
        Public Property P46_RMZ_TKM() As String
            Get
                Return Me.p46_RMZ_TKMField
            End Get
            Set(value As String)
                Me.p46_RMZ_TKMField = value
                Me.RaisePropertyChanged("P46_RMZ_TKM")
            End Set
        End Property

        ''' <summary>
        ''' F42_ISPORUKANACIN shares its number with P42 but follows P46 in the element sequence. A
        ''' reader following Order meets P46 at Order 50 before F42 at Order 51.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)> _
        Public Property F42_ISPORUKANACIN() As String
            Get
                Return Me.f42_ISPORUKANACINField
            End Get
            Set(value As String)
                Me.f42_ISPORUKANACINField = value
                Me.RaisePropertyChanged("F42_ISPORUKANACIN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=52)> _
        Public Property F43_ISPORUKASTATUS() As String
            Get
                Return Me.f43_ISPORUKASTATUSField
            End Get
            Set(value As String)
                Me.f43_ISPORUKASTATUSField = value
                Me.RaisePropertyChanged("F43_ISPORUKASTATUS")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=53)> _
        Public Property F44_P_TIPPARTNERA() As String
            Get
                Return Me.f44_P_TIPPARTNERAField
            End Get
            Set(value As String)
                Me.f44_P_TIPPARTNERAField = value
                Me.RaisePropertyChanged("F44_P_TIPPARTNERA")
            End Set
        End Property

        ''' <summary>
        ''' P47_RMZ_VOZAC resumes the P series at Order 54, its P number plus seven, after the three
        ''' f-members at Orders 51 to 53.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)> _
        Public Property P47_RMZ_VOZAC() As String
            Get
                Return Me.p47_RMZ_VOZACField
            End Get
            Set(value As String)
                Me.p47_RMZ_VOZACField = value
                Me.RaisePropertyChanged("P47_RMZ_VOZAC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=55)> _
        Public Property P48_RMZ_NARUDZBA() As String
            Get
                Return Me.p48_RMZ_NARUDZBAField
            End Get
            Set(value As String)
                Me.p48_RMZ_NARUDZBAField = value
                Me.RaisePropertyChanged("P48_RMZ_NARUDZBA")
            End Set
        End Property

        ''' <summary>
        ''' P49_RMZ_DATNARUDZBE has the highest Order, 56. An element appended after it would take
        ''' 57 to keep every Order unique and the sequence unbroken.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)> _
        Public Property P49_RMZ_DATNARUDZBE() As Date
            Get
                Return Me.p49_RMZ_DATNARUDZBEField
            End Get
            Set(value As Date)
                Me.p49_RMZ_DATNARUDZBEField = value
                Me.RaisePropertyChanged("P49_RMZ_DATNARUDZBE")
            End Set
        End Property

        ''' <summary>
        ''' The event uses the standard PropertyChangedEventHandler type and is tied to
        ''' INotifyPropertyChanged.PropertyChanged through Implements. Code that holds the object
        ''' through the interface therefore receives the same notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this one helper. It is Protected, so a derived class can raise
        ''' notifications for its own properties. With no subscribers, VB's RaiseEvent does nothing,
        ''' so a setter never fails for lack of listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' A new PropertyChangedEventArgs is built for each call, and Me is passed as the
            ' sender. A null or misspelled name is forwarded unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
