' Declares the completion events of a WCF client proxy for the ICloudAlati service contract. The
' class derives from ClientBase over that contract and also implements the contract itself, so it
' can be used wherever an ICloudAlati is expected. Each event is a standard generic EventHandler
' whose argument type belongs to one operation.
Imports LineWin
Namespace CloudAlati
Partial Public Class CloudAlatiClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
    Implements LineWin.CloudAlati.ICloudAlati

    ''' <summary>
    ''' Handlers receive the sender and a Virmani_eBanking_ProCreditPUZCompletedEventArgs. Every
    ''' event below has this same handler shape and differs only in its args type.
    ''' </summary>
    Public Event Virmani_eBanking_ProCreditPUZCompleted As System.EventHandler(Of Virmani_eBanking_ProCreditPUZCompletedEventArgs)
    Public Event FUCjenovnik_PopulateGridCompleted As System.EventHandler(Of FUCjenovnik_PopulateGridCompletedEventArgs)
    Public Event FU_PovratNalogaGridCompleted As System.EventHandler(Of FU_PovratNalogaGridCompletedEventArgs)
    Public Event FU_VratiNalogCompleted As System.EventHandler(Of FU_VratiNalogCompletedEventArgs)
    Public Event FU_KnjiziCompleted As System.EventHandler(Of FU_KnjiziCompletedEventArgs)
    Public Event Log_GridCompleted As System.EventHandler(Of Log_GridCompletedEventArgs)
    Public Event CirPisma_GridCompleted As System.EventHandler(Of CirPisma_GridCompletedEventArgs)
    Public Event CirPisma_LoadCompleted As System.EventHandler(Of CirPisma_LoadCompletedEventArgs)
    Public Event CirPisma_SnimiCompleted As System.EventHandler(Of CirPisma_SnimiCompletedEventArgs)
    Public Event CirPisma_PrintCompleted As System.EventHandler(Of CirPisma_PrintCompletedEventArgs)
    Public Event CirPisma_BrisiCompleted As System.EventHandler(Of CirPisma_BrisiCompletedEventArgs)
    ''' <summary>
    ''' This event uses the base AsyncCompletedEventArgs rather than an operation-specific class, so
    ''' handlers get only its error, cancellation and user-state members.
    ''' </summary>
    Public Event CirPisma_EmailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
    Public Event Obrazac1450_GridCompleted As System.EventHandler(Of Obrazac1450_GridCompletedEventArgs)
    Public Event Obrazac1450_LoadCompleted As System.EventHandler(Of Obrazac1450_LoadCompletedEventArgs)
    Public Event Obrazac1450_BrisiCompleted As System.EventHandler(Of Obrazac1450_BrisiCompletedEventArgs)
    Public Event Obrazac1450_SnimiCompleted As System.EventHandler(Of Obrazac1450_SnimiCompletedEventArgs)
    Public Event Obrazac1450_PrintCompleted As System.EventHandler(Of Obrazac1450_PrintCompletedEventArgs)
    Public Event Obrazac1450_CopyCompleted As System.EventHandler(Of Obrazac1450_CopyCompletedEventArgs)
    ''' <summary>
    ''' Each event keeps its own handler list, so a handler added here is not called when any other
    ''' event is raised.
    ''' </summary>
    Public Event SS_INV_XMLImportCompleted As System.EventHandler(Of SS_INV_XMLImportCompletedEventArgs)
End Class
End Namespace
