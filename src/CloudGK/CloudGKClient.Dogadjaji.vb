' Declares the completion events of a WCF client class built on ClientBase of ICloudGK, each a
' generic EventHandler whose argument type carries one operation's outcome to subscribers.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.ComponentModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' A handler must be attached before the operation completes, because .NET events do not
        ''' replay past notifications to late subscribers.
        ''' </summary>
        Public Event Rashod_StalnaCompleted As System.EventHandler(Of Rashod_StalnaCompletedEventArgs)
        
        Public Event BrutoBilansReportCompleted As System.EventHandler(Of BrutoBilansReportCompletedEventArgs)
        
        ''' <summary>
        ''' This is distinct from BrutoBilansReportCompleted and has its own argument type, so a
        ''' handler on one never fires for the other.
        ''' </summary>
        Public Event BrutoBilansReport_SuperAnalitikaCompleted As System.EventHandler(Of BrutoBilansReport_SuperAnalitikaCompletedEventArgs)
        
        Public Event KUFKIF_PopulateGWCompleted As System.EventHandler(Of KUFKIF_PopulateGWCompletedEventArgs)
        
        ''' <summary>
        ''' It is kept apart from KUFKIF_PopulateGWCompleted, so code that waits for both variants
        ''' must subscribe to each event.
        ''' </summary>
        Public Event KUFKIF_PopulateGW_ByteCompleted As System.EventHandler(Of KUFKIF_PopulateGW_ByteCompletedEventArgs)
        
        Public Event KUFKIF_LoadCompleted As System.EventHandler(Of KUFKIF_LoadCompletedEventArgs)
        
        Public Event KUFKIF_SnimiCompleted As System.EventHandler(Of KUFKIF_SnimiCompletedEventArgs)
        
        Public Event GK_SS_NaloziReport_ByteCompleted As System.EventHandler(Of GK_SS_NaloziReport_ByteCompletedEventArgs)
        
        ''' <summary>
        ''' It uses the base AsyncCompletedEventArgs, so handlers receive only Error, Cancelled and
        ''' UserState and no typed result, and should check Error before assuming the change
        ''' applied.
        ''' </summary>
        Public Event PromjenaDatumaNaDijeluNalogaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event PopulateCBOGodinaCompleted As System.EventHandler(Of PopulateCBOGodinaCompletedEventArgs)
        
        Public Event PopulateCBOGodinaSSCompleted As System.EventHandler(Of PopulateCBOGodinaSSCompletedEventArgs)
        
        Public Event GKGodineProknjizeneCompleted As System.EventHandler(Of GKGodineProknjizeneCompletedEventArgs)
        
        Public Event GKGodineZbogZakljucavanjaCompleted As System.EventHandler(Of GKGodineZbogZakljucavanjaCompletedEventArgs)
        
        Public Event PopulateGridNalogaCompleted As System.EventHandler(Of PopulateGridNalogaCompletedEventArgs)
        
        Public Event PopulateGridNaloga_StalnaCompleted As System.EventHandler(Of PopulateGridNaloga_StalnaCompletedEventArgs)
        
        Public Event ImportIzvoda_PravilaCompleted As System.EventHandler(Of ImportIzvoda_PravilaCompletedEventArgs)
        
        ''' <summary>
        ''' This pairs with ImportIzvoda_PravilaCompleted, but each has its own handler list and
        ''' argument type.
        ''' </summary>
        Public Event ImportIzvoda_PravilaZaServisCompleted As System.EventHandler(Of ImportIzvoda_PravilaZaServisCompletedEventArgs)
        
    End Class
    
End Namespace
