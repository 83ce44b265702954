' Shows a DevExpress map on which a click records the geographic point under the cursor and
' displays its latitude and longitude. The geocode button then passes that point to a callback
' supplied by the opener and closes the form. The constructor adds the information layer to the
' map, and Load gives that layer a Bing geocode provider limited to one visible result. The click
' handler and the button share curMouseGeoPoint, and the callback must be set through
' SetGeoCallback before the button is pressed.
Imports DevExpress.Map
Imports DevExpress.XtraMap

Public Class CRMMapaPartnera
    Const bingKljuc As String = "YOUR_BING_MAPS_KEY"
    Dim geocodeProvider As BingGeocodeDataProvider
    Private Const msgMinMaxErrorFormatString As String = "The {0} must be less than or equal to {2} and greater than or equal to {1}. Correct the input value."
    Dim informacijskiLejer As InformationLayer
    ''' <summary>
    ''' Nothing until the first click on the map, and each later click overwrites it, so the button
    ''' always sends the most recent click.
    ''' </summary>
    Dim curMouseGeoPoint As DevExpress.XtraMap.GeoPoint
    Dim _SetGeoCallback As SetGeolokacijaPartnera

    ''' <summary>
    ''' Write-only, so the form never reads the callback back; if it is never set, the button leaves
    ''' the form open.
    ''' </summary>
    Public WriteOnly Property SetGeoCallback As SetGeolokacijaPartnera
        Set(ByVal value As SetGeolokacijaPartnera)
            _SetGeoCallback = value
        End Set
    End Property
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        informacijskiLejer = New InformationLayer()
        MapaPartnera.Layers.Add(informacijskiLejer)

    End Sub

    Private Sub CRMMapaPartnera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' MaxVisibleResultCount = 1 shows only the first geocode result on the information layer.
        geocodeProvider = New BingGeocodeDataProvider() With {.BingKey = bingKljuc, .MaxVisibleResultCount = 1}

        informacijskiLejer.DataProvider = geocodeProvider
    End Sub

    Private Sub MapaPartnera_MouseClick(sender As Object, e As MouseEventArgs) Handles MapaPartnera.MouseClick
        Dim cp As CoordPoint
        cp = MapaPartnera.ScreenPointToCoordPoint(e.Location)
        ' The cast assumes the map uses a geographic coordinate system, so ScreenPointToCoordPoint
        ' yields a GeoPoint.
        curMouseGeoPoint = CType(cp, DevExpress.XtraMap.GeoPoint)
        meResult.Text = CType(curMouseGeoPoint.Latitude, String) & "  " & CType(curMouseGeoPoint.Longitude, String)

    End Sub

    Private Sub requestLocation_Click(sender As Object, e As EventArgs) Handles btnGeocode.Click
        ' Both a callback and a clicked point are required. Otherwise the click is ignored and the
        ' form stays open. Latitude is passed first, then longitude.
        If _SetGeoCallback IsNot Nothing AndAlso curMouseGeoPoint IsNot Nothing Then
            _SetGeoCallback.Invoke(curMouseGeoPoint.Latitude, curMouseGeoPoint.Longitude)
            Me.Close()
        End If

    End Sub


End Class
