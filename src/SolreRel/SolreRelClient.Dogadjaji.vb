' Declares the completion events of a WCF client for the SolreRel service contract, which is built
' on ClientBase and implements ISolreRel. Callers subscribe to these events to be told when an
' operation has finished. Each event has its own EventArgs type, except Evidencija_BrisiCompleted,
' which uses the plain AsyncCompletedEventArgs.
Imports LineWin
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Each event is a separate delegate list, so a handler receives only the completions of
        ''' the operation whose event it joined.
        ''' </summary>
        Public Event Statistika_DodaciCompleted As EventHandler(Of Statistika_DodaciCompletedEventArgs)
        
        Public Event Statistika_ObustaveCompleted As EventHandler(Of Statistika_ObustaveCompletedEventArgs)
        
        ''' <summary>
        ''' The client holds a reference to every handler added here, so remove handlers with
        ''' RemoveHandler or they stay alive as long as the client does.
        ''' </summary>
        Public Event ImportXMLCompleted As EventHandler(Of ImportXMLCompletedEventArgs)
        
        Public Event Place_ExportSAPCompleted As EventHandler(Of Place_ExportSAPCompletedEventArgs)
        
        Public Event Place_Export_Core_VirmaniCompleted As EventHandler(Of Place_Export_Core_VirmaniCompletedEventArgs)
        
        Public Event Place_Export_Core_FinCompleted As EventHandler(Of Place_Export_Core_FinCompletedEventArgs)
        
        Public Event Place_ListaPoslanihNeposlanihEmailoviaCompleted As EventHandler(Of Place_ListaPoslanihNeposlanihEmailoviaCompletedEventArgs)
        
        Public Event Evidencija_PopulatePeriodCompleted As EventHandler(Of Evidencija_PopulatePeriodCompletedEventArgs)
        
        Public Event Evidencija_PopulateOdjelCompleted As EventHandler(Of Evidencija_PopulateOdjelCompletedEventArgs)
        
        Public Event Evidencija_PopulateZaposleniCompleted As EventHandler(Of Evidencija_PopulateZaposleniCompletedEventArgs)
        
        Public Event Evidencija_PopulateGridCompleted As EventHandler(Of Evidencija_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' AsyncCompletedEventArgs carries only Error, Cancelled and UserState, so handlers get no
        ''' result value from this operation.
        ''' </summary>
        Public Event Evidencija_BrisiCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event Evidencija_DopuniSateCompleted As EventHandler(Of Evidencija_DopuniSateCompletedEventArgs)
        
        Public Event Evidencija_LoadCompleted As EventHandler(Of Evidencija_LoadCompletedEventArgs)
        
        Public Event Evidencija_SnimiCompleted As EventHandler(Of Evidencija_SnimiCompletedEventArgs)
        
        Public Event Evidencija_VerificirajCompleted As EventHandler(Of Evidencija_VerificirajCompletedEventArgs)
        
        ''' <summary>
        ''' This event is separate from Evidencija_PopulatePeriodCompleted, so a handler on one of
        ''' them is not called when the other operation finishes.
        ''' </summary>
        Public Event Evidencija_PopulatePeriod_Za_ObracunCompleted As EventHandler(Of Evidencija_PopulatePeriod_Za_ObracunCompletedEventArgs)
        
    End Class
    
End Namespace
