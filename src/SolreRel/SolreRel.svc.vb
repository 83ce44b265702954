' Declares typed completion events on a WCF client proxy for the ISolreRel contract, one per
' remote operation, so callers learn through a handler when an asynchronous call ends.
' ClientBase(Of ISolreRel) supplies the channel to the service, and Implements ISolreRel binds the
' class to the contract's members. Being partial, the class merges with its other declarations.
Namespace SolreRel
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of ISolreRel)
        Implements ISolreRel

        ''' <summary>
        ''' Each event has its own argument type, so a handler gets a result shaped for that one
        ''' operation. Attach the handler before starting the call, since RaiseEvent with no
        ''' subscribers does nothing.
        ''' </summary>
        Public Event UgovoriOD_PopulateGridCompleted As EventHandler(Of UgovoriOD_PopulateGridCompletedEventArgs)
        Public Event UgovoriOD_SnimiCompleted As EventHandler(Of UgovoriOD_SnimiCompletedEventArgs)
        Public Event UgovoriOD_KopirajCompleted As EventHandler(Of UgovoriOD_KopirajCompletedEventArgs)
        Public Event UgovoriOD_BrisiCompleted As EventHandler(Of UgovoriOD_BrisiCompletedEventArgs)
        Public Event UgovoriOD_PrintObrazacaCompleted As EventHandler(Of UgovoriOD_PrintObrazacaCompletedEventArgs)
        Public Event UgovoriOD_SpecifikacijaCompleted As EventHandler(Of UgovoriOD_SpecifikacijaCompletedEventArgs)
        ''' <summary>
        ''' The DL2 and DL3 reports complete through separate events, so a handler need not tell
        ''' them apart.
        ''' </summary>
        Public Event UgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompleted As EventHandler(Of UgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedEventArgs)
        Public Event UgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompleted As EventHandler(Of UgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedEventArgs)
        Public Event UgovoriOD_GodisnjiFBHCompleted As EventHandler(Of UgovoriOD_GodisnjiFBHCompletedEventArgs)
        Public Event UgovoriOD_PopulateGridVirmanaCompleted As EventHandler(Of UgovoriOD_PopulateGridVirmanaCompletedEventArgs)
        Public Event UgovoriOD_KnjiziCompleted As EventHandler(Of UgovoriOD_KnjiziCompletedEventArgs)
        Public Event UgovoriOD_Knjizi_PelriTecCompleted As EventHandler(Of UgovoriOD_Knjizi_PelriTecCompletedEventArgs)
        ''' <summary>
        ''' The transfer-payment posting completes through its own event, apart from the plain
        ''' PelriTec posting.
        ''' </summary>
        Public Event UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompleted As EventHandler(Of UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedEventArgs)
        Public Event UgovoriOD_ExportAUG1031Completed As EventHandler(Of UgovoriOD_ExportAUG1031CompletedEventArgs)
        Public Event UgovoriOD_ExportASD1032Completed As EventHandler(Of UgovoriOD_ExportASD1032CompletedEventArgs)

        ''' <summary>
        ''' This is the only event outside the UgovoriOD group.
        ''' </summary>
        Public Event Statistika_OsnoviceCompleted As EventHandler(Of Statistika_OsnoviceCompletedEventArgs)

    End Class

End Namespace
