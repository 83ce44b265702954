' Holds one record of 39 values as a data class that XmlSerializer maps to and from XML. Each
' private field backs one public property. The getter returns the field, and the setter stores the
' value and then calls RaisePropertyChanged with the property's name, so bound controls and other
' listeners hear of every assignment. The XmlElement Order values 0 through 38 fix the element
' sequence used for writing and reading. The P-prefixed and F-prefixed properties are handled the
' same way: nothing here derives one value from another or validates any value.
Namespace CloudRMSCH
    
    ''' <summary>
    ''' Serializable marks the fields for runtime serialization. XmlType sets the XML namespace for
    ''' this type, and that namespace must match the one the other side of the exchange uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class classSCHZag
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type fields such as this Integer start at 0. A record whose value was never set
        ''' still serializes an element holding 0; the element is not omitted.
        ''' </summary>
        Private p01_RMZ_IDField As Integer
        
        Private p02_RMZ_SKLADISTEField As Short
        
        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves a Nothing string out of the output
        ''' entirely, so the receiver sees a missing element rather than an empty one.
        ''' </summary>
        Private f02_SKL_NAZIVField As String
        
        Private p08_RMZ_OBRJEDField As String
        
        Private f08_OBRJEDNAZIVField As String
        
        Private p09_RMZ_VDField As Short
        
        Private p10_RMZ_PodVDField As String
        
        Private p12_RMZ_NAPOMENAField As String
        
        Private p13_RMZ_PARTNERField As String
        
        Private f13_PARTNERNAZIVField As String
        
        Private p14_RMZ_KONTOPARField As String
        
        Private f14_KONTOPARNAZIVField As String
        
        Private p15_RMZ_PRIMALACField As String
        
        Private f15_PRIMALACNAZIVField As String
        
        Private p16_RMZ_PRIMALACOPISField As String
        
        Private p17_RMZ_DPODANIField As Integer
        
        ''' <summary>
        ''' Decimal keeps exact base-10 digits, so a value such as 12.35 round-trips through XML
        ''' without binary floating-point drift.
        ''' </summary>
        Private p19_RMZ_STATVRIJEDNOSTField As Decimal
        
        Private p23_RMZ_PDVKNJIGAField As Short
        
        Private p24_RMZ_DOKPRATECIField As String
        
        ''' <summary>
        ''' An unset Date field holds DateTime.MinValue, and that value is still written.
        ''' XmlSerializer writes the time-zone part according to the value's Kind: an offset for
        ''' Local, Z for Utc, and nothing for Unspecified.
        ''' </summary>
        Private p25_RMZ_DATDOKPRATECIField As Date
        
        Private p33_RMZ_POS_SIFRAOSIGURANJAField As String
        
        Private p36_RMZ_REAL_UGOVORIDField As Integer
        
        Private p40_RMZ_VALUTAField As String
        
        ''' <summary>
        ''' Typed as System.Guid, so incoming XML for this element must parse as a GUID or
        ''' deserialization fails.
        ''' </summary>
        Private p41_RMZ_USERIDField As System.Guid
        
        Private p42_RMZ_ISPORUKA_NACINField As Short
        
        Private p43_RMZ_ISPORUKA_STATUSField As Short
        
        Private p44_RMZ_ISPORUKA_BESPLATNAField As Boolean
        
        Private p45_RMZ_ISPORUKA_BROJField As Integer
        
        Private f42_ISPORUKANACINField As String
        
        Private f43_ISPORUKASTATUSField As String
        
        Private f44_P_TIPPARTNERAField As String
        
        Private p47_RMZ_VOZACField As String
        
        Private p48_RMZ_NARUDZBAField As String
        
        Private p49_RMZ_DATNARUDZBEField As Date
        
        ''' <summary>
        ''' Byte only holds 0 to 255, and XmlSerializer maps it to xs:unsignedByte.
        ''' </summary>
        Private p50_RMZ_AKTIVNOField As Byte
        
        Private p51_RMZ_OPISField As String
        
        Private p52_RMZ_VRIJEMEField As Date
        
        Private p53_RMZ_POCETNI_DATUMField As Date
        
        ''' <summary>
        ''' Unlike P41_RMZ_USERID, this value is a plain String, and nothing in the class checks its
        ''' format.
        ''' </summary>
        Private p54_RMZ_SCH_GUIDField As String
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires Order on every element member,
        ''' so any new property needs one too. Order gives the position, not the digits in the name.
        ''' For example, P08_RMZ_OBRJED is element 3, after F02_SKL_NAZIV at 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property P01_RMZ_ID() As Integer
            Get
                Return Me.p01_RMZ_IDField
            End Get
            Set
                Me.p01_RMZ_IDField = value
                ' Notifies after the store, so a handler that reads P01_RMZ_ID sees the new value.
                ' It fires on every set, even when the value is unchanged, because no equality
                ' check is made.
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
                ' The string passed must equal the property name exactly. If the property is
                ' renamed without updating this literal, bindings wait for a name that never
                ' arrives.
                Me.RaisePropertyChanged("P02_RMZ_SKLADISTE")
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
        
        ''' <summary>
        ''' Gaps in the name numbers, such as P02 followed by P08, do not appear in Order, which
        ''' continues without gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property P08_RMZ_OBRJED() As String
            Get
                Return Me.p08_RMZ_OBRJEDField
            End Get
            Set
                Me.p08_RMZ_OBRJEDField = value
                Me.RaisePropertyChanged("P08_RMZ_OBRJED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property F08_OBRJEDNAZIV() As String
            Get
                Return Me.f08_OBRJEDNAZIVField
            End Get
            Set
                Me.f08_OBRJEDNAZIVField = value
                Me.RaisePropertyChanged("F08_OBRJEDNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property P09_RMZ_VD() As Short
            Get
                Return Me.p09_RMZ_VDField
            End Get
            Set
                Me.p09_RMZ_VDField = value
                Me.RaisePropertyChanged("P09_RMZ_VD")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the XML element name is the property name itself, including
        ''' its mixed case. XML names are case-sensitive, so a differently cased element would not
        ''' bind here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property P10_RMZ_PodVD() As String
            Get
                Return Me.p10_RMZ_PodVDField
            End Get
            Set
                Me.p10_RMZ_PodVDField = value
                Me.RaisePropertyChanged("P10_RMZ_PodVD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property P12_RMZ_NAPOMENA() As String
            Get
                Return Me.p12_RMZ_NAPOMENAField
            End Get
            Set
                Me.p12_RMZ_NAPOMENAField = value
                Me.RaisePropertyChanged("P12_RMZ_NAPOMENA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property P13_RMZ_PARTNER() As String
            Get
                Return Me.p13_RMZ_PARTNERField
            End Get
            Set
                Me.p13_RMZ_PARTNERField = value
                Me.RaisePropertyChanged("P13_RMZ_PARTNER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property F13_PARTNERNAZIV() As String
            Get
                Return Me.f13_PARTNERNAZIVField
            End Get
            Set
                Me.f13_PARTNERNAZIVField = value
                Me.RaisePropertyChanged("F13_PARTNERNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property P14_RMZ_KONTOPAR() As String
            Get
                Return Me.p14_RMZ_KONTOPARField
            End Get
            Set
                Me.p14_RMZ_KONTOPARField = value
                Me.RaisePropertyChanged("P14_RMZ_KONTOPAR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property F14_KONTOPARNAZIV() As String
            Get
                Return Me.f14_KONTOPARNAZIVField
            End Get
            Set
                Me.f14_KONTOPARNAZIVField = value
                Me.RaisePropertyChanged("F14_KONTOPARNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property P15_RMZ_PRIMALAC() As String
            Get
                Return Me.p15_RMZ_PRIMALACField
            End Get
            Set
                Me.p15_RMZ_PRIMALACField = value
                Me.RaisePropertyChanged("P15_RMZ_PRIMALAC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property F15_PRIMALACNAZIV() As String
            Get
                Return Me.f15_PRIMALACNAZIVField
            End Get
            Set
                Me.f15_PRIMALACNAZIVField = value
                Me.RaisePropertyChanged("F15_PRIMALACNAZIV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property P16_RMZ_PRIMALACOPIS() As String
            Get
                Return Me.p16_RMZ_PRIMALACOPISField
            End Get
            Set
                Me.p16_RMZ_PRIMALACOPISField = value
                Me.RaisePropertyChanged("P16_RMZ_PRIMALACOPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property P17_RMZ_DPODANI() As Integer
            Get
                Return Me.p17_RMZ_DPODANIField
            End Get
            Set
                Me.p17_RMZ_DPODANIField = value
                Me.RaisePropertyChanged("P17_RMZ_DPODANI")
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal values serialize in invariant culture with a dot as the separator, whatever the
        ''' machine's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property P19_RMZ_STATVRIJEDNOST() As Decimal
            Get
                Return Me.p19_RMZ_STATVRIJEDNOSTField
            End Get
            Set
                Me.p19_RMZ_STATVRIJEDNOSTField = value
                Me.RaisePropertyChanged("P19_RMZ_STATVRIJEDNOST")
            End Set
        End Property
        
        ''' <summary>
        ''' Short limits this to -32768 to 32767. A larger number in incoming XML makes
        ''' deserialization throw rather than wrap.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property P23_RMZ_PDVKNJIGA() As Short
            Get
                Return Me.p23_RMZ_PDVKNJIGAField
            End Get
            Set
                Me.p23_RMZ_PDVKNJIGAField = value
                Me.RaisePropertyChanged("P23_RMZ_PDVKNJIGA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property P24_RMZ_DOKPRATECI() As String
            Get
                Return Me.p24_RMZ_DOKPRATECIField
            End Get
            Set
                Me.p24_RMZ_DOKPRATECIField = value
                Me.RaisePropertyChanged("P24_RMZ_DOKPRATECI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property P25_RMZ_DATDOKPRATECI() As Date
            Get
                Return Me.p25_RMZ_DATDOKPRATECIField
            End Get
            Set
                Me.p25_RMZ_DATDOKPRATECIField = value
                Me.RaisePropertyChanged("P25_RMZ_DATDOKPRATECI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property P33_RMZ_POS_SIFRAOSIGURANJA() As String
            Get
                Return Me.p33_RMZ_POS_SIFRAOSIGURANJAField
            End Get
            Set
                Me.p33_RMZ_POS_SIFRAOSIGURANJAField = value
                Me.RaisePropertyChanged("P33_RMZ_POS_SIFRAOSIGURANJA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property P36_RMZ_REAL_UGOVORID() As Integer
            Get
                Return Me.p36_RMZ_REAL_UGOVORIDField
            End Get
            Set
                Me.p36_RMZ_REAL_UGOVORIDField = value
                Me.RaisePropertyChanged("P36_RMZ_REAL_UGOVORID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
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
        ''' An unset value here is still written, because Guid is a value type and has no null to
        ''' omit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property P41_RMZ_USERID() As System.Guid
            Get
                Return Me.p41_RMZ_USERIDField
            End Get
            Set
                Me.p41_RMZ_USERIDField = value
                Me.RaisePropertyChanged("P41_RMZ_USERID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property P42_RMZ_ISPORUKA_NACIN() As Short
            Get
                Return Me.p42_RMZ_ISPORUKA_NACINField
            End Get
            Set
                Me.p42_RMZ_ISPORUKA_NACINField = value
                Me.RaisePropertyChanged("P42_RMZ_ISPORUKA_NACIN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property P43_RMZ_ISPORUKA_STATUS() As Short
            Get
                Return Me.p43_RMZ_ISPORUKA_STATUSField
            End Get
            Set
                Me.p43_RMZ_ISPORUKA_STATUSField = value
                Me.RaisePropertyChanged("P43_RMZ_ISPORUKA_STATUS")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean is written as true or false. A flag that was never set is sent as false and is
        ''' not omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property P44_RMZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Return Me.p44_RMZ_ISPORUKA_BESPLATNAField
            End Get
            Set
                Me.p44_RMZ_ISPORUKA_BESPLATNAField = value
                Me.RaisePropertyChanged("P44_RMZ_ISPORUKA_BESPLATNA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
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
        ''' F42_ISPORUKANACIN at Order 28 is a String element separate from the Short
        ''' P42_RMZ_ISPORUKA_NACIN at Order 24. Setting one never changes the other.
        ''' </summary>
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
        Public Property F44_P_TIPPARTNERA() As String
            Get
                Return Me.f44_P_TIPPARTNERAField
            End Get
            Set
                Me.f44_P_TIPPARTNERAField = value
                Me.RaisePropertyChanged("F44_P_TIPPARTNERA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property P47_RMZ_VOZAC() As String
            Get
                Return Me.p47_RMZ_VOZACField
            End Get
            Set
                Me.p47_RMZ_VOZACField = value
                Me.RaisePropertyChanged("P47_RMZ_VOZAC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property P48_RMZ_NARUDZBA() As String
            Get
                Return Me.p48_RMZ_NARUDZBAField
            End Get
            Set
                Me.p48_RMZ_NARUDZBAField = value
                Me.RaisePropertyChanged("P48_RMZ_NARUDZBA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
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
        ''' Setting a value outside 0 to 255 from code fails in the caller's conversion before this
        ''' setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property P50_RMZ_AKTIVNO() As Byte
            Get
                Return Me.p50_RMZ_AKTIVNOField
            End Get
            Set
                Me.p50_RMZ_AKTIVNOField = value
                Me.RaisePropertyChanged("P50_RMZ_AKTIVNO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property P51_RMZ_OPIS() As String
            Get
                Return Me.p51_RMZ_OPISField
            End Get
            Set
                Me.p51_RMZ_OPISField = value
                Me.RaisePropertyChanged("P51_RMZ_OPIS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property P52_RMZ_VRIJEME() As Date
            Get
                Return Me.p52_RMZ_VRIJEMEField
            End Get
            Set
                Me.p52_RMZ_VRIJEMEField = value
                Me.RaisePropertyChanged("P52_RMZ_VRIJEME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property P53_RMZ_POCETNI_DATUM() As Date
            Get
                Return Me.p53_RMZ_POCETNI_DATUMField
            End Get
            Set
                Me.p53_RMZ_POCETNI_DATUMField = value
                Me.RaisePropertyChanged("P53_RMZ_POCETNI_DATUM")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, at Order 38. A new property appended after it would take Order 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property P54_RMZ_SCH_GUID() As String
            Get
                Return Me.p54_RMZ_SCH_GUIDField
            End Get
            Set
                Me.p54_RMZ_SCH_GUIDField = value
                ' Each setter raises its own event, so assigning all 39 properties on an object
                ' that already has a listener produces 39 separate PropertyChanged notifications.
                Me.RaisePropertyChanged("P54_RMZ_SCH_GUID")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so that binding code working only through
        ''' INotifyPropertyChanged can subscribe to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The backing delegate is copied to a local before the check. If another thread
            ' removes the last handler between the check and the call, the invocation still uses
            ' the copied delegate instead of Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread before the setter returns. An
                ' exception thrown by a handler propagates out of the property assignment.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
