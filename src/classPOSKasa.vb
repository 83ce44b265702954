' Loads one point-of-sale register's settings from the CloudRMServisi service into typed
' properties and the shared table gDTPosKasa, and can send that table back through SnimiKasu. The
' two-argument constructor loads at once, while the three-argument constructor only stores the
' calling form and binds a callback chosen by form name and action text. LoadKasu also sets the
' globals POSKasaOK, POSKasaVrsta and three screen flags. When the service cannot be reached, it
' rebuilds everything from the last row cached in gDTPosKasa. SnimiKasu sends gDTPosKasa as it
' stands, so it depends on a prior load having filled it.
Imports LineWin.CloudRMServisi
Imports System.ServiceModel

Partial Public Class classPOSKasa
    Implements IDisposable

    ''' <summary>
    ''' Holds the form passed to the three-argument constructor; the two delegate fields point to
    ''' methods on this same form.
    ''' </summary>
    Private _ClientForm As DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Bound only for "touchposform"; it stays Nothing for every other form name.
    ''' </summary>
    Private _callClientFinal As CallClientFinal
    ''' <summary>
    ''' Bound for "posform" with action "MaxDug" or "Raspolozivost", and for "faktureform". With
    ''' "Raspolozivost" it points to the available-quantity callback, not the debt one.
    ''' </summary>
    Private _callClientMaksimalniDug As CallClientMaksimalniDug

    ''' <summary>
    ''' These properties are filled only by LoadKasu. After the parameterless or form constructor
    ''' they keep their defaults of 0, False or Nothing.
    ''' </summary>
    Public Property Kasa As Short
    Public Property Skladiste As Short
    Public Property LicencaKase_VrstaKase As Short
    Public Property UnosPartnera As Short
    Public Property KoristeSeKartice As Boolean
    Public Property PortZaKartice As String
    Public Property PrimarniPort As String
    Public Property SekundarniPort As String
    Public Property OdabirKomercijaliste As Boolean
    Public Property DisplayPort As String
    Public Property PromjenaIznosaStaMijenja As Short
    Public Property PrometSmjene As Short
    Public Property RezimRada As Byte
    Public Property ObavjestKadNemaArtikla As Boolean
    Public Property DirektnoPrintanje As Boolean
    Public Property UnosPopustaDirektno As Boolean
    Public Property NakonPrintanjaOcistiStavke As Boolean
    Public Property NeSastavljajStavke As Boolean
    Public Property NeDozvoliPrintBezUplate As Boolean
    Public Property PumpeIN As String
    Public Property PumpeOUT As String
    Public Property PumpeTotali As String
    Public Property PumpeSonde As String
    Public Property RestoranskaKasaTip As Short
    Public Property BrojKopijaNaUdaljene As Short

    Sub New()
        'Prazan, namjerno
    End Sub

    Public Sub New(Forma As DevExpress.XtraEditors.XtraForm, ImeForme As String, Akcija As String)
        ' Only the form name is lowered before matching; Akcija is compared case-sensitively, so
        ' "maxdug" binds nothing. An unknown form name leaves both delegates Nothing. Forma must
        ' really be the named form type, or CType throws InvalidCastException.
        Select Case ImeForme.ToLower
            Case "posform", "touchposform"
                If ImeForme.ToLower = "posform" Then
                    _ClientForm = CType(Forma, POSForm)
                    ' Any other action, including an empty one, leaves _callClientMaksimalniDug as
                    ' Nothing for this form.
                    If Akcija = "MaxDug" Then
                        _callClientMaksimalniDug = AddressOf CType(_ClientForm, POSForm).PrikaziPreostaloZaduzenjeCallBack
                    ElseIf Akcija = "Raspolozivost" Then
                        _callClientMaksimalniDug = AddressOf CType(_ClientForm, POSForm).PrikazRaspoloziveKolicineCallBack
                    End If
                Else
                    _ClientForm = CType(Forma, TouchPOSForm)
                    ' Every action except exactly "Snimanje", including an empty one, binds
                    ' OznaciNarudzbeEnd.
                    If Akcija = "Snimanje" Then
                        _callClientFinal = AddressOf CType(_ClientForm, TouchPOSForm).PokreniSnimanjeEnd
                    Else
                        _callClientFinal = AddressOf CType(_ClientForm, TouchPOSForm).OznaciNarudzbeEnd
                    End If
                End If
            ' For this form only _ClientForm is set; no delegate is bound whatever Akcija holds.
            Case "posformupitna"
                _ClientForm = CType(Forma, POSFormUpitna)
                If Akcija = "Totalizatori" Then
                End If
            ' The action text is ignored here; the debt callback is always bound.
            Case "faktureform"
                _ClientForm = CType(Forma, FaktureForm)
                _callClientMaksimalniDug = AddressOf CType(_ClientForm, FaktureForm).PrikaziPreostaloZaduzenjeCallBack
        End Select
    End Sub

    ''' <summary>
    ''' Loads at construction. On failure the properties stay at their defaults unless a cached row
    ''' in gDTPosKasa can be used.
    ''' </summary>
    Public Sub New(Prodavnica As Short, Kasa As Short)
        LoadKasu(Prodavnica, Kasa)
    End Sub

    Private Sub LoadKasu(Prodavnica As Short, Kasa As Short)
        ' A fresh client is built per call. uspjeh turns True only after Close succeeds, so a
        ' failure in the call or in Close makes the Finally block abort the channel.
        Dim client As New CloudRMServisiClient
        Dim uspjeh As Boolean = False
        Dim poruka As String = ""
        Dim dtKasa As New DataTable("POSKasa")

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            ' A communication failure here jumps to the CommunicationException handler, which uses
            ' the cached table instead.
            dtKasa = client.POS_LoadKasu(gFirmaGUID, Prodavnica, Kasa, 0, poruka)
            client.Close()
            uspjeh = True

            ' With zero rows, the properties and gDTPosKasa keep their previous values and
            ' POSKasaOK ends False, so a later offline fallback still finds the last row.
            If dtKasa.Rows.Count > 0 Then
                With dtKasa
                    ' CShort, CBool and CByte throw on DBNull, so these columns must never be
                    ' null. If one is null, the general handler sets POSKasaOK False. Properties
                    ' assigned before the failing column keep their new values.
                    _Kasa = CShort(.Rows(0)("SPOS_KASA"))
                    _Skladiste = CShort(.Rows(0)("SPOS_SKLADISTE"))
                    _UnosPartnera = CShort(.Rows(0)("SPOS_UNOSPARTNERA"))
                    ' The same column feeds both the global licence kind and
                    ' _LicencaKase_VrstaKase, so the two always agree after a load.
                    POSKasaVrsta = CType(NullToInt16(.Rows(0)("SPOS_VRSTAKASE")), POSKasaLicenca)
                    _LicencaKase_VrstaKase = NullToInt16(.Rows(0)("SPOS_VRSTAKASE"))
                    _KoristeSeKartice = CBool(.Rows(0)("SPOS_KORISTESEKARTICE"))
                    _PortZaKartice = NullToPrazno(.Rows(0)("SPOS_PORTZAKARTICE"))
                    _PrimarniPort = NullToPrazno(.Rows(0)("SPOS_PORTPRIMARNI"))
                    _SekundarniPort = NullToPrazno(.Rows(0)("SPOS_PORTSEKUNDARNI"))
                    _OdabirKomercijaliste = CBool(.Rows(0)("SPOS_ODABIRKOMERCIJALISTE"))
                    _DisplayPort = NullToPrazno(.Rows(0)("SPOS_DISPLAYPORT"))
                    _PromjenaIznosaStaMijenja = CShort(.Rows(0)("SPOS_PROMJENESTA"))
                    _PrometSmjene = CShort(.Rows(0)("SPOS_IZGLEDSMJENE"))
                    _RezimRada = CByte(.Rows(0)("SPOS_REZIMSIFRABARKOD"))
                    _ObavjestKadNemaArtikla = CBool(.Rows(0)("SPOS_CJENOVNIKSKACE"))
                    _DirektnoPrintanje = CBool(.Rows(0)("SPOS_DIREKTNOPRINTANJE"))
                    _UnosPopustaDirektno = CBool(.Rows(0)("SPOS_UNOSPOPUSTADIREKTNO"))
                    _NakonPrintanjaOcistiStavke = CBool(.Rows(0)("SPOS_NACINPRINTANJAOCISTI"))
                    _NeSastavljajStavke = CBool(.Rows(0)("SPOS_NESASTAVLJAJSTAVKE"))
                    _NeDozvoliPrintBezUplate = CBool(.Rows(0)("SPOS_PRIMLJENIIZNOSNEMOZEBITINULA"))
                    _PumpeIN = NullToPrazno(.Rows(0)("SPOS_PUMPEINPUT"))
                    _PumpeOUT = NullToPrazno(.Rows(0)("SPOS_PUMPEOUT"))
                    _PumpeTotali = NullToPrazno(.Rows(0)("SPOS_PUMPETOTALI"))
                    _PumpeSonde = NullToPrazno(.Rows(0)("SPOS_PUMPESONDE"))
                    _RestoranskaKasaTip = NullToInt16(.Rows(0)("SPOS_VRSTAPRINTERA"))
                    _BrojKopijaNaUdaljene = NullToInt16(.Rows(0)("SPOS_BROJKOPIJA"))
                End With
            Else
                POSKasaOK = False
                ' Exit Try still runs Finally, but uspjeh is already True, so the closed client is
                ' not aborted.
                Exit Try
            End If

            ' The three screen flags come from the previous local table before it is replaced. For
            ' example, an old row with puniekran True gives POSKasaPuniEkran True, even though the
            ' new copy keeps that column only if the service returned it.
            If gDTPosKasa IsNot Nothing AndAlso gDTPosKasa.Rows.Count > 0 Then
                If gDTPosKasa.Columns.Contains("puniekran") Then
                    POSKasaPuniEkran = CBool(gDTPosKasa.Rows(0)("puniekran"))
                Else
                    POSKasaPuniEkran = False
                End If
                If gDTPosKasa.Columns.Contains("punenarudzbe") Then
                    POSKasaPuneNarudzbe = CBool(gDTPosKasa.Rows(0)("punenarudzbe"))
                Else
                    POSKasaPuneNarudzbe = False
                End If
                If gDTPosKasa.Columns.Contains("brzenarudzbe") Then
                    POSKasaBrzeNarudzbe = CBool(gDTPosKasa.Rows(0)("brzenarudzbe"))
                Else
                    POSKasaBrzeNarudzbe = False
                End If
                gDTPosKasa.Rows.Clear()
                gDTPosKasa.Columns.Clear()
                gDTPosKasa.Dispose()
                gDTPosKasa = New DataTable("POSKasa")
                ' Copy gives an independent table, so disposing dtKasa afterwards leaves the cache
                ' intact.
                gDTPosKasa = dtKasa.Copy()
            Else
                ' With no earlier local copy, or one without rows, all three screen flags default to
                ' False.
                gDTPosKasa = New DataTable("POSKasa")
                gDTPosKasa = dtKasa.Copy()
                POSKasaPuniEkran = False
                POSKasaPuneNarudzbe = False
                POSKasaBrzeNarudzbe = False
            End If

            ' Set only after the cache holds the fresh row, so a True value means gDTPosKasa and
            ' the properties match.
            POSKasaOK = True
            dtKasa.Dispose()

        Catch ex As CommunicationException
            ' This is the offline fallback. With a cached row, every property and flag is rebuilt
            ' from it and POSKasaOK ends True. With no cached row, POSKasaOK stays False and the
            ' properties keep their previous values.
            POSKasaOK = False
            If gDTPosKasa IsNot Nothing AndAlso gDTPosKasa.Rows.Count > 0 Then
                POSKasaVrsta = CType(NullToInt16(gDTPosKasa.Rows(0)("SPOS_VRSTAKASE")), POSKasaLicenca)
                If gDTPosKasa.Columns.Contains("puniekran") Then
                    POSKasaPuniEkran = CBool(gDTPosKasa.Rows(0)("puniekran"))
                Else
                    POSKasaPuniEkran = False
                End If
                If gDTPosKasa.Columns.Contains("punenarudzbe") Then
                    POSKasaPuneNarudzbe = CBool(gDTPosKasa.Rows(0)("punenarudzbe"))
                Else
                    POSKasaPuneNarudzbe = False
                End If
                If gDTPosKasa.Columns.Contains("brzenarudzbe") Then
                    POSKasaBrzeNarudzbe = CBool(gDTPosKasa.Rows(0)("brzenarudzbe"))
                Else
                    POSKasaBrzeNarudzbe = False
                End If
                With gDTPosKasa
                    ' Here SPOS_KASA goes through NullToInt16, while the online branch uses CShort
                    ' on the same column.
                    _Kasa = NullToInt16(.Rows(0)("SPOS_KASA"))
                    _Skladiste = CShort(.Rows(0)("SPOS_SKLADISTE"))
                    _LicencaKase_VrstaKase = NullToInt16(.Rows(0)("SPOS_VRSTAKASE"))
                    _UnosPartnera = CShort(.Rows(0)("SPOS_UNOSPARTNERA"))
                    _KoristeSeKartice = CBool(.Rows(0)("SPOS_KORISTESEKARTICE"))
                    _PortZaKartice = NullToPrazno(.Rows(0)("SPOS_PORTZAKARTICE"))
                    _PrimarniPort = NullToPrazno(.Rows(0)("SPOS_PORTPRIMARNI"))
                    _SekundarniPort = NullToPrazno(.Rows(0)("SPOS_PORTSEKUNDARNI"))
                    _OdabirKomercijaliste = CBool(.Rows(0)("SPOS_ODABIRKOMERCIJALISTE"))
                    _DisplayPort = NullToPrazno(.Rows(0)("SPOS_DISPLAYPORT"))
                    _PromjenaIznosaStaMijenja = CShort(.Rows(0)("SPOS_PROMJENESTA"))
                    _PrometSmjene = CShort(.Rows(0)("SPOS_IZGLEDSMJENE"))
                    _RezimRada = CByte(.Rows(0)("SPOS_REZIMSIFRABARKOD"))
                    _ObavjestKadNemaArtikla = CBool(.Rows(0)("SPOS_CJENOVNIKSKACE"))
                    _DirektnoPrintanje = CBool(.Rows(0)("SPOS_DIREKTNOPRINTANJE"))
                    _UnosPopustaDirektno = CBool(.Rows(0)("SPOS_UNOSPOPUSTADIREKTNO"))
                    _NakonPrintanjaOcistiStavke = CBool(.Rows(0)("SPOS_NACINPRINTANJAOCISTI"))
                    _NeSastavljajStavke = CBool(.Rows(0)("SPOS_NESASTAVLJAJSTAVKE"))
                    _NeDozvoliPrintBezUplate = CBool(.Rows(0)("SPOS_PRIMLJENIIZNOSNEMOZEBITINULA"))
                    _PumpeIN = NullToPrazno(.Rows(0)("SPOS_PUMPEINPUT"))
                    _PumpeOUT = NullToPrazno(.Rows(0)("SPOS_PUMPEOUT"))
                    _PumpeTotali = NullToPrazno(.Rows(0)("SPOS_PUMPETOTALI"))
                    _PumpeSonde = NullToPrazno(.Rows(0)("SPOS_PUMPESONDE"))
                    _RestoranskaKasaTip = NullToInt16(.Rows(0)("SPOS_VRSTAPRINTERA"))
                    _BrojKopijaNaUdaljene = NullToInt16(.Rows(0)("SPOS_BROJKOPIJA"))
                End With
                POSKasaOK = True
            End If

        Catch ex As Exception
            ' This catches conversion errors and service faults that are not
            ' CommunicationException, and the cache is not consulted. The log tag joins the
            ' runtime type name and the method name, for example "classPOSKasa-LoadKasu".
            POSKasaOK = False
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType.Name, Reflection.MethodBase.GetCurrentMethod.Name), ex.ToString)

        Finally
            ' Abort rather than Close, because the channel may be faulted when the call or Close
            ' failed.
            If Not uspjeh Then
                client.Abort()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the whole gDTPosKasa table, so any changes made to it beforehand are what get saved.
    ''' Errors are only logged and not rethrown, so the caller receives no sign that the save
    ''' failed.
    ''' </summary>
    Friend Sub SnimiKasu()
        Dim client As New CloudRMServisiClient
        Dim uspjeh As Boolean = False
        Dim rezultat As Integer = 0

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            client.POS_SnimiKasu(gFirmaGUID, gDTPosKasa, rezultat)
            client.Close()
            uspjeh = True

        Catch ex As Exception
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType.Name, Reflection.MethodBase.GetCurrentMethod.Name), ex.ToString)

        Finally
            If Not uspjeh Then
                client.Abort()
            End If
        End Try
    End Sub

#Region " IDisposable Support "
    Private disposedValue As Boolean ' To detect redundant calls
#End Region

End Class
