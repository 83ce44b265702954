' Two independent data-holder classes, classRMRevSta and classRMRevZag, each keeping its values in
' private fields behind public properties that XmlSerializer writes and reads as XML elements in a
' fixed order. Every setter stores the value and then raises PropertyChanged with the property's
' name, so bound views or listeners see each change. Neither class validates, computes or
' cross-checks anything. Neither class refers to the other, even where property names look alike,
' such as P02_REZ_ID here and P01_REZ_ID in classRMRevZag. Any link between instances is up to the
' calling code.
Option Strict On
Option Explicit On

Imports System

Namespace CloudRMSCH
    
    ''' <summary>
    ''' The XmlType namespace qualifies every element this class writes, so serialized instances
    ''' only match messages that use that same namespace URI; changing it breaks reading existing
    ''' XML. DebuggerStepThrough makes the debugger step over these accessors instead of into them,
    ''' and DesignerCategory("code") makes the IDE open the file in code view rather than a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classRMRevSta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer only handles public members, so these private backing fields never appear
        ''' in the XML; element names come from the property names, and renaming a property changes
        ''' the element it reads and writes.
        ''' </summary>
        Private p01_RES_IDField As Integer
        
        Private p02_REZ_IDField As Integer
        
        Private p03_RES_SIFRAField As String
        
        Private f03_ART_NAZIVField As String
        
        Private f03_ART_JMField As String
        
        Private f03_ART_KATBRField As String
        
        Private f03_ART_POS_PLUKASEField As Integer
        
        Private f03_ART_GRUPAField As Integer
        
        Private f03_AGP_NAZIVField As String
        
        ''' <summary>
        ''' Decimal keeps exact base-10 digits, so values such as 0.1 are held without the rounding
        ''' a Double would add; nothing in the class scales or rounds them.
        ''' </summary>
        Private f03_ART_PAKOVANJEField As Decimal
        
        Private f03_ART_PROIZVIDField As String
        
        Private p04_RES_SIFRAOPISField As String
        
        ''' <summary>
        ''' The class computes nothing from its own values: no amount here is derived from a
        ''' quantity and a price, so keeping such numbers consistent falls to whoever sets them.
        ''' </summary>
        Private p05_RES_KOLICINAField As Decimal
        
        Private p11_RES_VPCField As Decimal
        
        Private p12_RES_MPCField As Decimal
        
        Private p22_RES_VPVField As Decimal
        
        Private p24_RES_MPVField As Decimal
        
        Private f29_CUSTOMSUMMPVField As Decimal
        
        Private p30_RES_SERBRField As String
        
        Private p31_RES_GARANCIJAField As String
        
        Private p32_RES_ROKField As String
        
        Private p33_RES_DODATNIOPISField As String
        
        Private p37_RES_STATUSField As Integer
        
        Private p38_RES_OTACIDField As Integer
        
        ''' <summary>
        ''' A Guid is a value type, so this field can't be Nothing; an instance built by the default
        ''' constructor and never set holds Guid's default value, and XmlSerializer writes it as its
        ''' standard hyphenated string form.
        ''' </summary>
        Private p39_RES_USERIDField As System.Guid
        
        ''' <summary>
        ''' When the matching element is missing on deserialization, this field keeps Date's
        ''' default, Date.MinValue, since nothing in the class initialises it.
        ''' </summary>
        Private p40_RES_DATUM_VRIJEMEField As Date
        
        ''' <summary>
        ''' Order fixes the position of each element in the XML: XmlSerializer writes them in
        ''' ascending Order. Once any member carries Order, every serialized member must, or
        ''' creating the serializer throws InvalidOperationException, so a new property needs its
        ''' own Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RES_ID() As Integer
            Get
                ' The getter returns the stored field with no lazy loading or computation, so
                ' reading a property never raises PropertyChanged.
                Return Me.p01_RES_IDField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads
                ' P01_RES_ID back inside PropertyChanged already sees the new value.
                Me.p01_RES_IDField = value
                ' The event is raised even when the new value equals the old one, so setting 5
                ' over an existing 5 still notifies every listener.
                Me.RaisePropertyChanged("P01_RES_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property P02_REZ_ID() As Integer
            Get
                Return Me.p02_REZ_IDField
            End Get
            Set
                Me.p02_REZ_IDField = value
                Me.RaisePropertyChanged("P02_REZ_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property P03_RES_SIFRA() As String
            Get
                ' String properties may hold Nothing; XmlSerializer omits a Nothing string element
                ' when writing, and a missing element on reading leaves the field at Nothing.
                Return Me.p03_RES_SIFRAField
            End Get
            Set
                Me.p03_RES_SIFRAField = value
                Me.RaisePropertyChanged("P03_RES_SIFRA")
            End Set
        End Property
        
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
                ' Integer values range from -2,147,483,648 to 2,147,483,647; XML text outside that
                ' range fails during deserialization instead of being clipped.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property P04_RES_SIFRAOPIS() As String
            Get
                Return Me.p04_RES_SIFRAOPISField
            End Get
            Set
                Me.p04_RES_SIFRAOPISField = value
                Me.RaisePropertyChanged("P04_RES_SIFRAOPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P05_RES_KOLICINA() As Decimal
            Get
                Return Me.p05_RES_KOLICINAField
            End Get
            Set
                Me.p05_RES_KOLICINAField = value
                Me.RaisePropertyChanged("P05_RES_KOLICINA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property P11_RES_VPC() As Decimal
            Get
                Return Me.p11_RES_VPCField
            End Get
            Set
                Me.p11_RES_VPCField = value
                Me.RaisePropertyChanged("P11_RES_VPC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P12_RES_MPC() As Decimal
            Get
                Return Me.p12_RES_MPCField
            End Get
            Set
                Me.p12_RES_MPCField = value
                Me.RaisePropertyChanged("P12_RES_MPC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property P22_RES_VPV() As Decimal
            Get
                Return Me.p22_RES_VPVField
            End Get
            Set
                Me.p22_RES_VPVField = value
                Me.RaisePropertyChanged("P22_RES_VPV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P24_RES_MPV() As Decimal
            Get
                Return Me.p24_RES_MPVField
            End Get
            Set
                Me.p24_RES_MPVField = value
                Me.RaisePropertyChanged("P24_RES_MPV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property F29_CUSTOMSUMMPV() As Decimal
            Get
                Return Me.f29_CUSTOMSUMMPVField
            End Get
            Set
                ' F29_CUSTOMSUMMPV is stored like any other value: setting other amounts never
                ' updates it, so it only changes when assigned directly.
                Me.f29_CUSTOMSUMMPVField = value
                Me.RaisePropertyChanged("F29_CUSTOMSUMMPV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property P30_RES_SERBR() As String
            Get
                Return Me.p30_RES_SERBRField
            End Get
            Set
                Me.p30_RES_SERBRField = value
                Me.RaisePropertyChanged("P30_RES_SERBR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property P31_RES_GARANCIJA() As String
            Get
                Return Me.p31_RES_GARANCIJAField
            End Get
            Set
                Me.p31_RES_GARANCIJAField = value
                Me.RaisePropertyChanged("P31_RES_GARANCIJA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P32_RES_ROK() As String
            Get
                Return Me.p32_RES_ROKField
            End Get
            Set
                Me.p32_RES_ROKField = value
                Me.RaisePropertyChanged("P32_RES_ROK")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P33_RES_DODATNIOPIS() As String
            Get
                Return Me.p33_RES_DODATNIOPISField
            End Get
            Set
                Me.p33_RES_DODATNIOPISField = value
                Me.RaisePropertyChanged("P33_RES_DODATNIOPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property P37_RES_STATUS() As Integer
            Get
                Return Me.p37_RES_STATUSField
            End Get
            Set
                Me.p37_RES_STATUSField = value
                Me.RaisePropertyChanged("P37_RES_STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P38_RES_OTACID() As Integer
            Get
                Return Me.p38_RES_OTACIDField
            End Get
            Set
                Me.p38_RES_OTACIDField = value
                Me.RaisePropertyChanged("P38_RES_OTACID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P39_RES_USERID() As System.Guid
            Get
                ' Guid is a structure, so the getter hands back its own copy and changing the
                ' returned value can't alter the stored one.
                Return Me.p39_RES_USERIDField
            End Get
            Set
                Me.p39_RES_USERIDField = value
                Me.RaisePropertyChanged("P39_RES_USERID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P40_RES_DATUM_VRIJEME() As Date
            Get
                Return Me.p40_RES_DATUM_VRIJEMEField
            End Get
            Set
                ' XmlSerializer writes the Date according to its Kind: a Local value carries an
                ' offset, a Utc value ends in Z, and an Unspecified value carries neither. The
                ' same moment can therefore serialize differently depending on how the Date was
                ' built.
                Me.p40_RES_DATUM_VRIJEMEField = value
                Me.RaisePropertyChanged("P40_RES_DATUM_VRIJEME")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event with Implements makes this the
        ''' INotifyPropertyChanged.PropertyChanged event, so binding frameworks that look for the
        ''' interface subscribe here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this helper with its own property name as a literal
        ''' string. If a property is renamed and the string is not, listeners get a name that
        ''' matches no property and bindings stop refreshing. Being Protected, it can also be called
        ''' from derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so a fresh instance filled by
            ' XmlSerializer during deserialization notifies nobody. A new PropertyChangedEventArgs
            ' is created on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class follows the same pattern as classRMRevSta, with the same attributes and
    ''' namespace, but it is declared separately and shares no state, members or base class with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classRMRevZag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private p01_REZ_IDField As Integer
        
        ''' <summary>
        ''' Short fields hold only -32,768 to 32,767; XML values outside that range fail on
        ''' deserialization.
        ''' </summary>
        Private p02_REZ_SKLADISTEField As Short
        
        Private f02_SKL_NAZIVField As String
        
        Private p03_REZ_DOKField As String
        
        Private p04_REZ_DATDOKField As Date
        
        Private p08_REZ_OBRJEDField As String
        
        Private f08_OBRJEDNAZIVField As String
        
        Private p09_REZ_VDField As Short
        
        Private p10_REZ_PodVDField As String
        
        Private p11_REZ_OTAC_IDField As Integer
        
        Private p12_REZ_NAPOMENAField As String
        
        Private p14_REZ_NAPOMENA2Field As String
        
        Private p13_REZ_PARTNERField As String
        
        Private f13_PARTNERNAZIVField As String
        
        Private p15_REZ_PRIMALACField As String
        
        Private f15_PRIMALACNAZIVField As String
        
        Private p16_REZ_PRIMALACOPISField As String
        
        Private p17_REZ_DPOField As Date
        
        Private p18_REZ_OVLASTENISERVISField As String
        
        Private f18_OVLASTENISERVISNAZIVField As String
        
        Private p24_REZ_DOKPRATECIField As String
        
        Private p25_REZ_DATDOKPRATECIField As Date
        
        ''' <summary>
        ''' Boolean fields default to False, so an unset flag serializes as false and can't be told
        ''' apart from one explicitly set to False.
        ''' </summary>
        Private p37_REZ_KNJIZENOField As Boolean
        
        Private p41_REZ_USERIDField As System.Guid
        
        Private p42_REZ_ISPORUKA_NACINField As Short
        
        Private p43_REZ_ISPORUKA_STATUSField As Short
        
        Private p44_REZ_ISPORUKA_BESPLATNAField As Boolean
        
        Private p45_REZ_ISPORUKA_BROJField As Integer
        
        Private f42_ISPORUKANACINField As String
        
        Private f43_ISPORUKASTATUSField As String
        
        Private f44_TIPPARTNERAField As String
        
        ''' <summary>
        ''' Element order here starts again from 0 and is independent of the Order numbers in
        ''' classRMRevSta.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_REZ_ID() As Integer
            Get
                Return Me.p01_REZ_IDField
            End Get
            Set
                Me.p01_REZ_IDField = value
                Me.RaisePropertyChanged("P01_REZ_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property P02_REZ_SKLADISTE() As Short
            Get
                Return Me.p02_REZ_SKLADISTEField
            End Get
            Set
                ' Under Option Strict On, code assigning an Integer here must convert it
                ' explicitly, for example with CShort. CShort(40000) throws OverflowException
                ' because 40,000 exceeds 32,767.
                Me.p02_REZ_SKLADISTEField = value
                Me.RaisePropertyChanged("P02_REZ_SKLADISTE")
            End Set
        End Property
        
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
        Public Property P03_REZ_DOK() As String
            Get
                Return Me.p03_REZ_DOKField
            End Get
            Set
                Me.p03_REZ_DOKField = value
                Me.RaisePropertyChanged("P03_REZ_DOK")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property P04_REZ_DATDOK() As Date
            Get
                Return Me.p04_REZ_DATDOKField
            End Get
            Set
                Me.p04_REZ_DATDOKField = value
                Me.RaisePropertyChanged("P04_REZ_DATDOK")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property P08_REZ_OBRJED() As String
            Get
                Return Me.p08_REZ_OBRJEDField
            End Get
            Set
                Me.p08_REZ_OBRJEDField = value
                Me.RaisePropertyChanged("P08_REZ_OBRJED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property F08_OBRJEDNAZIV() As String
            Get
                Return Me.f08_OBRJEDNAZIVField
            End Get
            Set
                Me.f08_OBRJEDNAZIVField = value
                Me.RaisePropertyChanged("F08_OBRJEDNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property P09_REZ_VD() As Short
            Get
                Return Me.p09_REZ_VDField
            End Get
            Set
                Me.p09_REZ_VDField = value
                Me.RaisePropertyChanged("P09_REZ_VD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property P10_REZ_PodVD() As String
            Get
                Return Me.p10_REZ_PodVDField
            End Get
            Set
                Me.p10_REZ_PodVDField = value
                Me.RaisePropertyChanged("P10_REZ_PodVD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property P11_REZ_OTAC_ID() As Integer
            Get
                Return Me.p11_REZ_OTAC_IDField
            End Get
            Set
                Me.p11_REZ_OTAC_IDField = value
                Me.RaisePropertyChanged("P11_REZ_OTAC_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property P12_REZ_NAPOMENA() As String
            Get
                Return Me.p12_REZ_NAPOMENAField
            End Get
            Set
                Me.p12_REZ_NAPOMENAField = value
                Me.RaisePropertyChanged("P12_REZ_NAPOMENA")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML order follows Order, not the numbers in the property names: P14_REZ_NAPOMENA2
        ''' has Order 11 and is written before P13_REZ_PARTNER, which has Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property P14_REZ_NAPOMENA2() As String
            Get
                Return Me.p14_REZ_NAPOMENA2Field
            End Get
            Set
                Me.p14_REZ_NAPOMENA2Field = value
                Me.RaisePropertyChanged("P14_REZ_NAPOMENA2")
            End Set
        End Property
        
        ''' <summary>
        ''' P13_REZ_PARTNER and F13_PARTNERNAZIV are separate fields with no code tying them, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P13_REZ_PARTNER() As String
            Get
                Return Me.p13_REZ_PARTNERField
            End Get
            Set
                Me.p13_REZ_PARTNERField = value
                Me.RaisePropertyChanged("P13_REZ_PARTNER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property F13_PARTNERNAZIV() As String
            Get
                Return Me.f13_PARTNERNAZIVField
            End Get
            Set
                Me.f13_PARTNERNAZIVField = value
                Me.RaisePropertyChanged("F13_PARTNERNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P15_REZ_PRIMALAC() As String
            Get
                Return Me.p15_REZ_PRIMALACField
            End Get
            Set
                Me.p15_REZ_PRIMALACField = value
                Me.RaisePropertyChanged("P15_REZ_PRIMALAC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property F15_PRIMALACNAZIV() As String
            Get
                Return Me.f15_PRIMALACNAZIVField
            End Get
            Set
                Me.f15_PRIMALACNAZIVField = value
                Me.RaisePropertyChanged("F15_PRIMALACNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P16_REZ_PRIMALACOPIS() As String
            Get
                Return Me.p16_REZ_PRIMALACOPISField
            End Get
            Set
                Me.p16_REZ_PRIMALACOPISField = value
                Me.RaisePropertyChanged("P16_REZ_PRIMALACOPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property P17_REZ_DPO() As Date
            Get
                Return Me.p17_REZ_DPOField
            End Get
            Set
                Me.p17_REZ_DPOField = value
                Me.RaisePropertyChanged("P17_REZ_DPO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property P18_REZ_OVLASTENISERVIS() As String
            Get
                Return Me.p18_REZ_OVLASTENISERVISField
            End Get
            Set
                Me.p18_REZ_OVLASTENISERVISField = value
                Me.RaisePropertyChanged("P18_REZ_OVLASTENISERVIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property F18_OVLASTENISERVISNAZIV() As String
            Get
                Return Me.f18_OVLASTENISERVISNAZIVField
            End Get
            Set
                Me.f18_OVLASTENISERVISNAZIVField = value
                Me.RaisePropertyChanged("F18_OVLASTENISERVISNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P24_REZ_DOKPRATECI() As String
            Get
                Return Me.p24_REZ_DOKPRATECIField
            End Get
            Set
                Me.p24_REZ_DOKPRATECIField = value
                Me.RaisePropertyChanged("P24_REZ_DOKPRATECI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P25_REZ_DATDOKPRATECI() As Date
            Get
                Return Me.p25_REZ_DATDOKPRATECIField
            End Get
            Set
                Me.p25_REZ_DATDOKPRATECIField = value
                Me.RaisePropertyChanged("P25_REZ_DATDOKPRATECI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property P37_REZ_KNJIZENO() As Boolean
            Get
                Return Me.p37_REZ_KNJIZENOField
            End Get
            Set
                Me.p37_REZ_KNJIZENOField = value
                Me.RaisePropertyChanged("P37_REZ_KNJIZENO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P41_REZ_USERID() As System.Guid
            Get
                Return Me.p41_REZ_USERIDField
            End Get
            Set
                Me.p41_REZ_USERIDField = value
                Me.RaisePropertyChanged("P41_REZ_USERID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P42_REZ_ISPORUKA_NACIN() As Short
            Get
                Return Me.p42_REZ_ISPORUKA_NACINField
            End Get
            Set
                Me.p42_REZ_ISPORUKA_NACINField = value
                Me.RaisePropertyChanged("P42_REZ_ISPORUKA_NACIN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P43_REZ_ISPORUKA_STATUS() As Short
            Get
                Return Me.p43_REZ_ISPORUKA_STATUSField
            End Get
            Set
                Me.p43_REZ_ISPORUKA_STATUSField = value
                Me.RaisePropertyChanged("P43_REZ_ISPORUKA_STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property P44_REZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Return Me.p44_REZ_ISPORUKA_BESPLATNAField
            End Get
            Set
                Me.p44_REZ_ISPORUKA_BESPLATNAField = value
                Me.RaisePropertyChanged("P44_REZ_ISPORUKA_BESPLATNA")
            End Set
        End Property
        
        ''' <summary>
        ''' P45_REZ_ISPORUKA_BROJ defaults to 0 when never set, and that 0 is written to the XML
        ''' like any other value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property P45_REZ_ISPORUKA_BROJ() As Integer
            Get
                Return Me.p45_REZ_ISPORUKA_BROJField
            End Get
            Set
                Me.p45_REZ_ISPORUKA_BROJField = value
                Me.RaisePropertyChanged("P45_REZ_ISPORUKA_BROJ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property F42_ISPORUKANACIN() As String
            Get
                Return Me.f42_ISPORUKANACINField
            End Get
            Set
                Me.f42_ISPORUKANACINField = value
                Me.RaisePropertyChanged("F42_ISPORUKANACIN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property F43_ISPORUKASTATUS() As String
            Get
                Return Me.f43_ISPORUKASTATUSField
            End Get
            Set
                Me.f43_ISPORUKASTATUSField = value
                Me.RaisePropertyChanged("F43_ISPORUKASTATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property F44_TIPPARTNERA() As String
            Get
                Return Me.f44_TIPPARTNERAField
            End Get
            Set
                Me.f44_TIPPARTNERAField = value
                Me.RaisePropertyChanged("F44_TIPPARTNERA")
            End Set
        End Property
        
        ''' <summary>
        ''' This event belongs to classRMRevZag alone; handlers attached to a classRMRevSta instance
        ''' never receive its notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The helper repeats classRMRevSta's because the two classes share no base type; a change
        ''' to how notifications are raised must be made in both.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is Me, so a handler shared between several instances can tell from
            ' its sender argument which instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
