' Declares the public completion events of the partial WCF client class, each typed with its own
' EventArgs class so that a handler receives arguments specific to one service operation. The
' class inherits ClientBase of the service interface and also implements that interface, so
' callers use one client object both to call the service and to subscribe to these events. Option
' Strict and Option Explicit forbid implicit narrowing conversions, late binding and undeclared
' variables in this file.
Option Strict On
Option Explicit On


Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents field. Raising an event that has no
        ''' subscribers does nothing.
        ''' </summary>
        Public Event Report_RadniNaloziServisaCompleted As System.EventHandler(Of Report_RadniNaloziServisaCompletedEventArgs)
        
        Public Event Kalkulacije_ImportDS_RENNOVELCompleted As System.EventHandler(Of Kalkulacije_ImportDS_RENNOVELCompletedEventArgs)
        
        ''' <summary>
        ''' Each import event is separate from the others, so a handler attached to one never sees
        ''' completions of another.
        ''' </summary>
        Public Event Kalkulacije_ImportDS_GSCompleted As System.EventHandler(Of Kalkulacije_ImportDS_GSCompletedEventArgs)
        
        Public Event RadniNalog_ImportByte_GSCompleted As System.EventHandler(Of RadniNalog_ImportByte_GSCompletedEventArgs)
        
        Public Event Kalkulacije_GenerisanjeNaimenovanjaCompleted As System.EventHandler(Of Kalkulacije_GenerisanjeNaimenovanjaCompletedEventArgs)
        
        Public Event Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompleted As System.EventHandler(Of Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedEventArgs)
        
        Public Event RadniNalozi_GenerisanjeSkartaCompleted As System.EventHandler(Of RadniNalozi_GenerisanjeSkartaCompletedEventArgs)
        
        ''' <summary>
        ''' Every event has its own argument type. VB relaxed delegate conversion still lets a
        ''' single handler with an EventArgs parameter serve several of these events.
        ''' </summary>
        Public Event PopulateGridInventureStaByteCompleted As System.EventHandler(Of PopulateGridInventureStaByteCompletedEventArgs)
        
        Public Event PopulateGridNivelacijeStaByteCompleted As System.EventHandler(Of PopulateGridNivelacijeStaByteCompletedEventArgs)
        
        Public Event NarudzbeDobavljaca_WizardStavkiByteCompleted As System.EventHandler(Of NarudzbeDobavljaca_WizardStavkiByteCompletedEventArgs)
        
        Public Event NarudzbeDobavljaca_DetaljiZamjenskogCompleted As System.EventHandler(Of NarudzbeDobavljaca_DetaljiZamjenskogCompletedEventArgs)
        
        Public Event Report_UCD_RazduzniListCompleted As System.EventHandler(Of Report_UCD_RazduzniListCompletedEventArgs)
        
        Public Event Report_UCD_RazduzniListDodatniCompleted As System.EventHandler(Of Report_UCD_RazduzniListDodatniCompletedEventArgs)
        
        Public Event Report_UCD_EvidencijaMaterijalaCompleted As System.EventHandler(Of Report_UCD_EvidencijaMaterijalaCompletedEventArgs)
        
        Public Event Report_UCD_FakturaSpecKompProizvodaCompleted As System.EventHandler(Of Report_UCD_FakturaSpecKompProizvodaCompletedEventArgs)
        
        ''' <summary>
        ''' A new operation's event goes in this partial class, declared the same way with its own
        ''' EventArgs type.
        ''' </summary>
        Public Event Report_UCD_EvidencijaGotovihCompleted As System.EventHandler(Of Report_UCD_EvidencijaGotovihCompletedEventArgs)
        
    End Class
    
End Namespace
