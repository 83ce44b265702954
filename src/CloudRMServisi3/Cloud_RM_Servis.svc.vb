' Declares a WCF client proxy for the ICloudRMServisi3 contract. The class inherits ClientBase,
' which holds the channel to the service, and implements the same contract interface, so callers
' can use it wherever that interface is expected. Beside that, it exposes a list of completion
' events, one per operation name.
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace CloudRMServisi3
Partial Public Class CloudRMServisi3Client
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
    Implements LineWin.CloudRMServisi3.ICloudRMServisi3


    ''' <summary>
    ''' Like every event below, this uses the generic EventHandler, so a handler receives the sender
    ''' and an args object typed for this one operation, with no cast from plain EventArgs.
    ''' </summary>
    Public Event Kalkulacije_GridStavkeIzNarudzbiCompleted As System.EventHandler(Of Kalkulacije_GridStavkeIzNarudzbiCompletedEventArgs)

    Public Event Kalkulacija_ServisIzNarudzbeCompleted As System.EventHandler(Of Kalkulacija_ServisIzNarudzbeCompletedEventArgs)

    Public Event Kalkulacija_RasporedZavisnihTroskovaCompleted As System.EventHandler(Of Kalkulacija_RasporedZavisnihTroskovaCompletedEventArgs)

    Public Event RadniNalozi_ServisPoProdajiGridCompleted As System.EventHandler(Of RadniNalozi_ServisPoProdajiGridCompletedEventArgs)

    Public Event RadniNalozi_NaOsnovuProdajeCompleted As System.EventHandler(Of RadniNalozi_NaOsnovuProdajeCompletedEventArgs)

    Public Event Normativi_IzlazCompleted As System.EventHandler(Of Normativi_IzlazCompletedEventArgs)

    Public Event PrijenosniceIzKorpiServisCompleted As System.EventHandler(Of PrijenosniceIzKorpiServisCompletedEventArgs)

    ''' <summary>
    ''' Events that share a prefix, such as EvviriaUpravitelj_ or Report_, are still declared
    ''' separately, each with its own args type.
    ''' </summary>
    Public Event EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompleted As System.EventHandler(Of EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedEventArgs)

    Public Event EvviriaUpravitelj_PrintanjePriznanicaCompleted As System.EventHandler(Of EvviriaUpravitelj_PrintanjePriznanicaCompletedEventArgs)

    Public Event Report_ProdajaPoKupcimaCompleted As System.EventHandler(Of Report_ProdajaPoKupcimaCompletedEventArgs)

    Public Event PartnerKratkiInfoCompleted As System.EventHandler(Of PartnerKratkiInfoCompletedEventArgs)

    Public Event Report_RealizacijeRaznoCompleted As System.EventHandler(Of Report_RealizacijeRaznoCompletedEventArgs)

    Public Event Report_ArtiProizRaznoCompleted As System.EventHandler(Of Report_ArtiProizRaznoCompletedEventArgs)

    Public Event Report_StareZaliheCompleted As System.EventHandler(Of Report_StareZaliheCompletedEventArgs)

    ''' <summary>
    ''' These two events are separate, so a handler attached to one is not called when the other is
    ''' raised.
    ''' </summary>
    Public Event PomDok_PopulateGridZagCompleted As System.EventHandler(Of PomDok_PopulateGridZagCompletedEventArgs)

    Public Event PomDok_PopulateGridStaCompleted As System.EventHandler(Of PomDok_PopulateGridStaCompletedEventArgs)



End Class
End Namespace
