' Carries one record of twenty-two data members across a serialization boundary, with
' DataContractSerializer reading and writing each one through its public property under the
' contract name and XML namespace declared on the class. Every setter stores a value only when it
' differs from the current one, then calls RaisePropertyChanged, which fires PropertyChanged so
' bound views or other observers can refresh. Elements in incoming XML that match no property are
' kept in ExtensionData and written back out when the object is serialized again. Because the
' class is also marked Serializable, formatters that save private fields work on the backing
' fields directly, and OptionalField lets older payloads that lack a field still load.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace CloudHotel
    
    ''' <summary>
    ''' DataContractSerializer matches the root element against the Name and Namespace given here,
    ''' so changing either one breaks exchange with any peer still using the old pair.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="clsZurnal", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class clsZurnal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements from received XML that match no DataMember, so a round trip keeps them.
        ''' NonSerialized keeps this field out of field-based formatters, so only the data contract
        ''' path preserves it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField applies to field-based formatters: a stream that lacks this field still
        ''' deserializes and leaves the field at its type default. The same attribute on every
        ''' backing field below lets payloads from other shapes of this class load.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private P01_Z_IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private P02_Z_ObjekatIDField As Integer
        
        ''' <summary>
        ''' An unset Date member holds Date.MinValue, which is also what gets serialized if no
        ''' caller assigns it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private P03_Z_DATUMField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P04_Z_POSS_IDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P05_Z_SIFRAField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P06_Z_KOLField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P07_Z_CIJENAField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P08_Z_TARIFAField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P09_Z_POPUSTPOSField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P10_Z_DUGUJEField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P11_Z_POTRAZUJEField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P12_Z_OPISField As String

        ''' <summary>
        ''' The three Short members only hold values from -32768 to 32767, so callers converting
        ''' from Integer under Option Strict must narrow explicitly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P13_Z_SOURCEField As Short

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P14_Z_SKLADISTEField As Short

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P15_Z_KNJIZENOField As Short

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P16_Z_VNField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P17_Z_NALOGField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P18_Z_DATNALOGField As Date

        ''' <summary>
        ''' Defaults to Guid.Empty until assigned, and that empty value is serialized like any
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P19_Z_USERIDField As System.Guid

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P20_Z_NP_IDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P22_Z_RMZ_IDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private P23_Z_RMS_IDField As Integer
        
        ''' <summary>
        ''' Assigning this property raises no PropertyChanged, unlike the data members. The
        ''' serializer sets it during deserialization and reads it back when writing.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order is set on any DataMember, so DataContractSerializer writes members in
        ''' alphabetical order of their names. The zero-padded P01…P23 prefixes make that order
        ''' follow the numbering, and renaming a property can move it in the XML sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property P01_Z_ID() As Integer
            Get
                Return Me.P01_Z_IDField
            End Get
            Set
                ' Equals on the value type compares by value, so assigning the value already held
                ' is a no-op and fires no event. This keeps two-way bindings from looping on their
                ' own writes.
                If (Me.P01_Z_IDField.Equals(value) <> True) Then
                    Me.P01_Z_IDField = value
                    Me.RaisePropertyChanged("P01_Z_ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property P02_Z_ObjekatID() As Integer
            Get
                Return Me.P02_Z_ObjekatIDField
            End Get
            Set
                If (Me.P02_Z_ObjekatIDField.Equals(value) <> True) Then
                    Me.P02_Z_ObjekatIDField = value
                    Me.RaisePropertyChanged("P02_Z_ObjekatID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property P03_Z_DATUM() As Date
            Get
                Return Me.P03_Z_DATUMField
            End Get
            Set
                ' Date.Equals compares ticks only, so changing only Kind (for example, from Local
                ' to Utc with the same ticks) is treated as no change, leaves the stored Kind as
                ' it was, and raises nothing.
                If (Me.P03_Z_DATUMField.Equals(value) <> True) Then
                    Me.P03_Z_DATUMField = value
                    Me.RaisePropertyChanged("P03_Z_DATUM")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P04_Z_POSS_ID() As Integer
            Get
                Return Me.P04_Z_POSS_IDField
            End Get
            Set
                If (Me.P04_Z_POSS_IDField.Equals(value) <> True) Then
                    Me.P04_Z_POSS_IDField = value
                    Me.RaisePropertyChanged("P04_Z_POSS_ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P05_Z_SIFRA() As String
            Get
                Return Me.P05_Z_SIFRAField
            End Get
            Set
                ' Strings are compared by reference, not by content. A different instance holding
                ' the same text, for example "A" built at runtime while the field holds a literal
                ' "A", is stored and raises an event. Assigning Nothing when the field is already
                ' Nothing does neither.
                If (Object.ReferenceEquals(Me.P05_Z_SIFRAField, value) <> True) Then
                    Me.P05_Z_SIFRAField = value
                    Me.RaisePropertyChanged("P05_Z_SIFRA")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P06_Z_KOL() As Decimal
            Get
                Return Me.P06_Z_KOLField
            End Get
            Set
                ' Decimal.Equals ignores scale, so changing 1.0D to 1.00D counts as equal: the old
                ' value with its scale is kept and no event fires.
                If (Me.P06_Z_KOLField.Equals(value) <> True) Then
                    Me.P06_Z_KOLField = value
                    Me.RaisePropertyChanged("P06_Z_KOL")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P07_Z_CIJENA() As Decimal
            Get
                Return Me.P07_Z_CIJENAField
            End Get
            Set
                If (Me.P07_Z_CIJENAField.Equals(value) <> True) Then
                    Me.P07_Z_CIJENAField = value
                    Me.RaisePropertyChanged("P07_Z_CIJENA")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P08_Z_TARIFA() As String
            Get
                Return Me.P08_Z_TARIFAField
            End Get
            Set
                If (Object.ReferenceEquals(Me.P08_Z_TARIFAField, value) <> True) Then
                    Me.P08_Z_TARIFAField = value
                    Me.RaisePropertyChanged("P08_Z_TARIFA")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P09_Z_POPUSTPOS() As Decimal
            Get
                Return Me.P09_Z_POPUSTPOSField
            End Get
            Set
                If (Me.P09_Z_POPUSTPOSField.Equals(value) <> True) Then
                    Me.P09_Z_POPUSTPOSField = value
                    Me.RaisePropertyChanged("P09_Z_POPUSTPOS")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P10_Z_DUGUJE() As Decimal
            Get
                Return Me.P10_Z_DUGUJEField
            End Get
            Set
                If (Me.P10_Z_DUGUJEField.Equals(value) <> True) Then
                    Me.P10_Z_DUGUJEField = value
                    Me.RaisePropertyChanged("P10_Z_DUGUJE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P11_Z_POTRAZUJE() As Decimal
            Get
                Return Me.P11_Z_POTRAZUJEField
            End Get
            Set
                If (Me.P11_Z_POTRAZUJEField.Equals(value) <> True) Then
                    Me.P11_Z_POTRAZUJEField = value
                    Me.RaisePropertyChanged("P11_Z_POTRAZUJE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P12_Z_OPIS() As String
            Get
                Return Me.P12_Z_OPISField
            End Get
            Set
                ' Any string is accepted, including Nothing and empty text, with no trimming or
                ' length check before it is stored.
                If (Object.ReferenceEquals(Me.P12_Z_OPISField, value) <> True) Then
                    Me.P12_Z_OPISField = value
                    Me.RaisePropertyChanged("P12_Z_OPIS")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P13_Z_SOURCE() As Short
            Get
                Return Me.P13_Z_SOURCEField
            End Get
            Set
                ' Short.Equals(Short) compares values directly, so a caller passing an
                ' already-narrowed Integer such as CShort(5) over a stored 5 triggers nothing.
                If (Me.P13_Z_SOURCEField.Equals(value) <> True) Then
                    Me.P13_Z_SOURCEField = value
                    Me.RaisePropertyChanged("P13_Z_SOURCE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P14_Z_SKLADISTE() As Short
            Get
                Return Me.P14_Z_SKLADISTEField
            End Get
            Set
                If (Me.P14_Z_SKLADISTEField.Equals(value) <> True) Then
                    Me.P14_Z_SKLADISTEField = value
                    Me.RaisePropertyChanged("P14_Z_SKLADISTE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P15_Z_KNJIZENO() As Short
            Get
                Return Me.P15_Z_KNJIZENOField
            End Get
            Set
                If (Me.P15_Z_KNJIZENOField.Equals(value) <> True) Then
                    Me.P15_Z_KNJIZENOField = value
                    Me.RaisePropertyChanged("P15_Z_KNJIZENO")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P16_Z_VN() As String
            Get
                Return Me.P16_Z_VNField
            End Get
            Set
                If (Object.ReferenceEquals(Me.P16_Z_VNField, value) <> True) Then
                    Me.P16_Z_VNField = value
                    Me.RaisePropertyChanged("P16_Z_VN")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P17_Z_NALOG() As String
            Get
                Return Me.P17_Z_NALOGField
            End Get
            Set
                If (Object.ReferenceEquals(Me.P17_Z_NALOGField, value) <> True) Then
                    Me.P17_Z_NALOGField = value
                    Me.RaisePropertyChanged("P17_Z_NALOG")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P18_Z_DATNALOG() As Date
            Get
                Return Me.P18_Z_DATNALOGField
            End Get
            Set
                If (Me.P18_Z_DATNALOGField.Equals(value) <> True) Then
                    Me.P18_Z_DATNALOGField = value
                    Me.RaisePropertyChanged("P18_Z_DATNALOG")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P19_Z_USERID() As System.Guid
            Get
                Return Me.P19_Z_USERIDField
            End Get
            Set
                ' Guid equality compares all 16 bytes, so only a different identifier counts as a
                ' change.
                If (Me.P19_Z_USERIDField.Equals(value) <> True) Then
                    Me.P19_Z_USERIDField = value
                    Me.RaisePropertyChanged("P19_Z_USERID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P20_Z_NP_ID() As Integer
            Get
                Return Me.P20_Z_NP_IDField
            End Get
            Set
                ' The string passed to RaisePropertyChanged must match the property name exactly.
                ' Otherwise, bindings listening for this property never refresh.
                If (Me.P20_Z_NP_IDField.Equals(value) <> True) Then
                    Me.P20_Z_NP_IDField = value
                    Me.RaisePropertyChanged("P20_Z_NP_ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P22_Z_RMZ_ID() As Integer
            Get
                Return Me.P22_Z_RMZ_IDField
            End Get
            Set
                ' Follows the same pattern as the other Integer members: the field changes and the
                ' event fires only on a different value.
                If (Me.P22_Z_RMZ_IDField.Equals(value) <> True) Then
                    Me.P22_Z_RMZ_IDField = value
                    Me.RaisePropertyChanged("P22_Z_RMZ_ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property P23_Z_RMS_ID() As Integer
            Get
                Return Me.P23_Z_RMS_IDField
            End Get
            Set
                ' An unset Integer member is 0, so setting it to 0 on a fresh instance fires no
                ' event.
                If (Me.P23_Z_RMS_IDField.Equals(value) <> True) Then
                    Me.P23_Z_RMS_IDField = value
                    Me.RaisePropertyChanged("P23_Z_RMS_ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised once per actual change by each setter, with the property name in the event
        ''' arguments. Assigning ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can report their own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call on
            ' a fresh or just-deserialized instance with no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
