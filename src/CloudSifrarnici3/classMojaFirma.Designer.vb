Namespace CloudSifrarnici3
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="classMojaFirma", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class classMojaFirma
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankaPlateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BrojSatiDnevnoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Bruto_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BuildKontoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS2Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS3Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS4Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS5Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS6Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS7Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaNS8Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaPoslovodjaField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CijenaSefField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DJE_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DJE_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatumNaDokumentimaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DirektorField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DomValField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMIKontaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKDoPrihodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKDoTrosakField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKDobitField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKGubitakField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKOdPrihodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKOdTrosakField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKRasporedPrihodaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FZKRasporedTroskaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FakturaFormulaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FakturaTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaxField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaImeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GKolicinaField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GNabCijenaField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GZCijeneField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GenerickiPartnerMaloprodajeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GradIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GradImeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private INVAL_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private INVAL_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageExtenzijaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InicijalniDPOField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InicijalniDPOPredField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private JIBField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KOM_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KOM_O2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KOM_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KOM_T2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoDobavljacBHPravnoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoDobavljacSTPravnoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoDobavljacaPrelazniField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoIzlazniPDVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoKupacBHFizickoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoKupacBHPravnoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoKupacSTFizickoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoKupacSTPravnoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontoKupcaPrelazniField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LyonessIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LyonessSecretField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LyonessTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetodaNCField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NEZF_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NEZR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NEZ_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NacinObracunaPlateField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NalogSeMoraPrintatiField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Neto_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Neto_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OBUS_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_DJE_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_DJE_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NETO_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NETO_T0Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NETO_T1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NETO_T2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NEZ_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_NEZ_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PIO_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PIO_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PORN_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PORN_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PORV_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_PORV_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_POR_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_POR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_ZDR_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OD_ZDR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PIBField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PIOF_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PIOR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PIO_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PORN_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PORN_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PORV_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PORV_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POR_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPID_KotlovnicaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PenaliField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostoPoslovodjaField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostoSefField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PracenjeFEFOField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PredracunTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PutMobilniCitacField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RTFField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RacunPlateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SUDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatistikaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private USistemuPDVField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UgovorTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UkupnaPovrsinaField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaGrijanjeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaGrijanjeVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaHladjenjeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaHladjenjeVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaLozUljeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaLozUljeVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaPPField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaPlinField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaPlinVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaRTField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaStrujaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaStrujaVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaToplaVodaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaToplaVodaVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaVodaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UslugaVodaVCField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VisinaFooterField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VisinaHeaderField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VrstaFirmeField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WWWWField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZDRF_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZDRR_TField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZDR_OField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZIPField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZatvaranjeHronoloskiField As Boolean
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adresa() As String
            Get
                Return Me.AdresaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdresaField, value) <> true) Then
                    Me.AdresaField = value
                    Me.RaisePropertyChanged("Adresa")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankaPlate() As String
            Get
                Return Me.BankaPlateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BankaPlateField, value) <> true) Then
                    Me.BankaPlateField = value
                    Me.RaisePropertyChanged("BankaPlate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BrojSatiDnevno() As Decimal
            Get
                Return Me.BrojSatiDnevnoField
            End Get
            Set
                If (Me.BrojSatiDnevnoField.Equals(value) <> true) Then
                    Me.BrojSatiDnevnoField = value
                    Me.RaisePropertyChanged("BrojSatiDnevno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Bruto_O() As String
            Get
                Return Me.Bruto_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Bruto_OField, value) <> true) Then
                    Me.Bruto_OField = value
                    Me.RaisePropertyChanged("Bruto_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BuildKonto() As String
            Get
                Return Me.BuildKontoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BuildKontoField, value) <> true) Then
                    Me.BuildKontoField = value
                    Me.RaisePropertyChanged("BuildKonto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS2() As Decimal
            Get
                Return Me.CijenaNS2Field
            End Get
            Set
                If (Me.CijenaNS2Field.Equals(value) <> true) Then
                    Me.CijenaNS2Field = value
                    Me.RaisePropertyChanged("CijenaNS2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS3() As Decimal
            Get
                Return Me.CijenaNS3Field
            End Get
            Set
                If (Me.CijenaNS3Field.Equals(value) <> true) Then
                    Me.CijenaNS3Field = value
                    Me.RaisePropertyChanged("CijenaNS3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS4() As Decimal
            Get
                Return Me.CijenaNS4Field
            End Get
            Set
                If (Me.CijenaNS4Field.Equals(value) <> true) Then
                    Me.CijenaNS4Field = value
                    Me.RaisePropertyChanged("CijenaNS4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS5() As Decimal
            Get
                Return Me.CijenaNS5Field
            End Get
            Set
                If (Me.CijenaNS5Field.Equals(value) <> true) Then
                    Me.CijenaNS5Field = value
                    Me.RaisePropertyChanged("CijenaNS5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS6() As Decimal
            Get
                Return Me.CijenaNS6Field
            End Get
            Set
                If (Me.CijenaNS6Field.Equals(value) <> true) Then
                    Me.CijenaNS6Field = value
                    Me.RaisePropertyChanged("CijenaNS6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS7() As Decimal
            Get
                Return Me.CijenaNS7Field
            End Get
            Set
                If (Me.CijenaNS7Field.Equals(value) <> true) Then
                    Me.CijenaNS7Field = value
                    Me.RaisePropertyChanged("CijenaNS7")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaNS8() As Decimal
            Get
                Return Me.CijenaNS8Field
            End Get
            Set
                If (Me.CijenaNS8Field.Equals(value) <> true) Then
                    Me.CijenaNS8Field = value
                    Me.RaisePropertyChanged("CijenaNS8")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaPoslovodja() As Decimal
            Get
                Return Me.CijenaPoslovodjaField
            End Get
            Set
                If (Me.CijenaPoslovodjaField.Equals(value) <> true) Then
                    Me.CijenaPoslovodjaField = value
                    Me.RaisePropertyChanged("CijenaPoslovodja")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CijenaSef() As Decimal
            Get
                Return Me.CijenaSefField
            End Get
            Set
                If (Me.CijenaSefField.Equals(value) <> true) Then
                    Me.CijenaSefField = value
                    Me.RaisePropertyChanged("CijenaSef")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DJE_O() As String
            Get
                Return Me.DJE_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DJE_OField, value) <> true) Then
                    Me.DJE_OField = value
                    Me.RaisePropertyChanged("DJE_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DJE_T() As String
            Get
                Return Me.DJE_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DJE_TField, value) <> true) Then
                    Me.DJE_TField = value
                    Me.RaisePropertyChanged("DJE_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DatumNaDokumentima() As Boolean
            Get
                Return Me.DatumNaDokumentimaField
            End Get
            Set
                If (Me.DatumNaDokumentimaField.Equals(value) <> true) Then
                    Me.DatumNaDokumentimaField = value
                    Me.RaisePropertyChanged("DatumNaDokumentima")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Direktor() As String
            Get
                Return Me.DirektorField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DirektorField, value) <> true) Then
                    Me.DirektorField = value
                    Me.RaisePropertyChanged("Direktor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DomVal() As String
            Get
                Return Me.DomValField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DomValField, value) <> true) Then
                    Me.DomValField = value
                    Me.RaisePropertyChanged("DomVal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EMIKonta() As String
            Get
                Return Me.EMIKontaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EMIKontaField, value) <> true) Then
                    Me.EMIKontaField = value
                    Me.RaisePropertyChanged("EMIKonta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKDoPrihod() As String
            Get
                Return Me.FZKDoPrihodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKDoPrihodField, value) <> true) Then
                    Me.FZKDoPrihodField = value
                    Me.RaisePropertyChanged("FZKDoPrihod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKDoTrosak() As String
            Get
                Return Me.FZKDoTrosakField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKDoTrosakField, value) <> true) Then
                    Me.FZKDoTrosakField = value
                    Me.RaisePropertyChanged("FZKDoTrosak")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKDobit() As String
            Get
                Return Me.FZKDobitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKDobitField, value) <> true) Then
                    Me.FZKDobitField = value
                    Me.RaisePropertyChanged("FZKDobit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKGubitak() As String
            Get
                Return Me.FZKGubitakField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKGubitakField, value) <> true) Then
                    Me.FZKGubitakField = value
                    Me.RaisePropertyChanged("FZKGubitak")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKOdPrihod() As String
            Get
                Return Me.FZKOdPrihodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKOdPrihodField, value) <> true) Then
                    Me.FZKOdPrihodField = value
                    Me.RaisePropertyChanged("FZKOdPrihod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKOdTrosak() As String
            Get
                Return Me.FZKOdTrosakField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKOdTrosakField, value) <> true) Then
                    Me.FZKOdTrosakField = value
                    Me.RaisePropertyChanged("FZKOdTrosak")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKRasporedPrihoda() As String
            Get
                Return Me.FZKRasporedPrihodaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKRasporedPrihodaField, value) <> true) Then
                    Me.FZKRasporedPrihodaField = value
                    Me.RaisePropertyChanged("FZKRasporedPrihoda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FZKRasporedTroska() As String
            Get
                Return Me.FZKRasporedTroskaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FZKRasporedTroskaField, value) <> true) Then
                    Me.FZKRasporedTroskaField = value
                    Me.RaisePropertyChanged("FZKRasporedTroska")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FakturaFormula() As String
            Get
                Return Me.FakturaFormulaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FakturaFormulaField, value) <> true) Then
                    Me.FakturaFormulaField = value
                    Me.RaisePropertyChanged("FakturaFormula")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FakturaText() As String
            Get
                Return Me.FakturaTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FakturaTextField, value) <> true) Then
                    Me.FakturaTextField = value
                    Me.RaisePropertyChanged("FakturaText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fax() As String
            Get
                Return Me.FaxField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FaxField, value) <> true) Then
                    Me.FaxField = value
                    Me.RaisePropertyChanged("Fax")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaID() As String
            Get
                Return Me.FirmaIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaIDField, value) <> true) Then
                    Me.FirmaIDField = value
                    Me.RaisePropertyChanged("FirmaID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaIme() As String
            Get
                Return Me.FirmaImeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaImeField, value) <> true) Then
                    Me.FirmaImeField = value
                    Me.RaisePropertyChanged("FirmaIme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GKolicina() As Short
            Get
                Return Me.GKolicinaField
            End Get
            Set
                If (Me.GKolicinaField.Equals(value) <> true) Then
                    Me.GKolicinaField = value
                    Me.RaisePropertyChanged("GKolicina")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GNabCijena() As Short
            Get
                Return Me.GNabCijenaField
            End Get
            Set
                If (Me.GNabCijenaField.Equals(value) <> true) Then
                    Me.GNabCijenaField = value
                    Me.RaisePropertyChanged("GNabCijena")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GZCijene() As Short
            Get
                Return Me.GZCijeneField
            End Get
            Set
                If (Me.GZCijeneField.Equals(value) <> true) Then
                    Me.GZCijeneField = value
                    Me.RaisePropertyChanged("GZCijene")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GenerickiPartnerMaloprodaje() As String
            Get
                Return Me.GenerickiPartnerMaloprodajeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GenerickiPartnerMaloprodajeField, value) <> true) Then
                    Me.GenerickiPartnerMaloprodajeField = value
                    Me.RaisePropertyChanged("GenerickiPartnerMaloprodaje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GradID() As Integer
            Get
                Return Me.GradIDField
            End Get
            Set
                If (Me.GradIDField.Equals(value) <> true) Then
                    Me.GradIDField = value
                    Me.RaisePropertyChanged("GradID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GradIme() As String
            Get
                Return Me.GradImeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GradImeField, value) <> true) Then
                    Me.GradImeField = value
                    Me.RaisePropertyChanged("GradIme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property INVAL_O() As String
            Get
                Return Me.INVAL_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.INVAL_OField, value) <> true) Then
                    Me.INVAL_OField = value
                    Me.RaisePropertyChanged("INVAL_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property INVAL_T() As String
            Get
                Return Me.INVAL_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.INVAL_TField, value) <> true) Then
                    Me.INVAL_TField = value
                    Me.RaisePropertyChanged("INVAL_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageExtenzija() As String
            Get
                Return Me.ImageExtenzijaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ImageExtenzijaField, value) <> true) Then
                    Me.ImageExtenzijaField = value
                    Me.RaisePropertyChanged("ImageExtenzija")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InicijalniDPO() As Short
            Get
                Return Me.InicijalniDPOField
            End Get
            Set
                If (Me.InicijalniDPOField.Equals(value) <> true) Then
                    Me.InicijalniDPOField = value
                    Me.RaisePropertyChanged("InicijalniDPO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InicijalniDPOPred() As Short
            Get
                Return Me.InicijalniDPOPredField
            End Get
            Set
                If (Me.InicijalniDPOPredField.Equals(value) <> true) Then
                    Me.InicijalniDPOPredField = value
                    Me.RaisePropertyChanged("InicijalniDPOPred")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property JIB() As String
            Get
                Return Me.JIBField
            End Get
            Set
                If (Object.ReferenceEquals(Me.JIBField, value) <> true) Then
                    Me.JIBField = value
                    Me.RaisePropertyChanged("JIB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KOM_O() As String
            Get
                Return Me.KOM_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KOM_OField, value) <> true) Then
                    Me.KOM_OField = value
                    Me.RaisePropertyChanged("KOM_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KOM_O2() As String
            Get
                Return Me.KOM_O2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.KOM_O2Field, value) <> true) Then
                    Me.KOM_O2Field = value
                    Me.RaisePropertyChanged("KOM_O2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KOM_T() As String
            Get
                Return Me.KOM_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KOM_TField, value) <> true) Then
                    Me.KOM_TField = value
                    Me.RaisePropertyChanged("KOM_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KOM_T2() As String
            Get
                Return Me.KOM_T2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.KOM_T2Field, value) <> true) Then
                    Me.KOM_T2Field = value
                    Me.RaisePropertyChanged("KOM_T2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoDobavljacBHPravno() As String
            Get
                Return Me.KontoDobavljacBHPravnoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoDobavljacBHPravnoField, value) <> true) Then
                    Me.KontoDobavljacBHPravnoField = value
                    Me.RaisePropertyChanged("KontoDobavljacBHPravno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoDobavljacSTPravno() As String
            Get
                Return Me.KontoDobavljacSTPravnoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoDobavljacSTPravnoField, value) <> true) Then
                    Me.KontoDobavljacSTPravnoField = value
                    Me.RaisePropertyChanged("KontoDobavljacSTPravno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoDobavljacaPrelazni() As String
            Get
                Return Me.KontoDobavljacaPrelazniField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoDobavljacaPrelazniField, value) <> true) Then
                    Me.KontoDobavljacaPrelazniField = value
                    Me.RaisePropertyChanged("KontoDobavljacaPrelazni")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoIzlazniPDV() As String
            Get
                Return Me.KontoIzlazniPDVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoIzlazniPDVField, value) <> true) Then
                    Me.KontoIzlazniPDVField = value
                    Me.RaisePropertyChanged("KontoIzlazniPDV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoKupacBHFizicko() As String
            Get
                Return Me.KontoKupacBHFizickoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoKupacBHFizickoField, value) <> true) Then
                    Me.KontoKupacBHFizickoField = value
                    Me.RaisePropertyChanged("KontoKupacBHFizicko")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoKupacBHPravno() As String
            Get
                Return Me.KontoKupacBHPravnoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoKupacBHPravnoField, value) <> true) Then
                    Me.KontoKupacBHPravnoField = value
                    Me.RaisePropertyChanged("KontoKupacBHPravno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoKupacSTFizicko() As String
            Get
                Return Me.KontoKupacSTFizickoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoKupacSTFizickoField, value) <> true) Then
                    Me.KontoKupacSTFizickoField = value
                    Me.RaisePropertyChanged("KontoKupacSTFizicko")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoKupacSTPravno() As String
            Get
                Return Me.KontoKupacSTPravnoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoKupacSTPravnoField, value) <> true) Then
                    Me.KontoKupacSTPravnoField = value
                    Me.RaisePropertyChanged("KontoKupacSTPravno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontoKupcaPrelazni() As String
            Get
                Return Me.KontoKupcaPrelazniField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontoKupcaPrelazniField, value) <> true) Then
                    Me.KontoKupcaPrelazniField = value
                    Me.RaisePropertyChanged("KontoKupcaPrelazni")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LyonessID() As String
            Get
                Return Me.LyonessIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LyonessIDField, value) <> true) Then
                    Me.LyonessIDField = value
                    Me.RaisePropertyChanged("LyonessID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LyonessSecret() As String
            Get
                Return Me.LyonessSecretField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LyonessSecretField, value) <> true) Then
                    Me.LyonessSecretField = value
                    Me.RaisePropertyChanged("LyonessSecret")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LyonessToken() As String
            Get
                Return Me.LyonessTokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LyonessTokenField, value) <> true) Then
                    Me.LyonessTokenField = value
                    Me.RaisePropertyChanged("LyonessToken")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetodaNC() As Integer
            Get
                Return Me.MetodaNCField
            End Get
            Set
                If (Me.MetodaNCField.Equals(value) <> true) Then
                    Me.MetodaNCField = value
                    Me.RaisePropertyChanged("MetodaNC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NEZF_T() As String
            Get
                Return Me.NEZF_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NEZF_TField, value) <> true) Then
                    Me.NEZF_TField = value
                    Me.RaisePropertyChanged("NEZF_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NEZR_T() As String
            Get
                Return Me.NEZR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NEZR_TField, value) <> true) Then
                    Me.NEZR_TField = value
                    Me.RaisePropertyChanged("NEZR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NEZ_O() As String
            Get
                Return Me.NEZ_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NEZ_OField, value) <> true) Then
                    Me.NEZ_OField = value
                    Me.RaisePropertyChanged("NEZ_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NacinObracunaPlate() As Integer
            Get
                Return Me.NacinObracunaPlateField
            End Get
            Set
                If (Me.NacinObracunaPlateField.Equals(value) <> true) Then
                    Me.NacinObracunaPlateField = value
                    Me.RaisePropertyChanged("NacinObracunaPlate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NalogSeMoraPrintati() As Boolean
            Get
                Return Me.NalogSeMoraPrintatiField
            End Get
            Set
                If (Me.NalogSeMoraPrintatiField.Equals(value) <> true) Then
                    Me.NalogSeMoraPrintatiField = value
                    Me.RaisePropertyChanged("NalogSeMoraPrintati")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Neto_O() As String
            Get
                Return Me.Neto_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Neto_OField, value) <> true) Then
                    Me.Neto_OField = value
                    Me.RaisePropertyChanged("Neto_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Neto_T() As String
            Get
                Return Me.Neto_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Neto_TField, value) <> true) Then
                    Me.Neto_TField = value
                    Me.RaisePropertyChanged("Neto_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OBUS_O() As String
            Get
                Return Me.OBUS_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OBUS_OField, value) <> true) Then
                    Me.OBUS_OField = value
                    Me.RaisePropertyChanged("OBUS_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_DJE_O() As String
            Get
                Return Me.OD_DJE_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_DJE_OField, value) <> true) Then
                    Me.OD_DJE_OField = value
                    Me.RaisePropertyChanged("OD_DJE_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_DJE_T() As String
            Get
                Return Me.OD_DJE_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_DJE_TField, value) <> true) Then
                    Me.OD_DJE_TField = value
                    Me.RaisePropertyChanged("OD_DJE_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NETO_O() As String
            Get
                Return Me.OD_NETO_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NETO_OField, value) <> true) Then
                    Me.OD_NETO_OField = value
                    Me.RaisePropertyChanged("OD_NETO_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NETO_T0() As String
            Get
                Return Me.OD_NETO_T0Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NETO_T0Field, value) <> true) Then
                    Me.OD_NETO_T0Field = value
                    Me.RaisePropertyChanged("OD_NETO_T0")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NETO_T1() As String
            Get
                Return Me.OD_NETO_T1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NETO_T1Field, value) <> true) Then
                    Me.OD_NETO_T1Field = value
                    Me.RaisePropertyChanged("OD_NETO_T1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NETO_T2() As String
            Get
                Return Me.OD_NETO_T2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NETO_T2Field, value) <> true) Then
                    Me.OD_NETO_T2Field = value
                    Me.RaisePropertyChanged("OD_NETO_T2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NEZ_O() As String
            Get
                Return Me.OD_NEZ_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NEZ_OField, value) <> true) Then
                    Me.OD_NEZ_OField = value
                    Me.RaisePropertyChanged("OD_NEZ_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_NEZ_T() As String
            Get
                Return Me.OD_NEZ_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_NEZ_TField, value) <> true) Then
                    Me.OD_NEZ_TField = value
                    Me.RaisePropertyChanged("OD_NEZ_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PIO_O() As String
            Get
                Return Me.OD_PIO_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PIO_OField, value) <> true) Then
                    Me.OD_PIO_OField = value
                    Me.RaisePropertyChanged("OD_PIO_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PIO_T() As String
            Get
                Return Me.OD_PIO_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PIO_TField, value) <> true) Then
                    Me.OD_PIO_TField = value
                    Me.RaisePropertyChanged("OD_PIO_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PORN_O() As String
            Get
                Return Me.OD_PORN_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PORN_OField, value) <> true) Then
                    Me.OD_PORN_OField = value
                    Me.RaisePropertyChanged("OD_PORN_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PORN_T() As String
            Get
                Return Me.OD_PORN_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PORN_TField, value) <> true) Then
                    Me.OD_PORN_TField = value
                    Me.RaisePropertyChanged("OD_PORN_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PORV_O() As String
            Get
                Return Me.OD_PORV_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PORV_OField, value) <> true) Then
                    Me.OD_PORV_OField = value
                    Me.RaisePropertyChanged("OD_PORV_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_PORV_T() As String
            Get
                Return Me.OD_PORV_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_PORV_TField, value) <> true) Then
                    Me.OD_PORV_TField = value
                    Me.RaisePropertyChanged("OD_PORV_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_POR_O() As String
            Get
                Return Me.OD_POR_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_POR_OField, value) <> true) Then
                    Me.OD_POR_OField = value
                    Me.RaisePropertyChanged("OD_POR_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_POR_T() As String
            Get
                Return Me.OD_POR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_POR_TField, value) <> true) Then
                    Me.OD_POR_TField = value
                    Me.RaisePropertyChanged("OD_POR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_ZDR_O() As String
            Get
                Return Me.OD_ZDR_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_ZDR_OField, value) <> true) Then
                    Me.OD_ZDR_OField = value
                    Me.RaisePropertyChanged("OD_ZDR_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OD_ZDR_T() As String
            Get
                Return Me.OD_ZDR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OD_ZDR_TField, value) <> true) Then
                    Me.OD_ZDR_TField = value
                    Me.RaisePropertyChanged("OD_ZDR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PIB() As String
            Get
                Return Me.PIBField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PIBField, value) <> true) Then
                    Me.PIBField = value
                    Me.RaisePropertyChanged("PIB")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PIOF_T() As String
            Get
                Return Me.PIOF_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PIOF_TField, value) <> true) Then
                    Me.PIOF_TField = value
                    Me.RaisePropertyChanged("PIOF_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PIOR_T() As String
            Get
                Return Me.PIOR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PIOR_TField, value) <> true) Then
                    Me.PIOR_TField = value
                    Me.RaisePropertyChanged("PIOR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PIO_O() As String
            Get
                Return Me.PIO_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PIO_OField, value) <> true) Then
                    Me.PIO_OField = value
                    Me.RaisePropertyChanged("PIO_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PORN_O() As String
            Get
                Return Me.PORN_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PORN_OField, value) <> true) Then
                    Me.PORN_OField = value
                    Me.RaisePropertyChanged("PORN_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PORN_T() As String
            Get
                Return Me.PORN_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PORN_TField, value) <> true) Then
                    Me.PORN_TField = value
                    Me.RaisePropertyChanged("PORN_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PORV_O() As String
            Get
                Return Me.PORV_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PORV_OField, value) <> true) Then
                    Me.PORV_OField = value
                    Me.RaisePropertyChanged("PORV_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PORV_T() As String
            Get
                Return Me.PORV_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PORV_TField, value) <> true) Then
                    Me.PORV_TField = value
                    Me.RaisePropertyChanged("PORV_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property POR_O() As String
            Get
                Return Me.POR_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.POR_OField, value) <> true) Then
                    Me.POR_OField = value
                    Me.RaisePropertyChanged("POR_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property POR_T() As String
            Get
                Return Me.POR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.POR_TField, value) <> true) Then
                    Me.POR_TField = value
                    Me.RaisePropertyChanged("POR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PPID_Kotlovnica() As String
            Get
                Return Me.PPID_KotlovnicaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPID_KotlovnicaField, value) <> true) Then
                    Me.PPID_KotlovnicaField = value
                    Me.RaisePropertyChanged("PPID_Kotlovnica")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Penali() As Decimal
            Get
                Return Me.PenaliField
            End Get
            Set
                If (Me.PenaliField.Equals(value) <> true) Then
                    Me.PenaliField = value
                    Me.RaisePropertyChanged("Penali")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PostoPoslovodja() As Decimal
            Get
                Return Me.PostoPoslovodjaField
            End Get
            Set
                If (Me.PostoPoslovodjaField.Equals(value) <> true) Then
                    Me.PostoPoslovodjaField = value
                    Me.RaisePropertyChanged("PostoPoslovodja")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PostoSef() As Decimal
            Get
                Return Me.PostoSefField
            End Get
            Set
                If (Me.PostoSefField.Equals(value) <> true) Then
                    Me.PostoSefField = value
                    Me.RaisePropertyChanged("PostoSef")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PracenjeFEFO() As Short
            Get
                Return Me.PracenjeFEFOField
            End Get
            Set
                If (Me.PracenjeFEFOField.Equals(value) <> true) Then
                    Me.PracenjeFEFOField = value
                    Me.RaisePropertyChanged("PracenjeFEFO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PredracunText() As String
            Get
                Return Me.PredracunTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PredracunTextField, value) <> true) Then
                    Me.PredracunTextField = value
                    Me.RaisePropertyChanged("PredracunText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PutMobilniCitac() As String
            Get
                Return Me.PutMobilniCitacField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PutMobilniCitacField, value) <> true) Then
                    Me.PutMobilniCitacField = value
                    Me.RaisePropertyChanged("PutMobilniCitac")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RTF() As String
            Get
                Return Me.RTFField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RTFField, value) <> true) Then
                    Me.RTFField = value
                    Me.RaisePropertyChanged("RTF")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RacunPlate() As String
            Get
                Return Me.RacunPlateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RacunPlateField, value) <> true) Then
                    Me.RacunPlateField = value
                    Me.RaisePropertyChanged("RacunPlate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SUD() As String
            Get
                Return Me.SUDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SUDField, value) <> true) Then
                    Me.SUDField = value
                    Me.RaisePropertyChanged("SUD")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Statistika() As String
            Get
                Return Me.StatistikaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StatistikaField, value) <> true) Then
                    Me.StatistikaField = value
                    Me.RaisePropertyChanged("Statistika")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tel() As String
            Get
                Return Me.TelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelField, value) <> true) Then
                    Me.TelField = value
                    Me.RaisePropertyChanged("Tel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property USistemuPDV() As Boolean
            Get
                Return Me.USistemuPDVField
            End Get
            Set
                If (Me.USistemuPDVField.Equals(value) <> true) Then
                    Me.USistemuPDVField = value
                    Me.RaisePropertyChanged("USistemuPDV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UgovorText() As String
            Get
                Return Me.UgovorTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UgovorTextField, value) <> true) Then
                    Me.UgovorTextField = value
                    Me.RaisePropertyChanged("UgovorText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UkupnaPovrsina() As Decimal
            Get
                Return Me.UkupnaPovrsinaField
            End Get
            Set
                If (Me.UkupnaPovrsinaField.Equals(value) <> true) Then
                    Me.UkupnaPovrsinaField = value
                    Me.RaisePropertyChanged("UkupnaPovrsina")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaGrijanje() As String
            Get
                Return Me.UslugaGrijanjeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaGrijanjeField, value) <> true) Then
                    Me.UslugaGrijanjeField = value
                    Me.RaisePropertyChanged("UslugaGrijanje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaGrijanjeVC() As Short
            Get
                Return Me.UslugaGrijanjeVCField
            End Get
            Set
                If (Me.UslugaGrijanjeVCField.Equals(value) <> true) Then
                    Me.UslugaGrijanjeVCField = value
                    Me.RaisePropertyChanged("UslugaGrijanjeVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaHladjenje() As String
            Get
                Return Me.UslugaHladjenjeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaHladjenjeField, value) <> true) Then
                    Me.UslugaHladjenjeField = value
                    Me.RaisePropertyChanged("UslugaHladjenje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaHladjenjeVC() As Short
            Get
                Return Me.UslugaHladjenjeVCField
            End Get
            Set
                If (Me.UslugaHladjenjeVCField.Equals(value) <> true) Then
                    Me.UslugaHladjenjeVCField = value
                    Me.RaisePropertyChanged("UslugaHladjenjeVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaLozUlje() As String
            Get
                Return Me.UslugaLozUljeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaLozUljeField, value) <> true) Then
                    Me.UslugaLozUljeField = value
                    Me.RaisePropertyChanged("UslugaLozUlje")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaLozUljeVC() As Short
            Get
                Return Me.UslugaLozUljeVCField
            End Get
            Set
                If (Me.UslugaLozUljeVCField.Equals(value) <> true) Then
                    Me.UslugaLozUljeVCField = value
                    Me.RaisePropertyChanged("UslugaLozUljeVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaPP() As String
            Get
                Return Me.UslugaPPField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaPPField, value) <> true) Then
                    Me.UslugaPPField = value
                    Me.RaisePropertyChanged("UslugaPP")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaPlin() As String
            Get
                Return Me.UslugaPlinField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaPlinField, value) <> true) Then
                    Me.UslugaPlinField = value
                    Me.RaisePropertyChanged("UslugaPlin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaPlinVC() As Short
            Get
                Return Me.UslugaPlinVCField
            End Get
            Set
                If (Me.UslugaPlinVCField.Equals(value) <> true) Then
                    Me.UslugaPlinVCField = value
                    Me.RaisePropertyChanged("UslugaPlinVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaRT() As String
            Get
                Return Me.UslugaRTField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaRTField, value) <> true) Then
                    Me.UslugaRTField = value
                    Me.RaisePropertyChanged("UslugaRT")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaStruja() As String
            Get
                Return Me.UslugaStrujaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaStrujaField, value) <> true) Then
                    Me.UslugaStrujaField = value
                    Me.RaisePropertyChanged("UslugaStruja")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaStrujaVC() As Short
            Get
                Return Me.UslugaStrujaVCField
            End Get
            Set
                If (Me.UslugaStrujaVCField.Equals(value) <> true) Then
                    Me.UslugaStrujaVCField = value
                    Me.RaisePropertyChanged("UslugaStrujaVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaToplaVoda() As String
            Get
                Return Me.UslugaToplaVodaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaToplaVodaField, value) <> true) Then
                    Me.UslugaToplaVodaField = value
                    Me.RaisePropertyChanged("UslugaToplaVoda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaToplaVodaVC() As Short
            Get
                Return Me.UslugaToplaVodaVCField
            End Get
            Set
                If (Me.UslugaToplaVodaVCField.Equals(value) <> true) Then
                    Me.UslugaToplaVodaVCField = value
                    Me.RaisePropertyChanged("UslugaToplaVodaVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaVoda() As String
            Get
                Return Me.UslugaVodaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UslugaVodaField, value) <> true) Then
                    Me.UslugaVodaField = value
                    Me.RaisePropertyChanged("UslugaVoda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UslugaVodaVC() As Short
            Get
                Return Me.UslugaVodaVCField
            End Get
            Set
                If (Me.UslugaVodaVCField.Equals(value) <> true) Then
                    Me.UslugaVodaVCField = value
                    Me.RaisePropertyChanged("UslugaVodaVC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VisinaFooter() As Integer
            Get
                Return Me.VisinaFooterField
            End Get
            Set
                If (Me.VisinaFooterField.Equals(value) <> true) Then
                    Me.VisinaFooterField = value
                    Me.RaisePropertyChanged("VisinaFooter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VisinaHeader() As Integer
            Get
                Return Me.VisinaHeaderField
            End Get
            Set
                If (Me.VisinaHeaderField.Equals(value) <> true) Then
                    Me.VisinaHeaderField = value
                    Me.RaisePropertyChanged("VisinaHeader")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VrstaFirme() As Short
            Get
                Return Me.VrstaFirmeField
            End Get
            Set
                If (Me.VrstaFirmeField.Equals(value) <> true) Then
                    Me.VrstaFirmeField = value
                    Me.RaisePropertyChanged("VrstaFirme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WWWW() As String
            Get
                Return Me.WWWWField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WWWWField, value) <> true) Then
                    Me.WWWWField = value
                    Me.RaisePropertyChanged("WWWW")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZDRF_T() As String
            Get
                Return Me.ZDRF_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZDRF_TField, value) <> true) Then
                    Me.ZDRF_TField = value
                    Me.RaisePropertyChanged("ZDRF_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZDRR_T() As String
            Get
                Return Me.ZDRR_TField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZDRR_TField, value) <> true) Then
                    Me.ZDRR_TField = value
                    Me.RaisePropertyChanged("ZDRR_T")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZDR_O() As String
            Get
                Return Me.ZDR_OField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZDR_OField, value) <> true) Then
                    Me.ZDR_OField = value
                    Me.RaisePropertyChanged("ZDR_O")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZIP() As String
            Get
                Return Me.ZIPField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZIPField, value) <> true) Then
                    Me.ZIPField = value
                    Me.RaisePropertyChanged("ZIP")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZatvaranjeHronoloski() As Boolean
            Get
                Return Me.ZatvaranjeHronoloskiField
            End Get
            Set
                If (Me.ZatvaranjeHronoloskiField.Equals(value) <> true) Then
                    Me.ZatvaranjeHronoloskiField = value
                    Me.RaisePropertyChanged("ZatvaranjeHronoloski")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
