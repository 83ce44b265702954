' Declares the public events of a WCF client class for the ICloudGK service contract; the channel
' to the service comes from ClientBase. Callers subscribe to an event and receive an EventArgs
' type specific to that operation. The class is partial, so any other members declared for it
' compile into the same type and share each instance with these events.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Each event uses the generic EventHandler, so a handler receives the sender plus that
        ''' operation's own EventArgs type, and multiple handlers run in subscription order when the
        ''' event is raised.
        ''' </summary>
        Public Event ImportIzvoda_KnjizenjeServisomCompleted As System.EventHandler(Of LineWin.CloudGK.ImportIzvoda_KnjizenjeServisomCompletedEventArgs)
        
        Public Event ImportIzvoda_KnjizenjeServisom2Completed As System.EventHandler(Of LineWin.CloudGK.ImportIzvoda_KnjizenjeServisom2CompletedEventArgs)
        
        Public Event PravilaIzvoda_SnimiCompleted As System.EventHandler(Of LineWin.CloudGK.PravilaIzvoda_SnimiCompletedEventArgs)
        
        Public Event PravilaIzvoda_BrisiCompleted As System.EventHandler(Of LineWin.CloudGK.PravilaIzvoda_BrisiCompletedEventArgs)
        
        Public Event StalnaRekapitulacijaCompleted As System.EventHandler(Of LineWin.CloudGK.StalnaRekapitulacijaCompletedEventArgs)
        
        Public Event StalnaPlociceCompleted As System.EventHandler(Of LineWin.CloudGK.StalnaPlociceCompletedEventArgs)
        
        Public Event PovratNaloga_StalnaCompleted As System.EventHandler(Of LineWin.CloudGK.PovratNaloga_StalnaCompletedEventArgs)
        
        Public Event Preknjizavanje_PopulateGridCompleted As System.EventHandler(Of LineWin.CloudGK.Preknjizavanje_PopulateGridCompletedEventArgs)
        
        Public Event Preknjizavanje_SnimiCompleted As System.EventHandler(Of LineWin.CloudGK.Preknjizavanje_SnimiCompletedEventArgs)
        
        Public Event Preknjizavanje_BrisiCompleted As System.EventHandler(Of LineWin.CloudGK.Preknjizavanje_BrisiCompletedEventArgs)
        
        ''' <summary>
        ''' Unlike its neighbours, this event uses the plain AsyncCompletedEventArgs, which carries
        ''' only Error, Cancelled and UserState and no result value.
        ''' </summary>
        Public Event Preknjizavanje_PreknjiziCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' This variant has its own EventArgs type rather than the plain one used by the event
        ''' above.
        ''' </summary>
        Public Event Preknjizavanje_Preknjizi_SaPorukomCompleted As System.EventHandler(Of LineWin.CloudGK.Preknjizavanje_Preknjizi_SaPorukomCompletedEventArgs)
        
        Public Event Stalna_Izvjestaj5PoljaCompleted As System.EventHandler(Of LineWin.CloudGK.Stalna_Izvjestaj5PoljaCompletedEventArgs)
        
        Public Event GlavnaKnjiga_StatistikaCompleted As System.EventHandler(Of LineWin.CloudGK.GlavnaKnjiga_StatistikaCompletedEventArgs)
        
        Public Event GK_ZatvaranjeRacunaCompleted As System.EventHandler(Of LineWin.CloudGK.GK_ZatvaranjeRacunaCompletedEventArgs)
        
        Public Event GK_Rucno_PartneriCompleted As System.EventHandler(Of LineWin.CloudGK.GK_Rucno_PartneriCompletedEventArgs)
        
        Public Event GK_Rucno_RacuniCompleted As System.EventHandler(Of LineWin.CloudGK.GK_Rucno_RacuniCompletedEventArgs)
        
    End Class
    
End Namespace
