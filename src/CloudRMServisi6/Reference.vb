' Declares the data and message contracts and the WCF client proxy for a remote service, and
' routes every call through ClientBase.Channel. For order entry, a caller fills
' ICloudRMServisi6NarZaglavlja headers, each holding an svestavke array of
' ICloudRMServisi6NarStavke lines, and passes the array to Narudzbe_UF_PelroTro. The two CD_
' operations also have convenience overloads. They pack plain arguments into a CjenReq or
' CjenDobavReq, call the message-contract member through the interface, and unpack the response
' header and body into a return value and a ByRef string. The data-contract classes raise
' PropertyChanged from their setters and keep XML elements they do not declare in ExtensionData.
Namespace CloudRMServisi6
    
    ''' <summary>
    ''' Header of one order, passed as an array to Narudzbe_UF_PelroTro. The service matches the
    ''' contract Name "ICloudRMServisi6.NarZaglavlja" and its namespace, not the class name. The
    ''' class may be renamed, but these attribute values must stay as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ICloudRMServisi6.NarZaglavlja", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class ICloudRMServisi6NarZaglavlja
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of [Serializable] runtime serialization.
        ''' DataContractSerializer fills it through the ExtensionData property with elements this
        ''' contract does not declare, so they are written back when the same object is sent again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on each field lets the [Serializable] formatters read a stream that lacks
        ''' the field without throwing. The field then keeps its default: Nothing for String, 0 for
        ''' Integer and Date.MinValue for Date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dokumentField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset date is never Nothing; it stays Date.MinValue (year 1)
        ''' and is serialized with that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private datumdokField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private kupacField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private primalacField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private skladisteField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private obrjedField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private vdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private napomenaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oznakaField As String
        
        ''' <summary>
        ''' Like datumdokField, an unset dpo is sent as Date.MinValue rather than being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dpoField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private npField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private narudzbakupcaField As String
        
        ''' <summary>
        ''' DataContractSerializer writes Nothing as a nil element and a zero-length array as an
        ''' empty element, so the service can tell "no lines" apart from "lines not given".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private svestavkeField() As Global.LineWin.CloudRMServisi6.ICloudRMServisi6NarStavke
        
        ''' <summary>
        ''' Unlike the data members, this setter stores the value without raising PropertyChanged.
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
        ''' dokument has no Order, so it is written before all ordered members, and the rest follow
        ''' by Order 1 to 12. The service reads elements in that sequence, so changing an Order
        ''' changes the wire layout.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dokument() As String
            Get
                Return Me.dokumentField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a new string with
                ' the same text still stores it and raises PropertyChanged; assigning the same
                ' instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.dokumentField, value) <> true) Then
                    Me.dokumentField = value
                    Me.RaisePropertyChanged("dokument")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property datumdok() As Date
            Get
                Return Me.datumdokField
            End Get
            Set
                ' DateTime.Equals compares ticks only, so a value equal in ticks but differing in
                ' Kind counts as unchanged. In that case neither the stored value nor its Kind is
                ' replaced, and no event fires.
                If (Me.datumdokField.Equals(value) <> true) Then
                    Me.datumdokField = value
                    Me.RaisePropertyChanged("datumdok")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property kupac() As String
            Get
                Return Me.kupacField
            End Get
            Set
                If (Object.ReferenceEquals(Me.kupacField, value) <> true) Then
                    Me.kupacField = value
                    Me.RaisePropertyChanged("kupac")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property primalac() As String
            Get
                Return Me.primalacField
            End Get
            Set
                If (Object.ReferenceEquals(Me.primalacField, value) <> true) Then
                    Me.primalacField = value
                    Me.RaisePropertyChanged("primalac")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property skladiste() As Integer
            Get
                Return Me.skladisteField
            End Get
            Set
                ' Integer uses value equality: setting 5 when the field already holds 5 raises
                ' nothing, while changing 0 to 5 stores it and raises "skladiste".
                If (Me.skladisteField.Equals(value) <> true) Then
                    Me.skladisteField = value
                    Me.RaisePropertyChanged("skladiste")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property obrjed() As String
            Get
                Return Me.obrjedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.obrjedField, value) <> true) Then
                    Me.obrjedField = value
                    Me.RaisePropertyChanged("obrjed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property vd() As Integer
            Get
                Return Me.vdField
            End Get
            Set
                If (Me.vdField.Equals(value) <> true) Then
                    Me.vdField = value
                    Me.RaisePropertyChanged("vd")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property napomena() As String
            Get
                Return Me.napomenaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.napomenaField, value) <> true) Then
                    Me.napomenaField = value
                    Me.RaisePropertyChanged("napomena")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property oznaka() As String
            Get
                Return Me.oznakaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.oznakaField, value) <> true) Then
                    Me.oznakaField = value
                    Me.RaisePropertyChanged("oznaka")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property dpo() As Date
            Get
                Return Me.dpoField
            End Get
            Set
                If (Me.dpoField.Equals(value) <> true) Then
                    Me.dpoField = value
                    Me.RaisePropertyChanged("dpo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property np() As Integer
            Get
                Return Me.npField
            End Get
            Set
                If (Me.npField.Equals(value) <> true) Then
                    Me.npField = value
                    Me.RaisePropertyChanged("np")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property narudzbakupca() As String
            Get
                Return Me.narudzbakupcaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.narudzbakupcaField, value) <> true) Then
                    Me.narudzbakupcaField = value
                    Me.RaisePropertyChanged("narudzbakupca")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The array is compared by reference, so changing elements inside the current array raises
        ''' no event; only assigning a different array (or Nothing) does.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property svestavke() As Global.LineWin.CloudRMServisi6.ICloudRMServisi6NarStavke()
            Get
                Return Me.svestavkeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.svestavkeField, value) <> true) Then
                    Me.svestavkeField = value
                    Me.RaisePropertyChanged("svestavke")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' The name passed must match the property name exactly for bound listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One order line, carried inside NarZaglavlja.svestavke. It is serialized under the contract
    ''' name and namespace in its attribute, and those values, not the class name, are what the
    ''' service matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ICloudRMServisi6.NarStavke", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class ICloudRMServisi6NarStavke
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements from a received line so that they survive a round trip, as in the
        ''' header class.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private sifraField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private unesenibarkodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private kolicinaField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private vpcField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mpcField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private porezposField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popust1Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popust2Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popust3Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popust4Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popustposField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private popustopisField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' sifra and unesenibarkod both lack Order, so they are written first and, sharing the
        ''' default order, sorted alphabetically: sifra, then unesenibarkod. Ordered members then
        ''' start at 2; no member uses Order 1, which is harmless because Order only sorts.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property sifra() As String
            Get
                Return Me.sifraField
            End Get
            Set
                If (Object.ReferenceEquals(Me.sifraField, value) <> true) Then
                    Me.sifraField = value
                    Me.RaisePropertyChanged("sifra")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property unesenibarkod() As String
            Get
                Return Me.unesenibarkodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.unesenibarkodField, value) <> true) Then
                    Me.unesenibarkodField = value
                    Me.RaisePropertyChanged("unesenibarkod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property kolicina() As Double
            Get
                Return Me.kolicinaField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0. Assigning NaN
                ' twice raises one event, and switching 0.0 to -0.0 raises none and keeps the old
                ' sign.
                If (Me.kolicinaField.Equals(value) <> true) Then
                    Me.kolicinaField = value
                    Me.RaisePropertyChanged("kolicina")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property vpc() As Double
            Get
                Return Me.vpcField
            End Get
            Set
                If (Me.vpcField.Equals(value) <> true) Then
                    Me.vpcField = value
                    Me.RaisePropertyChanged("vpc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property mpc() As Double
            Get
                Return Me.mpcField
            End Get
            Set
                If (Me.mpcField.Equals(value) <> true) Then
                    Me.mpcField = value
                    Me.RaisePropertyChanged("mpc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property porezpos() As Double
            Get
                Return Me.porezposField
            End Get
            Set
                If (Me.porezposField.Equals(value) <> true) Then
                    Me.porezposField = value
                    Me.RaisePropertyChanged("porezpos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property popust1() As Double
            Get
                Return Me.popust1Field
            End Get
            Set
                If (Me.popust1Field.Equals(value) <> true) Then
                    Me.popust1Field = value
                    Me.RaisePropertyChanged("popust1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property popust2() As Double
            Get
                Return Me.popust2Field
            End Get
            Set
                If (Me.popust2Field.Equals(value) <> true) Then
                    Me.popust2Field = value
                    Me.RaisePropertyChanged("popust2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property popust3() As Double
            Get
                Return Me.popust3Field
            End Get
            Set
                If (Me.popust3Field.Equals(value) <> true) Then
                    Me.popust3Field = value
                    Me.RaisePropertyChanged("popust3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property popust4() As Double
            Get
                Return Me.popust4Field
            End Get
            Set
                If (Me.popust4Field.Equals(value) <> true) Then
                    Me.popust4Field = value
                    Me.RaisePropertyChanged("popust4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property popustpos() As Double
            Get
                Return Me.popustposField
            End Get
            Set
                If (Me.popustposField.Equals(value) <> true) Then
                    Me.popustposField = value
                    Me.RaisePropertyChanged("popustpos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property popustopis() As String
            Get
                Return Me.popustopisField
            End Get
            Set
                ' As with the other strings, a different instance with equal text still counts as
                ' a change.
                If (Object.ReferenceEquals(Me.popustopisField, value) <> true) Then
                    Me.popustopisField = value
                    Me.RaisePropertyChanged("popustopis")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A wrapped message: Sifra and Skladiste go, in that order, inside a CjenReq element in the
    ''' tempuri namespace, while FirmaID travels as a SOAP header outside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CjenReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CjenReq
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Skladiste As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members; the parameterless constructor leaves FirmaID and Sifra as
        ''' Nothing and Skladiste as 0.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Sifra = Sifra
            Me.Skladiste = Skladiste
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CjenResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CjenResponse
        
        ''' <summary>
        ''' The DataTable comes back as a SOAP header, not in the body; only sOdgovor is inside the
        ''' CjenResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public dtCjena As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dtCjena As System.Data.DataTable, ByVal sOdgovor As String)
            MyBase.New
            Me.dtCjena = dtCjena
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CjenDobavReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CjenDobavReq
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The table is the only body member; FirmaID again goes in the header.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DTMinMax As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal DTMinMax As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.DTMinMax = DTMinMax
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CjenDobavResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CjenDobavResp
        
        ''' <summary>
        ''' broj arrives as a header value; the convenience overload of CD_PostavljanjeMinMax
        ''' returns it as its result.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public broj As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal broj As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.broj = broj
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase builds the channel from configuration or from the given binding and address, and
    ''' every operation below ends up on Channel. No method here catches anything, so transport
    ''' errors and service faults reach the caller unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMServisi6Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi6.ICloudRMServisi6)
        Implements LineWin.CloudRMServisi6.ICloudRMServisi6
        
        ''' <summary>
        ''' Uses the endpoint configured for the contract; ClientBase throws when configuration has
        ''' none or more than one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element when configuration holds several for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address with the given one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all; binding and address come entirely from the arguments.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like the forwarding methods after it, this passes its arguments to Channel without
        ''' checking them and returns the service's result as is.
        ''' </summary>
        Public Function Snimi_NizFaktura_MenadzerIsporuke_ver4(ByVal FirmaID As String, ByVal nizID As String, ByVal oznaka As String) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Snimi_NizFaktura_MenadzerIsporuke_ver4
            Return MyBase.Channel.Snimi_NizFaktura_MenadzerIsporuke_ver4(FirmaID, nizID, oznaka)
        End Function
        
        Public Function PredloziLotove_ZbirnaPrint_ver4(ByVal FirmaID As String, ByVal nizID As String, ByVal naDan As Date) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.PredloziLotove_ZbirnaPrint_ver4
            Return MyBase.Channel.PredloziLotove_ZbirnaPrint_ver4(FirmaID, nizID, naDan)
        End Function
        
        Public Function PopulateGrid_MenadzerLotova(ByVal FirmaID As String, ByVal nizID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.PopulateGrid_MenadzerLotova
            Return MyBase.Channel.PopulateGrid_MenadzerLotova(FirmaID, nizID)
        End Function
        
        Public Function PrintIzdatnica_Fazovi_Rokovi_ver4(ByVal FirmaID As String, ByVal Fazovi As String, ByVal Title As String) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.PrintIzdatnica_Fazovi_Rokovi_ver4
            Return MyBase.Channel.PrintIzdatnica_Fazovi_Rokovi_ver4(FirmaID, Fazovi, Title)
        End Function
        
        Public Function Pauk_RadniNalozi(ByVal FirmaID As String, ByVal par() As LineWin.CloudRMServisi6.ICloudRMServisi6RMZaglavlja) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Pauk_RadniNalozi
            Return MyBase.Channel.Pauk_RadniNalozi(FirmaID, par)
        End Function
        
        Public Function Pauk_NarudzbeKupaca(ByVal FirmaID As String, ByVal narID As Integer, ByVal par() As LineWin.CloudRMServisi6.ICloudRMServisi6RMZaglavlja) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Pauk_NarudzbeKupaca
            Return MyBase.Channel.Pauk_NarudzbeKupaca(FirmaID, narID, par)
        End Function
        
        Public Function Pauk_NarudzbeDobavljacima(ByVal FirmaID As String, ByVal narID As Integer, ByVal par() As LineWin.CloudRMServisi6.ICloudRMServisi6RMZaglavlja) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Pauk_NarudzbeDobavljacima
            Return MyBase.Channel.Pauk_NarudzbeDobavljacima(FirmaID, narID, par)
        End Function
        
        Public Function Pauk_StanjeArtikla(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Integer, ByVal Datum As String) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Pauk_StanjeArtikla
            Return MyBase.Channel.Pauk_StanjeArtikla(FirmaID, Sifra, Skladiste, Datum)
        End Function
        
        Public Function Mape_Tacke(ByVal FirmaID As String, ByVal kolikoZadnjih As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Tacke
            Return MyBase.Channel.Mape_Tacke(FirmaID, kolikoZadnjih)
        End Function
        
        Public Function Mape_Tacke_User(ByVal FirmaID As String, ByVal user As String, ByVal kolikoZadnjih As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Tacke_User
            Return MyBase.Channel.Mape_Tacke_User(FirmaID, user, kolikoZadnjih)
        End Function
        
        Public Function Mape_Tacke_Datum(ByVal FirmaID As String, ByVal odDatuma As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Tacke_Datum
            Return MyBase.Channel.Mape_Tacke_Datum(FirmaID, odDatuma)
        End Function
        
        Public Function Mape_Tacke_User_Datum(ByVal FirmaID As String, ByVal user As String, ByVal odDatuma As Date, ByVal doDatuma As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Tacke_User_Datum
            Return MyBase.Channel.Mape_Tacke_User_Datum(FirmaID, user, odDatuma, doDatuma)
        End Function
        
        Public Function Mape_Tacke_komercijalista_Dani(ByVal FirmaID As String, ByVal userName As String, ByVal odDatuma As Date, ByVal doDatuma As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Tacke_komercijalista_Dani
            Return MyBase.Channel.Mape_Tacke_komercijalista_Dani(FirmaID, userName, odDatuma, doDatuma)
        End Function
        
        Public Function Mape_LookupKomercijalista(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_LookupKomercijalista
            Return MyBase.Channel.Mape_LookupKomercijalista(FirmaID)
        End Function
        
        Public Function Mape_Pregled_Partnera(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Mape_Pregled_Partnera
            Return MyBase.Channel.Mape_Pregled_Partnera(FirmaID)
        End Function
        
        ''' <summary>
        ''' sMsg is ByRef and is passed ByRef to Channel, so whatever the service sets overwrites
        ''' the caller's variable when the call returns.
        ''' </summary>
        Public Function GK_AnalizaRizikaPoGrupama(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal sNizObrJedPLU As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudRMServisi6.ICloudRMServisi6.GK_AnalizaRizikaPoGrupama
            Return MyBase.Channel.GK_AnalizaRizikaPoGrupama(FirmaID, xNizPartnera, sNizObrJedPLU, odDatuma, doDatuma, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4, sMsg)
        End Function
        
        ''' <summary>
        ''' This is the member the contract requires, taking and returning whole message objects.
        ''' EditorBrowsable Advanced hides it from IntelliSense in favour of the plain-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CD_AktivacijaArtikla_Cjenovnik(ByVal request As LineWin.CloudRMServisi6.CjenReq) As LineWin.CloudRMServisi6.CjenResponse Implements LineWin.CloudRMServisi6.ICloudRMServisi6.CD_AktivacijaArtikla_Cjenovnik
            Return MyBase.Channel.CD_AktivacijaArtikla_Cjenovnik(request)
        End Function
        
        ''' <summary>
        ''' For example, with FirmaID "X", Sifra "123" and Skladiste 5, the request sends "X" as a
        ''' header and "123" and 5 in the body. The returned table comes from the response header,
        ''' and sOdgovor is set from the body.
        ''' </summary>
        Public Function CD_AktivacijaArtikla_Cjenovnik(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Integer, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi6.CjenReq = New LineWin.CloudRMServisi6.CjenReq()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.Skladiste = Skladiste
            ' Calling through the interface reaches the message-contract member above, which sends
            ' inValue over Channel.
            Dim retVal As LineWin.CloudRMServisi6.CjenResponse = CType(Me,LineWin.CloudRMServisi6.ICloudRMServisi6).CD_AktivacijaArtikla_Cjenovnik(inValue)
            ' sOdgovor is assigned before the return, so the caller's variable is set whenever the
            ' call completes without an exception.
            sOdgovor = retVal.sOdgovor
            Return retVal.dtCjena
        End Function
        
        ''' <summary>
        ''' Message-contract form of the min/max call, hidden like CD_AktivacijaArtikla_Cjenovnik
        ''' above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CD_PostavljanjeMinMax(ByVal request As LineWin.CloudRMServisi6.CjenDobavReq) As LineWin.CloudRMServisi6.CjenDobavResp Implements LineWin.CloudRMServisi6.ICloudRMServisi6.CD_PostavljanjeMinMax
            Return MyBase.Channel.CD_PostavljanjeMinMax(request)
        End Function
        
        ''' <summary>
        ''' Wraps FirmaID and the table into a CjenDobavReq, sends it, sets sOdgovor from the
        ''' response body and returns broj from its header.
        ''' </summary>
        Public Function CD_PostavljanjeMinMax(ByVal FirmaID As String, ByVal DTMinMax As System.Data.DataTable, ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi6.CjenDobavReq = New LineWin.CloudRMServisi6.CjenDobavReq()
            inValue.FirmaID = FirmaID
            inValue.DTMinMax = DTMinMax
            Dim retVal As LineWin.CloudRMServisi6.CjenDobavResp = CType(Me,LineWin.CloudRMServisi6.ICloudRMServisi6).CD_PostavljanjeMinMax(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.broj
        End Function
        
        ''' <summary>
        ''' All headers, each with its own svestavke lines, are sent in one call, and the service's
        ''' string reply is returned unchanged.
        ''' </summary>
        Public Function Narudzbe_UF_PelroTro(ByVal FirmaID As String, ByVal zaglavlja() As LineWin.CloudRMServisi6.ICloudRMServisi6NarZaglavlja) As String Implements LineWin.CloudRMServisi6.ICloudRMServisi6.Narudzbe_UF_PelroTro
            Return MyBase.Channel.Narudzbe_UF_PelroTro(FirmaID, zaglavlja)
        End Function
    End Class
End Namespace
