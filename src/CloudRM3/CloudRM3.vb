' Defines the data and message types for saving one line of a goods document through a WCF
' service. classRMSta holds that line as fifty XML-ordered properties, and each setter raises
' PropertyChanged so bound views can refresh. RobnoSnimiStaRequest and RobnoSnimiStaInventure wrap
' one classRMSta, a DataSet and some flags into a SOAP message. Firma goes in the header and the
' rest goes in the body. RobnoSnimiResponse carries newID, oldID and sOdgovor back. The two
' CompletedEventArgs classes hand that response to callers of the asynchronous pattern, and they
' throw first if the call failed or was cancelled.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Runtime.CompilerServices

Namespace CloudRM3
	''' <summary>
	''' The data contract for a single line, serialized by XmlSerializer as a type in the service
	''' namespace. The element order is fixed by the Order values on the properties and not by the
	''' numeric prefixes in their names. The F-prefixed properties are counted in the same sequence,
	''' so P04_RMS_ULAZ gets Order 11: P01 to P03 take 0 to 2 and the eight F03 properties take 3 to
	''' 10. Inserting, removing or reordering a property shifts every later Order and changes the
	''' XML the service must accept.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
	Public Class classRMSta
		Implements System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Backing fields hold the values between property accesses. Integer and Decimal fields
		''' start at 0 and String fields start at Nothing until a setter or the deserializer assigns
		''' them, so an unset amount is sent as 0 and an unset text is left out or sent as nil.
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

		''' <summary>
		''' An unassigned Guid stays Guid.Empty and is still written as an element, because value
		''' types are always serialized.
		''' </summary>
		Private p39_RMS_USERIDField As System.Guid

		''' <summary>
		''' An unassigned DateTime stays DateTime.MinValue, and that value is serialized as-is
		''' rather than omitted.
		''' </summary>
		Private p40_RMS_DATUM_VRIJEMEField As System.DateTime

		''' <summary>
		''' Every property follows the same pattern: the getter returns its field, and the setter
		''' stores the value and then raises PropertyChanged with the property's own name. The name
		''' string must match the property name exactly, or bound listeners will not refresh the
		''' right field.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property P01_RMS_ID() As Integer
			Get
				Return Me.p01_RMS_IDField
			End Get
			Set(ByVal value As Integer)
				Me.p01_RMS_IDField = value
				' The event is raised on every assignment, including when the new value equals the
				' old one and during deserialization, so handlers may run once per element read.
				Me.RaisePropertyChanged("P01_RMS_ID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property P02_RMZ_ID() As Integer
			Get
				Return Me.p02_RMZ_IDField
			End Get
			Set(ByVal value As Integer)
				Me.p02_RMZ_IDField = value
				Me.RaisePropertyChanged("P02_RMZ_ID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property P03_RMS_SIFRA() As String
			Get
				Return Me.p03_RMS_SIFRAField
			End Get
			Set(ByVal value As String)
				Me.p03_RMS_SIFRAField = value
				Me.RaisePropertyChanged("P03_RMS_SIFRA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property F03_ART_NAZIV() As String
			Get
				Return Me.f03_ART_NAZIVField
			End Get
			Set(ByVal value As String)
				Me.f03_ART_NAZIVField = value
				Me.RaisePropertyChanged("F03_ART_NAZIV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
		Public Property F03_ART_JM() As String
			Get
				Return Me.f03_ART_JMField
			End Get
			Set(ByVal value As String)
				Me.f03_ART_JMField = value
				Me.RaisePropertyChanged("F03_ART_JM")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
		Public Property F03_ART_KATBR() As String
			Get
				Return Me.f03_ART_KATBRField
			End Get
			Set(ByVal value As String)
				Me.f03_ART_KATBRField = value
				Me.RaisePropertyChanged("F03_ART_KATBR")
			End Set
		End Property

		''' <summary>
		''' The Integer properties, like this one, serialize as numbers and default to 0, so a
		''' missing value and a real zero look the same on the wire.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
		Public Property F03_ART_POS_PLUKASE() As Integer
			Get
				Return Me.f03_ART_POS_PLUKASEField
			End Get
			Set(ByVal value As Integer)
				Me.f03_ART_POS_PLUKASEField = value
				Me.RaisePropertyChanged("F03_ART_POS_PLUKASE")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
		Public Property F03_ART_GRUPA() As Integer
			Get
				Return Me.f03_ART_GRUPAField
			End Get
			Set(ByVal value As Integer)
				Me.f03_ART_GRUPAField = value
				Me.RaisePropertyChanged("F03_ART_GRUPA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
		Public Property F03_AGP_NAZIV() As String
			Get
				Return Me.f03_AGP_NAZIVField
			End Get
			Set(ByVal value As String)
				Me.f03_AGP_NAZIVField = value
				Me.RaisePropertyChanged("F03_AGP_NAZIV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
		Public Property F03_ART_PAKOVANJE() As Decimal
			Get
				Return Me.f03_ART_PAKOVANJEField
			End Get
			Set(ByVal value As Decimal)
				Me.f03_ART_PAKOVANJEField = value
				Me.RaisePropertyChanged("F03_ART_PAKOVANJE")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
		Public Property F03_ART_PROIZVID() As String
			Get
				Return Me.f03_ART_PROIZVIDField
			End Get
			Set(ByVal value As String)
				Me.f03_ART_PROIZVIDField = value
				Me.RaisePropertyChanged("F03_ART_PROIZVID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
		Public Property P04_RMS_ULAZ() As Decimal
			Get
				Return Me.p04_RMS_ULAZField
			End Get
			Set(ByVal value As Decimal)
				Me.p04_RMS_ULAZField = value
				Me.RaisePropertyChanged("P04_RMS_ULAZ")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
		Public Property P05_RMS_IZLAZ() As Decimal
			Get
				Return Me.p05_RMS_IZLAZField
			End Get
			Set(ByVal value As Decimal)
				Me.p05_RMS_IZLAZField = value
				Me.RaisePropertyChanged("P05_RMS_IZLAZ")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
		Public Property P06_RMS_UNESENIBARKOD() As String
			Get
				Return Me.p06_RMS_UNESENIBARKODField
			End Get
			Set(ByVal value As String)
				Me.p06_RMS_UNESENIBARKODField = value
				Me.RaisePropertyChanged("P06_RMS_UNESENIBARKOD")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
		Public Property P07_RMS_FC() As Decimal
			Get
				Return Me.p07_RMS_FCField
			End Get
			Set(ByVal value As Decimal)
				Me.p07_RMS_FCField = value
				Me.RaisePropertyChanged("P07_RMS_FC")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
		Public Property P08_RMS_ZAVISNI_NIV() As Decimal
			Get
				Return Me.p08_RMS_ZAVISNI_NIVField
			End Get
			Set(ByVal value As Decimal)
				Me.p08_RMS_ZAVISNI_NIVField = value
				Me.RaisePropertyChanged("P08_RMS_ZAVISNI_NIV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
		Public Property P09_RMS_NC() As Decimal
			Get
				Return Me.p09_RMS_NCField
			End Get
			Set(ByVal value As Decimal)
				Me.p09_RMS_NCField = value
				Me.RaisePropertyChanged("P09_RMS_NC")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
		Public Property P10_RMS_MARZA() As Decimal
			Get
				Return Me.p10_RMS_MARZAField
			End Get
			Set(ByVal value As Decimal)
				Me.p10_RMS_MARZAField = value
				Me.RaisePropertyChanged("P10_RMS_MARZA")
			End Set
		End Property

		''' <summary>
		''' F10_RMS_MARZAPOS sits between P10 and P11 in the element sequence at Order 18. Its
		''' position, and not its name, decides where it appears in the XML.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
		Public Property F10_RMS_MARZAPOS() As Decimal
			Get
				Return Me.f10_RMS_MARZAPOSField
			End Get
			Set(ByVal value As Decimal)
				Me.f10_RMS_MARZAPOSField = value
				Me.RaisePropertyChanged("F10_RMS_MARZAPOS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
		Public Property P11_RMS_VPC() As Decimal
			Get
				Return Me.p11_RMS_VPCField
			End Get
			Set(ByVal value As Decimal)
				Me.p11_RMS_VPCField = value
				Me.RaisePropertyChanged("P11_RMS_VPC")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
		Public Property P12_RMS_MPC() As Decimal
			Get
				Return Me.p12_RMS_MPCField
			End Get
			Set(ByVal value As Decimal)
				Me.p12_RMS_MPCField = value
				Me.RaisePropertyChanged("P12_RMS_MPC")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
		Public Property P13_RMS_POPUSTPOS() As Decimal
			Get
				Return Me.p13_RMS_POPUSTPOSField
			End Get
			Set(ByVal value As Decimal)
				Me.p13_RMS_POPUSTPOSField = value
				Me.RaisePropertyChanged("P13_RMS_POPUSTPOS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
		Public Property P14_RMS_POPUSTV() As Decimal
			Get
				Return Me.p14_RMS_POPUSTVField
			End Get
			Set(ByVal value As Decimal)
				Me.p14_RMS_POPUSTVField = value
				Me.RaisePropertyChanged("P14_RMS_POPUSTV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
		Public Property P15_RMS_POPUSTRACUNICA() As String
			Get
				Return Me.p15_RMS_POPUSTRACUNICAField
			End Get
			Set(ByVal value As String)
				Me.p15_RMS_POPUSTRACUNICAField = value
				Me.RaisePropertyChanged("P15_RMS_POPUSTRACUNICA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
		Public Property P16_RMS_POPUSTOPIS() As String
			Get
				Return Me.p16_RMS_POPUSTOPISField
			End Get
			Set(ByVal value As String)
				Me.p16_RMS_POPUSTOPISField = value
				Me.RaisePropertyChanged("P16_RMS_POPUSTOPIS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
		Public Property P17_RMS_TARIFA() As String
			Get
				Return Me.p17_RMS_TARIFAField
			End Get
			Set(ByVal value As String)
				Me.p17_RMS_TARIFAField = value
				Me.RaisePropertyChanged("P17_RMS_TARIFA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=26)> _
		Public Property P18_RMS_POREZPOS() As Decimal
			Get
				Return Me.p18_RMS_POREZPOSField
			End Get
			Set(ByVal value As Decimal)
				Me.p18_RMS_POREZPOSField = value
				Me.RaisePropertyChanged("P18_RMS_POREZPOS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=27)> _
		Public Property P19_RMS_POREZ() As Decimal
			Get
				Return Me.p19_RMS_POREZField
			End Get
			Set(ByVal value As Decimal)
				Me.p19_RMS_POREZField = value
				Me.RaisePropertyChanged("P19_RMS_POREZ")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=28)> _
		Public Property P20_RMS_ULAZNV() As Decimal
			Get
				Return Me.p20_RMS_ULAZNVField
			End Get
			Set(ByVal value As Decimal)
				Me.p20_RMS_ULAZNVField = value
				Me.RaisePropertyChanged("P20_RMS_ULAZNV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
		Public Property P21_RMS_ULAZMARZAV() As Decimal
			Get
				Return Me.p21_RMS_ULAZMARZAVField
			End Get
			Set(ByVal value As Decimal)
				Me.p21_RMS_ULAZMARZAVField = value
				Me.RaisePropertyChanged("P21_RMS_ULAZMARZAV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
		Public Property P22_RMS_ULAZVPV() As Decimal
			Get
				Return Me.p22_RMS_ULAZVPVField
			End Get
			Set(ByVal value As Decimal)
				Me.p22_RMS_ULAZVPVField = value
				Me.RaisePropertyChanged("P22_RMS_ULAZVPV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
		Public Property P23_RMS_ULAZPOREZV() As Decimal
			Get
				Return Me.p23_RMS_ULAZPOREZVField
			End Get
			Set(ByVal value As Decimal)
				Me.p23_RMS_ULAZPOREZVField = value
				Me.RaisePropertyChanged("P23_RMS_ULAZPOREZV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=32)> _
		Public Property P24_RMS_ULAZMPV() As Decimal
			Get
				Return Me.p24_RMS_ULAZMPVField
			End Get
			Set(ByVal value As Decimal)
				Me.p24_RMS_ULAZMPVField = value
				Me.RaisePropertyChanged("P24_RMS_ULAZMPV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=33)> _
		Public Property P25_RMS_IZLAZNV() As Decimal
			Get
				Return Me.p25_RMS_IZLAZNVField
			End Get
			Set(ByVal value As Decimal)
				Me.p25_RMS_IZLAZNVField = value
				Me.RaisePropertyChanged("P25_RMS_IZLAZNV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=34)> _
		Public Property P26_RMS_IZLAZMARZAV() As Decimal
			Get
				Return Me.p26_RMS_IZLAZMARZAVField
			End Get
			Set(ByVal value As Decimal)
				Me.p26_RMS_IZLAZMARZAVField = value
				Me.RaisePropertyChanged("P26_RMS_IZLAZMARZAV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=35)> _
		Public Property P27_RMS_IZLAZVPV() As Decimal
			Get
				Return Me.p27_RMS_IZLAZVPVField
			End Get
			Set(ByVal value As Decimal)
				Me.p27_RMS_IZLAZVPVField = value
				Me.RaisePropertyChanged("P27_RMS_IZLAZVPV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=36)> _
		Public Property P28_RMS_IZLAZPOREZV() As Decimal
			Get
				Return Me.p28_RMS_IZLAZPOREZVField
			End Get
			Set(ByVal value As Decimal)
				Me.p28_RMS_IZLAZPOREZVField = value
				Me.RaisePropertyChanged("P28_RMS_IZLAZPOREZV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
		Public Property P29_RMS_IZLAZMPV() As Decimal
			Get
				Return Me.p29_RMS_IZLAZMPVField
			End Get
			Set(ByVal value As Decimal)
				Me.p29_RMS_IZLAZMPVField = value
				Me.RaisePropertyChanged("P29_RMS_IZLAZMPV")
			End Set
		End Property

		''' <summary>
		''' F29_CUSTOMSUMMPV takes Order 38, so the P30 to P40 properties that follow run from Order
		''' 39 to 49. The last Order is 49, which accounts for all fifty properties.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
		Public Property F29_CUSTOMSUMMPV() As Decimal
			Get
				Return Me.f29_CUSTOMSUMMPVField
			End Get
			Set(ByVal value As Decimal)
				Me.f29_CUSTOMSUMMPVField = value
				Me.RaisePropertyChanged("F29_CUSTOMSUMMPV")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=39)> _
		Public Property P30_RMS_SERBR() As String
			Get
				Return Me.p30_RMS_SERBRField
			End Get
			Set(ByVal value As String)
				Me.p30_RMS_SERBRField = value
				Me.RaisePropertyChanged("P30_RMS_SERBR")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
		Public Property P31_RMS_GARANCIJA() As String
			Get
				Return Me.p31_RMS_GARANCIJAField
			End Get
			Set(ByVal value As String)
				Me.p31_RMS_GARANCIJAField = value
				Me.RaisePropertyChanged("P31_RMS_GARANCIJA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=41)> _
		Public Property P32_RMS_ROK() As String
			Get
				Return Me.p32_RMS_ROKField
			End Get
			Set(ByVal value As String)
				Me.p32_RMS_ROKField = value
				Me.RaisePropertyChanged("P32_RMS_ROK")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=42)> _
		Public Property P33_RMS_DODATNIOPIS() As String
			Get
				Return Me.p33_RMS_DODATNIOPISField
			End Get
			Set(ByVal value As String)
				Me.p33_RMS_DODATNIOPISField = value
				Me.RaisePropertyChanged("P33_RMS_DODATNIOPIS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
		Public Property P34_RMS_POS_PRINTORDER() As Integer
			Get
				Return Me.p34_RMS_POS_PRINTORDERField
			End Get
			Set(ByVal value As Integer)
				Me.p34_RMS_POS_PRINTORDERField = value
				Me.RaisePropertyChanged("P34_RMS_POS_PRINTORDER")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=44)> _
		Public Property P35_RMS_POS_UDIOZAVODA() As Decimal
			Get
				Return Me.p35_RMS_POS_UDIOZAVODAField
			End Get
			Set(ByVal value As Decimal)
				Me.p35_RMS_POS_UDIOZAVODAField = value
				Me.RaisePropertyChanged("P35_RMS_POS_UDIOZAVODA")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=45)> _
		Public Property P36_RMS_POS_DOKTOR() As String
			Get
				Return Me.p36_RMS_POS_DOKTORField
			End Get
			Set(ByVal value As String)
				Me.p36_RMS_POS_DOKTORField = value
				Me.RaisePropertyChanged("P36_RMS_POS_DOKTOR")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=46)> _
		Public Property P37_RMS_STATUS() As Integer
			Get
				Return Me.p37_RMS_STATUSField
			End Get
			Set(ByVal value As Integer)
				Me.p37_RMS_STATUSField = value
				Me.RaisePropertyChanged("P37_RMS_STATUS")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=47)> _
		Public Property P38_RMS_OTACID() As Integer
			Get
				Return Me.p38_RMS_OTACIDField
			End Get
			Set(ByVal value As Integer)
				Me.p38_RMS_OTACIDField = value
				Me.RaisePropertyChanged("P38_RMS_OTACID")
			End Set
		End Property

		''' <summary>
		''' Order 48 is one of the two non-primitive value types in the contract, and it defaults to
		''' Guid.Empty when it is not set.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=48)> _
		Public Property P39_RMS_USERID() As System.Guid
			Get
				Return Me.p39_RMS_USERIDField
			End Get
			Set(ByVal value As System.Guid)
				Me.p39_RMS_USERIDField = value
				Me.RaisePropertyChanged("P39_RMS_USERID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=49)> _
		Public Property P40_RMS_DATUM_VRIJEME() As System.DateTime
			Get
				Return Me.p40_RMS_DATUM_VRIJEMEField
			End Get
			Set(ByVal value As System.DateTime)
				Me.p40_RMS_DATUM_VRIJEMEField = value
				Me.RaisePropertyChanged("P40_RMS_DATUM_VRIJEME")
			End Set
		End Property

		''' <summary>
		''' Listeners subscribe here. The sender passed is always the classRMSta instance whose
		''' property changed.
		''' </summary>
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Any property setter funnels through this method, and it is Protected so derived classes
		''' can raise the same notification. In VB, RaiseEvent does nothing when no handler is
		''' attached, so setting properties on an unbound object does not fail.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' The wrapped request message for saving one line. IsWrapped makes the body a single wrapper
	''' element named RobnoSnimiStaRequest, with the body members as children in Order sequence.
	''' Renaming the wrapper or reordering the members breaks compatibility with the service
	''' contract.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiStaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
	Public Class RobnoSnimiStaRequest

		''' <summary>
		''' Firma travels as a SOAP header, not in the body, so the service reads it separately from
		''' the line data.
		''' </summary>
		<System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")> _
		Public Firma As String

		''' <summary>
		''' The isNewSta flag is sent first in the body with Order 0, ahead of TipStavke, clSta and
		''' xDS.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
		Public isNewSta As Boolean

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
		Public TipStavke As Byte

		''' <summary>
		''' clSta is serialized with the XmlSerializer rules declared on classRMSta, so its element
		''' order comes from that class's Order values.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
		Public clSta As classRMSta

		''' <summary>
		''' The DataSet is sent alongside the line. A DataSet is serialized with its schema, so the
		''' message size grows with both its table structure and its row count.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
		Public xDS As System.Data.DataSet

		''' <summary>
		''' A parameterless constructor is required so the serializer can create the message before
		''' filling its members.
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' Copies each argument straight into the matching public field without checking it, so
		''' Nothing values for Firma, clSta or xDS pass through unchanged.
		''' </summary>
		Public Sub New(ByVal Firma As String, ByVal isNewSta As Boolean, ByVal TipStavke As Byte, ByVal clSta As classRMSta, ByVal xDS As System.Data.DataSet)
			MyBase.New()
			Me.Firma = Firma
			Me.isNewSta = isNewSta
			Me.TipStavke = TipStavke
			Me.clSta = clSta
			Me.xDS = xDS
		End Sub
	End Class

	''' <summary>
	''' The wrapped reply shared by both save operations, and it is what both CompletedEventArgs
	''' classes return. newID is read from the SOAP header while oldID and sOdgovor come from the
	''' body. Fields the reply does not supply keep their defaults of 0 and Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
	Public Class RobnoSnimiResponse

		''' <summary>
		''' newID is a header, unlike oldID, so code building or reading the reply must treat it
		''' separately from the two body members.
		''' </summary>
		<System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")> _
		Public newID As Integer

		''' <summary>
		''' Order 0 and 1 set the order of oldID and sOdgovor inside the wrapper element.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
		Public oldID As Integer

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
		Public sOdgovor As String

		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' Assigns the three values as given, with no checks, which makes it convenient for
		''' building a reply by hand in tests.
		''' </summary>
		Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
			MyBase.New()
			Me.newID = newID
			Me.oldID = oldID
			Me.sOdgovor = sOdgovor
		End Sub
	End Class

	''' <summary>
	''' The wrapped message for saving a line with the inventure variant. Its wrapper element is
	''' named RobnoSnimiStaInventure with no Request suffix. It repeats the five members of
	''' RobnoSnimiStaRequest in the same header and body order, then appends five Decimal members at
	''' Order 4 to 8.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiStaInventure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
	Public Class RobnoSnimiStaInventure

		<System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")> _
		Public Firma As String

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
		Public isNewSta As Boolean

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
		Public TipStavke As Byte

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
		Public clSta As classRMSta

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
		Public xDS As System.Data.DataSet

		''' <summary>
		''' The five Decimal members come after xDS in the body. They are value types, so each one
		''' is always sent and defaults to 0 when not set.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)> _
		Public DecSerBr As Decimal

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)> _
		Public DecGarancija As Decimal

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)> _
		Public DecDodatniOpis As Decimal

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)> _
		Public DecDoktor As Decimal

		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)> _
		Public DecRok As Decimal

		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' The ten arguments follow the body order after the header Firma. Swapping two Decimal
		''' arguments compiles without error but sends the values in the wrong elements.
		''' </summary>
		Public Sub New(ByVal Firma As String, ByVal isNewSta As Boolean, ByVal TipStavke As Byte, ByVal clSta As classRMSta, ByVal xDS As System.Data.DataSet, ByVal DecSerBr As Decimal, ByVal DecGarancija As Decimal, ByVal DecDodatniOpis As Decimal, ByVal DecDoktor As Decimal, ByVal DecRok As Decimal)
			MyBase.New()
			Me.Firma = Firma
			Me.isNewSta = isNewSta
			Me.TipStavke = TipStavke
			Me.clSta = clSta
			Me.xDS = xDS
			Me.DecSerBr = DecSerBr
			Me.DecGarancija = DecGarancija
			Me.DecDodatniOpis = DecDodatniOpis
			Me.DecDoktor = DecDoktor
			Me.DecRok = DecRok
		End Sub
	End Class

	''' <summary>
	''' Completion arguments for the asynchronous save of a line. The caller builds it from the raw
	''' results array plus the error, cancellation flag and user state, and consumers read the
	''' response through Result.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
	 System.Diagnostics.DebuggerStepThroughAttribute()> _
	Public Class SaveStaCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs

		''' <summary>
		''' Holds the raw output array from the completed call. Only element 0 is read.
		''' </summary>
		Private results() As Object

		''' <summary>
		''' The exception, cancelled flag and user state go to AsyncCompletedEventArgs, which
		''' provides Error, Cancelled and UserState and the check used by Result.
		''' </summary>
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub

		''' <summary>
		''' Reading Result is the only way to get the response, and it enforces that the operation
		''' actually succeeded.
		''' </summary>
		Public ReadOnly Property Result() As RobnoSnimiResponse
			Get
				' If Error is set, this throws a TargetInvocationException that wraps it, and if
				' Cancelled is true it throws an InvalidOperationException. A failed or cancelled
				' call therefore never reaches the array access below.
				Me.RaiseExceptionIfNecessary()
				' Casts the first result to RobnoSnimiResponse. A Nothing element gives Nothing,
				' while a Nothing or empty array, or an element of another type, throws instead.
				Return CType(Me.results(0), RobnoSnimiResponse)
			End Get
		End Property
	End Class

	''' <summary>
	''' The completion arguments for the inventure save. It works the same way as
	''' SaveStaCompletedEventArgs and also returns a RobnoSnimiResponse.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
	 System.Diagnostics.DebuggerStepThroughAttribute()> _
	Public Class SaveStaInvCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs

		Private results() As Object

		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub

		''' <summary>
		''' Result checks Error and Cancelled before casting results(0), exactly as in
		''' SaveStaCompletedEventArgs, so callers must handle those exceptions when reading it.
		''' </summary>
		Public ReadOnly Property Result() As RobnoSnimiResponse
			Get
				Me.RaiseExceptionIfNecessary()
				Return CType(Me.results(0), RobnoSnimiResponse)
			End Get
		End Property
	End Class
End Namespace
