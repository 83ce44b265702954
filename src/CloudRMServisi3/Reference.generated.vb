' Declares a WCF client proxy for the ICloudRMServisi3 service contract. It inherits
' System.ServiceModel.ClientBase, which builds the communication channel from either an endpoint
' configuration or an explicit binding and address. It also declares one Completed event per named
' operation, each typed by its own event-args class, for callers to subscribe to.
Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract; ClientBase throws when the
        ''' configuration defines none, or more than one, for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint element configured for this contract, which supplies
        ''' both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address of the named configured endpoint, while its
        ''' binding and behaviors are kept.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No endpoint element from configuration is used, so the binding and address given here
        ''' fully determine how the channel connects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each event uses EventHandler(Of T), so a handler receives the sender and the
        ''' operation-specific arguments.
        ''' </summary>
        Public Event Fakture_RazduziHotelCompleted As System.EventHandler(Of Fakture_RazduziHotelCompletedEventArgs)
        
        Public Event Fakture_SpojiSrodneStavkeCompleted As System.EventHandler(Of Fakture_SpojiSrodneStavkeCompletedEventArgs)
        
        Public Event Fakture_SpojiUFokusiranuStavkuCompleted As System.EventHandler(Of Fakture_SpojiUFokusiranuStavkuCompletedEventArgs)
        
        Public Event Fakture_SpojiSelektiraneCompleted As System.EventHandler(Of Fakture_SpojiSelektiraneCompletedEventArgs)
        
        Public Event Fakture_SpojiIsteSifreCompleted As System.EventHandler(Of Fakture_SpojiIsteSifreCompletedEventArgs)
        
        Public Event Rascjep_OstaliPoProdajiCompleted As System.EventHandler(Of Rascjep_OstaliPoProdajiCompletedEventArgs)
        
        Public Event Rascjep_TransformacijaCompleted As System.EventHandler(Of Rascjep_TransformacijaCompletedEventArgs)
        
        Public Event Inventure_MobilniCitaciCompleted As System.EventHandler(Of Inventure_MobilniCitaciCompletedEventArgs)
        
        Public Event Kalkulacije_MobilniCitaciCompleted As System.EventHandler(Of Kalkulacije_MobilniCitaciCompletedEventArgs)
        
        Public Event Fakture_MobilniCitaciCompleted As System.EventHandler(Of Fakture_MobilniCitaciCompletedEventArgs)
        
        Public Event Prijenosnice_MobilniCitaciCompleted As System.EventHandler(Of Prijenosnice_MobilniCitaciCompletedEventArgs)
        
        Public Event Report_PrometFakturaByteCompleted As System.EventHandler(Of Report_PrometFakturaByteCompletedEventArgs)
        
        Public Event Report_PrometFakturaByte_PoDanimaCompleted As System.EventHandler(Of Report_PrometFakturaByte_PoDanimaCompletedEventArgs)
        
        Public Event Report_PrometKalkulacijaByteCompleted As System.EventHandler(Of Report_PrometKalkulacijaByteCompletedEventArgs)
        
        Public Event Oboji_BezPrometaCompleted As System.EventHandler(Of Oboji_BezPrometaCompletedEventArgs)
        
        Public Event Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompleted As System.EventHandler(Of Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedEventArgs)
        
    End Class
    
End Namespace
