' Declares completion events on a WCF client that derives from ClientBase over the
' ICloudRMServisi2 contract and also implements that contract itself. Each event uses the generic
' EventHandler with its own argument class named after the event, so a handler attached with
' AddHandler or Handles receives the sender plus that typed argument object.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace CloudRMServisi2

    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2

        ''' <summary>
        ''' In Visual Basic, only code inside this class, including its other partial declarations,
        ''' can raise this event with RaiseEvent; outside code can only add or remove handlers.
        ''' </summary>
        Public Event Report_UCD_ObracunCarineKodFaktureCompleted As System.EventHandler(Of Report_UCD_ObracunCarineKodFaktureCompletedEventArgs)

        Public Event Report_UCD_SkartCompleted As System.EventHandler(Of Report_UCD_SkartCompletedEventArgs)

        Public Event UCD_GridPoCarinskimTarifamaCompleted As System.EventHandler(Of UCD_GridPoCarinskimTarifamaCompletedEventArgs)

        Public Event UCD_PrintUlazSpedicijaCompleted As System.EventHandler(Of UCD_PrintUlazSpedicijaCompletedEventArgs)

        Public Event UCD_PrintKomentarCompleted As System.EventHandler(Of UCD_PrintKomentarCompletedEventArgs)

        Public Event KonsolidacijaPomocneEvidencijeCompleted As System.EventHandler(Of KonsolidacijaPomocneEvidencijeCompletedEventArgs)

        Public Event FEFO4_ProvjeraUnesenePomocneEvidencijeCompleted As System.EventHandler(Of FEFO4_ProvjeraUnesenePomocneEvidencijeCompletedEventArgs)

        Public Event FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompleted As System.EventHandler(Of FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedEventArgs)

        Public Event FaktServis_NovaIzKorpeCompleted As System.EventHandler(Of FaktServis_NovaIzKorpeCompletedEventArgs)

        Public Event PrintKalkulacijaZbirnoCompleted As System.EventHandler(Of PrintKalkulacijaZbirnoCompletedEventArgs)

        Public Event Fakture_GlobalniPopustCompleted As System.EventHandler(Of Fakture_GlobalniPopustCompletedEventArgs)

        Public Event Predracuni_KontrolaRaspolozivostiArtikalaCompleted As System.EventHandler(Of Predracuni_KontrolaRaspolozivostiArtikalaCompletedEventArgs)

        Public Event FaktureNaciniPlacanja_PivotkontrolaCompleted As System.EventHandler(Of FaktureNaciniPlacanja_PivotkontrolaCompletedEventArgs)

        Public Event IKULObrazac_ReportCompleted As System.EventHandler(Of IKULObrazac_ReportCompletedEventArgs)

        Public Event PrintReports_LabeleAkcijskeCompleted As System.EventHandler(Of PrintReports_LabeleAkcijskeCompletedEventArgs)

        ''' <summary>
        ''' When no handler is attached, RaiseEvent on an event like this one does nothing, so a
        ''' caller must subscribe before the event is raised to receive its argument object.
        ''' </summary>
        Public Event PrintFaktura_NalogBlagajniCompleted As System.EventHandler(Of PrintFaktura_NalogBlagajniCompletedEventArgs)
    End Class
End Namespace
