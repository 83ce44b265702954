' Shows a chosen sales representative's field activity on a DevExpress map: visits in a date
' range, a movement trail and, on demand, all partners, each in its own vector layer fed by a list
' adapter. Load creates the three adapters and then the layers that use them. The two buttons
' check the date range, call the CloudRMServisi6 WCF service, turn the returned rows into CRMLista
' or CRMKretanje lists and assign the adapter as the layer's data. Visit rows are also kept in
' dtPosjete, which a grid panel shows when it is toggled on in place of the map. The grid layout
' and the window size and position are saved per user.
Imports DevExpress.Map
Imports DevExpress.Data
Imports DevExpress.XtraMap
Imports System.ServiceModel
Public Class CRMMapa


    ''' <summary>
    ''' Each layer is paired with the adapter of the same prefix: the adapter supplies its list, and
    ''' the button handlers or the partner toggle assign it to the layer's Data.
    ''' </summary>
    Private posjeteItemLayer As VectorItemsLayer
    Private partneriItemLayer As VectorItemsLayer
    Private posjeteAdapter As ListSourceDataAdapter
    Private partneriAdapter As ListSourceDataAdapter
    Private kretanjeItemLayer As VectorItemsLayer
    Private kretanjeAdapter As ListSourceDataAdapter

    ''' <summary>
    ''' Stays True until the end of CRMMapa_Load, so cboOpcije_EditValueChanged ignores value
    ''' changes while the option combo is being populated.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Grid layout file in the user's Documents folder. LoadUserSettings restores the saved size
    ''' and position only when this file exists, so deleting it turns off all restoring.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_MapaForm_GV.xml"

    Dim bDodaoLegenduPosjeteVec As Boolean = False
    ''' <summary>
    ''' Holds the visit rows from the last refresh and is what GCPartneri shows.
    ''' getLokacijeKomercijalistaList replaces the object, so the grid must be bound again after
    ''' each refresh.
    ''' </summary>
    Dim dtPosjete As New DataTable("tacke")
    Private Const bingKljuc As String = "YOUR_BING_MAPS_KEY"


    ''' <summary>
    ''' Backing fields for the map tooltip. They are created together by CreateSuperToolTip the
    ''' first time any of the three properties below is read.
    ''' </summary>
    Private superToolTip_Renamed As DevExpress.Utils.SuperToolTip
    Private titleItem_Renamed As DevExpress.Utils.ToolTipTitleItem
    Private contentItem_Renamed As DevExpress.Utils.ToolTipItem


    ''' <summary>
    ''' Releases the visit table and the layers and adapters created in CRMMapa_Load when the form
    ''' closes.
    ''' </summary>
    Private Sub CRMMapa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If dtPosjete IsNot Nothing Then
            dtPosjete.Clear()
            dtPosjete.Dispose()
        End If

        posjeteItemLayer.Dispose()
        partneriItemLayer.Dispose()
        kretanjeItemLayer.Dispose()
        posjeteAdapter.Dispose()
        partneriAdapter.Dispose()
        kretanjeAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' LoadUserSettings runs after InitializeComponent because it restores the layout into
    ''' GVPartneri and sets the form's size and location.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        LoadUserSettings()

    End Sub

    ''' <summary>
    ''' Order matters here: the three adapters exist before any layer is given data. The option
    ''' combo is filled while isLoading is True, so its change handler does nothing yet.
    ''' </summary>
    Private Sub CRMMapa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        bDodaoLegenduPosjeteVec = False

        Resursi()
        PopulateComboBoxova()
        KreirajListAdapter()
        KreirajPartneriListAdapter()
        KreirajKretanjeListAdapter()

        PopulateComboOpcije()


        ' Visit layer. The tooltip pattern fills each {Name} from the attribute mappings in
        ' KreirajListAdapter.
        posjeteItemLayer = New VectorItemsLayer()
        posjeteItemLayer.ToolTipPattern = "Napomena:  {Napomena}" & vbCrLf & "Vrsta:  {Vrsta}" & vbCrLf + "{Udaljenost}" & vbCrLf + "{Dokument}"
        ' The single-key colorizer gives the legend added below one entry for this layer.
        posjeteItemLayer.Colorizer = CreateColorizer()

        ' Fill and stroke are transparent for normal and highlighted items, so each item shows
        ' only through its image. The image index differs per layer (0 visits, 1 partners, 2
        ' movement).
        posjeteItemLayer.ItemImageIndex = 0
        posjeteItemLayer.HighlightedItemStyle.Fill = Color.Transparent
        posjeteItemLayer.HighlightedItemStyle.Stroke = Color.Transparent
        posjeteItemLayer.ItemStyle.Fill = Color.Transparent
        posjeteItemLayer.ItemStyle.Stroke = Color.Transparent
        posjeteItemLayer.ZIndex = 100

        posjeteItemLayer.EnableHighlighting = True
        Mapa.Layers.Add(posjeteItemLayer)

        Mapa.Legends.Add(New DevExpress.XtraMap.ColorListLegend() With {.Layer = posjeteItemLayer})
        bDodaoLegenduPosjeteVec = True

        ' Partner layer is added now with no data; TogglePartneri_Toggled fills it, or removes it
        ' from the map.
        partneriItemLayer = New VectorItemsLayer()
        partneriItemLayer.Visible = True
        partneriItemLayer.ToolTipPattern = "Adresa: {Adresa}" & vbCrLf & "Telefon: {Telefon}"
        partneriItemLayer.Colorizer = CreatePartneriColorizer()

        partneriItemLayer.ItemImageIndex = 1
        partneriItemLayer.HighlightedItemStyle.Fill = Color.Transparent
        partneriItemLayer.HighlightedItemStyle.Stroke = Color.Transparent
        partneriItemLayer.ItemStyle.Fill = Color.Transparent
        partneriItemLayer.ItemStyle.Stroke = Color.Transparent
        partneriItemLayer.ZIndex = 100
        Mapa.Layers.Add(partneriItemLayer)
        Mapa.Legends.Add(New DevExpress.XtraMap.ColorListLegend() With {.Layer = partneriItemLayer})

        ' Movement layer, filled by btnKretanjeKoemrc_Click. Its tooltip uses the Adresa and
        ' Vrijeme attributes mapped in KreirajKretanjeListAdapter.
        kretanjeItemLayer = New VectorItemsLayer()
        kretanjeItemLayer.Visible = True
        kretanjeItemLayer.ToolTipPattern = "Adresa: {Adresa}" & vbCrLf & "Vrijeme: {Vrijeme}"
        kretanjeItemLayer.Colorizer = CreateKretanjeColorizer()

        kretanjeItemLayer.ItemImageIndex = 2
        kretanjeItemLayer.HighlightedItemStyle.Fill = Color.Transparent
        kretanjeItemLayer.HighlightedItemStyle.Stroke = Color.Transparent
        kretanjeItemLayer.ItemStyle.Fill = Color.Transparent
        kretanjeItemLayer.ItemStyle.Stroke = Color.Transparent
        kretanjeItemLayer.ZIndex = 100
        Mapa.Layers.Add(kretanjeItemLayer)
        Mapa.Legends.Add(New DevExpress.XtraMap.ColorListLegend() With {.Layer = kretanjeItemLayer})

        ' Binds the grid to the still-empty visit table, so the grid has a source before the first
        ' refresh.
        GCPartneri.DataSource = dtPosjete

        isLoading = False

    End Sub

    ''' <summary>
    ''' Fills control texts and grid captions from LR lookups, and sets the default range from the
    ''' first of this month to today.
    ''' </summary>
    Private Sub Resursi()
        btnOsvjeziKomercijalistu.Text = LR(2220, 0)

        btnKretanjeKoemrc.Text = "&Kretanje"
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        GCKomercijalisti.Text = LR(3340, -1)

        ' Builds the first day of the current month, such as 1 March 2024 for any day in March
        ' 2024, independent of the current culture's date order.
        deOdDatuma.EditValue = FMDT(New DateTime(Year(Now), Month(Now), 1), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        colCRM_PARTNER.Caption = LR(452, -1) + "#"
        colPartnerNaziv.Caption = LR(452, -1)
        colVrstaCRM.Caption = LR(350, -1)
        colCRM_SIFRA.Caption = LR(181, -1)
        colCRM_NAPOMENA.Caption = LR(290, -1)
        colCRM_STATUS.Caption = LR(462, -1)
        colCRM_DATUM_VRIJEME.Caption = LR(261, -1)
        colCRM_OTACID.Caption = LR(2279, -1)
        colCRM_ODGOVOR.Caption = LR(3341, -1)
        colCRM_VRIJEMEOD.Caption = LR(1453, -1)
        colCRM_VRIJEMEDO.Caption = LR(1454, -1)
        colTrajanjePosjete.Caption = LR(372, -1)
        colCRM_LATITUDE.Caption = "Latitude"
        colCRM_LONGITUDE.Caption = "Longitude"
        colCRM_DATUM.Caption = LR(261, -1)
        colUdaljenost.Caption = LR(3342, -1)
        colDOK.Caption = LR(451, -1)

        colRMZ_DATDOK.Caption = LR(445, -1)
        colRMZ_VD.Caption = "VD"

        colUserName.Caption = LR(6, -1)
    End Sub

    ''' <summary>
    ''' Loads the movement trail for the chosen representative. Its range limit is tighter than the
    ''' visit refresh: DateDiff counts day boundaries, so the 1st to the 11th (10) is allowed and
    ''' the 1st to the 12th (11) is refused.
    ''' </summary>
    Private Sub btnKretanjeKoemrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKretanjeKoemrc.Click
        If LookUpKomercijalisti.EditValue = Nothing Then
            WarningMessage("Odaberite komercijalistu!")
            Exit Sub
        End If


        ' These defaults are overwritten by the editor values. If the conversion fails, the Catch
        ' shows the message and nothing is loaded.
        Dim startDate As DateTime = DateAdd(DateInterval.Day, -7, Now)
        Dim stopDate As DateTime = Now

        Try
            startDate = CDate(deOdDatuma.EditValue)
            stopDate = CDate(deDodatuma.EditValue)
            Dim dDaysDifferent As Long = DateDiff(DateInterval.Day, startDate, stopDate)
            If dDaysDifferent > 10 Then
                WarningMessage("Ne možete analizirati period duži od 10 dana!")
                Exit Sub
            End If


            If dDaysDifferent < 0 Then
                WarningMessage("Krajnji datum ne može biti manji od početnog!")
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' Shows the movement layer and hides the visit layer. The partner layer is left as it is.
        NamjestiVidljiviLayer(1)
        ' OsvjeziKretanjeAdapter reads the same date editors again and widens them to whole days
        ' before calling the service.
        kretanjeItemLayer.Data = OsvjeziKretanjeAdapter()


    End Sub

    ''' <summary>
    ''' Loads visits for the chosen representative. Ranges whose day-boundary count is over 100 are
    ''' refused, and so is a stop date before the start date.
    ''' </summary>
    Private Sub btnOsvjezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOsvjeziKomercijalistu.Click
        If LookUpKomercijalisti.EditValue = Nothing Then
            WarningMessage("Odaberite komercijalistu!")
            Exit Sub
        End If


        Dim startDate As DateTime = DateAdd(DateInterval.Day, -7, Now)
        Dim stopDate As DateTime = Now

        Try
            startDate = CDate(deOdDatuma.EditValue)
            stopDate = CDate(deDodatuma.EditValue)
            Dim dDaysDifferent As Long = DateDiff(DateInterval.Day, startDate, stopDate)
            If dDaysDifferent > 100 Then
                WarningMessage("Ne možete analizirati period duži od 3 mjeseca!")
                Exit Sub
            End If


            If dDaysDifferent < 0 Then
                WarningMessage("Krajnji datum ne može biti manji od početnog!")
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try


        ' Shows the visit layer and hides the movement layer before its data is replaced.
        NamjestiVidljiviLayer(0)
        ' Besides returning the adapter, this call replaces dtPosjete with the new table. The grid
        ' is bound again only if it is visible; otherwise PripremiGrid binds it when the grid is
        ' toggled on.
        posjeteItemLayer.Data = OsvjeziAdapterKomercijalista()
        If GCPartneri.Visible = True Then
            GCPartneri.DataSource = dtPosjete
        End If


    End Sub

    ''' <summary>
    ''' Starts the lookup load on a thread-pool thread through the delegate's BeginInvoke, so the
    ''' form opens without waiting for the service.
    ''' </summary>
    Private Sub PopulateComboBoxova()
        Dim somedelegate2 As New ComboDelegat(AddressOf PopulatelookupKomercijalista)
        somedelegate2.BeginInvoke(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Runs off the UI thread. The WCF client is closed after a successful call and aborted on
    ''' failure, the usual way to release a channel that may have faulted.
    ''' </summary>
    Private Sub PopulatelookupKomercijalista()


        Dim ws6 As New CloudRMServisi6.CloudRMServisi6Client
        ws6.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws6.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws6.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))
        Dim dsKomercijalisti As New DataSet("Komercijala")
        Try
            dsKomercijalisti = ws6.Mape_LookupKomercijalista(gFirmaGUID)
            ws6.Close()
        Catch ex As Exception
            ws6.Abort()
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try

        ' If the service call failed, dsKomercijalisti is still the empty DataSet and the lookup stays
        ' empty.
        If dsKomercijalisti.Tables.Count > 0 Then
            Dim somelookdelegate As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
            ' Control.Invoke moves the binding onto the UI thread, because controls may only be
            ' changed from the thread that created them.
            Me.Invoke(somelookdelegate, dsKomercijalisti.Tables(0))
        End If


    End Sub


    ''' <summary>
    ''' Binds the representative lookup. Its columns "VM" and "DM" become the selected value and the
    ''' shown text, and "DM" is the only column in the popup.
    ''' </summary>
    Private Sub DisplayDataDelegatComboSkladista(ByVal myDT As DataTable)


        LookUpKomercijalisti.Properties.DataSource = myDT
        LookUpKomercijalisti.Properties.ValueMember = "VM"
        LookUpKomercijalisti.Properties.DisplayMember = "DM"

        Dim myLookUpColInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpKomercijalisti.Properties.Columns.Add(myLookUpColInfo)
        myDT.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the visit list for the map and fills in dtPosjete for the grid. Each row gets a visit
    ''' duration, a document description and a distance text, written both to the list item and to
    ''' the row.
    ''' </summary>
    Private Function getLokacijeKomercijalistaList() As List(Of CRMLista)

        Dim _klijenti As New List(Of CRMLista)
        Dim klijent As CRMLista

        Dim ws6 As New CloudRMServisi6.CloudRMServisi6Client
        ws6.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws6.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws6.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))


        Dim startDate As DateTime = DateAdd(DateInterval.Day, -7, Now)
        Dim stopDate As DateTime = Now

        Try
            startDate = CDate(deOdDatuma.EditValue)
            stopDate = CDate(deDodatuma.EditValue)
            ' Widens the range to whole days, from 00:00:00 on the start day to 23:59:59 on the
            ' stop day, so visits later on the stop day are included.
            startDate = New DateTime(Year(startDate), Month(startDate), DateAndTime.Day(startDate), 0, 0, 0)
            stopDate = New DateTime(Year(stopDate), Month(stopDate), DateAndTime.Day(stopDate), 23, 59, 59)

            ' If this call throws, dtPosjete is replaced by an empty "tacke" table, so the loop
            ' below runs over zero rows.
            dtPosjete = ws6.Mape_Tacke_komercijalista_Dani(gFirmaGUID, LookUpKomercijalisti.EditValue, startDate, stopDate).Tables(0)
            ws6.Close()
        Catch ex As Exception
            ws6.Abort()
            dtPosjete = New DataTable("tacke")
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try

        Dim dok As String = ""
        For i As Integer = 0 To dtPosjete.Rows.Count - 1
            ' Writes the computed duration into the row so the grid's duration column shows it.
            dtPosjete.Rows(i)("TrajanjePosjete") = TrajanjePosjete(dtPosjete.Rows(i)("CRM_VRIJEMEOD"), dtPosjete.Rows(i)("CRM_VRIJEMEDO"))
            dok = ""
            klijent = New CRMLista
            klijent.Lat = dtPosjete.Rows(i)("CRM_LATITUDE")
            klijent.Lon = dtPosjete.Rows(i)("CRM_LONGITUDE")
            klijent.Napomena = dtPosjete.Rows(i)("CRM_NAPOMENA")
            klijent.Odgovor = dtPosjete.Rows(i)("CRM_ODGOVOR")
            ' Partner coordinates go through NullToNula and CDbl. A value of 0 is later taken to
            ' mean that the partner's location is unknown.
            klijent.P_Lat = CDbl(NullToNula(dtPosjete.Rows(i)("P_LATITUDE")))
            klijent.P_Lon = CDbl(NullToNula(dtPosjete.Rows(i)("P_LONGITUDE")))
            klijent.Partner = dtPosjete.Rows(i)("CRM_PARTNER")
            klijent.PartnerNaziv = dtPosjete.Rows(i)("PartnerNaziv")
            klijent.VrijemeDo = dtPosjete.Rows(i)("CRM_VRIJEMEDO")
            klijent.VrijemeOd = dtPosjete.Rows(i)("CRM_VRIJEMEOD")

            ' A visit type ID of 100 is labelled "Kreiran dokument" in place of the type name from
            ' the row.
            If dtPosjete.Rows(i)("CRM_VR_ID") = 100 Then
                klijent.VrstaCRM = "Kreiran dokument"
            Else

                klijent.VrstaCRM = dtPosjete.Rows(i)("VrstaCRM")
            End If


            ' With no document the text is "Dokument: N/A". Otherwise RMZ_VD chooses the label:
            ' for example RMZ_VD 20 with DOK "123" gives "Kreirana narudžba: 123 (date)", and 30
            ' or more gives "Kreiran predračun: ...".
            If NullToPrazno(dtPosjete.Rows(i)("DOK")) = "" Then
                dok = "Dokument: N/A"
            Else
                If CShort(dtPosjete.Rows(i)("RMZ_VD")) < 30 Then
                    dok = "Kreirana narudžba: "
                Else
                    dok = "Kreiran predračun: "
                End If
                dok = dok & dtPosjete.Rows(i)("DOK") & " (" & FMDT(dtPosjete.Rows(i)("RMZ_DATDOK"), DateFormat.ShortDate) & ")"

            End If
            klijent.KreiraniDokument = dok
            dok = ""
            ' The distance is computed only when the partner latitude is non-zero. The GetDistance
            ' result is multiplied by 1000 before formatDistanceBetween formats it.
            If klijent.P_Lat <> 0 Then
                Dim geoPointLokacijaPosjete As GeoPoint = New GeoPoint(dtPosjete.Rows(i)("CRM_LATITUDE"), dtPosjete.Rows(i)("CRM_LONGITUDE"))
                Dim geoPointLokacijaPartnera As GeoPoint = New GeoPoint(dtPosjete.Rows(i)("P_LATITUDE"), dtPosjete.Rows(i)("P_LONGITUDE"))
                Dim udaljenost As Double = LocationHelper.GetDistance(geoPointLokacijaPosjete, geoPointLokacijaPartnera)
                udaljenost = udaljenost * 1000
                dok = "Na udaljenosti: " & LocationHelper.formatDistanceBetween(udaljenost)
                klijent.Udaljenost = dok

            Else
                dok = "Udaljenost neodređena"
                klijent.Udaljenost = dok

            End If
            ' dok now holds the distance text, not the document text, so the grid's Udaljenost
            ' column gets the distance.
            dtPosjete.Rows(i)("Udaljenost") = dok
            _klijenti.Add(klijent)
        Next
        ' Marks the computed duration and distance edits as unchanged, so the table reads as
        ' freshly loaded.
        dtPosjete.AcceptChanges()
        Return _klijenti


    End Function


#Region "Komercijalisti mape - lista"
    ''' <summary>
    ''' Maps the CRMLista properties to map attributes. Each Name here must match a {placeholder} in
    ''' the visit layer's ToolTipPattern, and "Partner" is read as the tooltip title.
    ''' </summary>
    Private Sub KreirajListAdapter()
        posjeteAdapter = New ListSourceDataAdapter()
        posjeteAdapter.Mappings.Latitude = "Lat"
        posjeteAdapter.Mappings.Longitude = "Lon"
        posjeteAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "PartnerNaziv", .Name = "Partner", .ValueType = FieldValueType.String})
        posjeteAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Napomena", .Name = "Napomena", .ValueType = FieldValueType.String})
        posjeteAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "VrstaCRM", .Name = "Vrsta", .ValueType = FieldValueType.String})
        posjeteAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Udaljenost", .Name = "Udaljenost", .ValueType = FieldValueType.String})
        posjeteAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "KreiraniDokument", .Name = "Dokument", .ValueType = FieldValueType.String})

    End Sub

    ''' <summary>
    ''' Replaces the adapter's list and returns the same adapter instance for the layer's Data.
    ''' </summary>
    Private Function OsvjeziAdapterKomercijalista() As IMapDataAdapter
        posjeteAdapter.DataSource = getLokacijeKomercijalistaList()
        Return posjeteAdapter
    End Function


    ''' <summary>
    ''' The three colorizers differ only in color and key ("A", "B", "C"). Each gives its layer's
    ''' legend one named entry.
    ''' </summary>
    Private Function CreateColorizer() As MapColorizer
        Dim colorizer As KeyColorColorizer = New KeyColorColorizer()

        colorizer.Colors.Add(Color.Coral)
        colorizer.Keys.Add(New ColorizerKeyItem() With {.Key = "A", .Name = "Komercijalist"})
        colorizer.ItemKeyProvider = New ArgumentItemKeyProvider()
        Return colorizer
    End Function

    Private Function CreatePartneriColorizer() As MapColorizer
        Dim colorizer As KeyColorColorizer = New KeyColorColorizer()

        colorizer.Colors.Add(Color.Orange)
        colorizer.Keys.Add(New ColorizerKeyItem() With {.Key = "B", .Name = "Partneri"})

        colorizer.ItemKeyProvider = New ArgumentItemKeyProvider()
        Return colorizer
    End Function
    Private Function CreateKretanjeColorizer() As MapColorizer
        Dim colorizer As KeyColorColorizer = New KeyColorColorizer()

        colorizer.Colors.Add(Color.LightBlue)
        colorizer.Keys.Add(New ColorizerKeyItem() With {.Key = "C", .Name = "Kretanje"})

        colorizer.ItemKeyProvider = New ArgumentItemKeyProvider()
        Return colorizer
    End Function

    ''' <summary>
    ''' Handles only map items. The generated tooltip text becomes the content, the item's Partner
    ''' attribute becomes the title, and AutoHide False keeps it open while the pointer stays on the
    ''' item.
    ''' </summary>
    Private Sub ToolTip_BeforeShow(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerShowEventArgs) Handles ToolTip.BeforeShow
        Dim item As MapItem = TryCast(e.SelectedObject, MapItem)
        If item IsNot Nothing Then
            UpdateSuperToolTip(e.ToolTip, item)

            e.AutoHide = False
            e.SuperTip = SuperToolTip
        End If
    End Sub


    ''' <summary>
    ''' Creates all three tooltip objects together, so after any one property triggers it, the other
    ''' two properties also find their fields set. The width is capped at 350.
    ''' </summary>
    Private Sub CreateSuperToolTip()
        superToolTip_Renamed = New DevExpress.Utils.SuperToolTip() With {.MaxWidth = 350}

        titleItem_Renamed = New DevExpress.Utils.ToolTipTitleItem()
        contentItem_Renamed = New DevExpress.Utils.ToolTipItem()

        superToolTip_Renamed.Items.Add(titleItem_Renamed)
        superToolTip_Renamed.Items.Add(contentItem_Renamed)
    End Sub


    ''' <summary>
    ''' Every layer's adapter maps an attribute named "Partner", so items from all three layers have
    ''' a title.
    ''' </summary>
    Private Sub UpdateSuperToolTip(ByVal content As String, ByVal item As DevExpress.XtraMap.MapItem)
        ContentItem.Text = content
        If item IsNot Nothing Then
            Dim title As String = item.Attributes("Partner").Value.ToString()
            TitleItem.Text = title
        End If
    End Sub

    ''' <summary>
    ''' Lazy accessors. Reading any of the three properties creates the shared tooltip on first use.
    ''' </summary>
    Protected ReadOnly Property SuperToolTip() As DevExpress.Utils.SuperToolTip
        Get
            If superToolTip_Renamed Is Nothing Then
                CreateSuperToolTip()
            End If
            Return superToolTip_Renamed
        End Get
    End Property

    Protected ReadOnly Property TitleItem() As DevExpress.Utils.ToolTipTitleItem
        Get
            If titleItem_Renamed Is Nothing Then
                CreateSuperToolTip()
            End If
            Return titleItem_Renamed
        End Get
    End Property

    Protected ReadOnly Property ContentItem() As DevExpress.Utils.ToolTipItem
        Get
            If contentItem_Renamed Is Nothing Then
                CreateSuperToolTip()
            End If
            Return contentItem_Renamed
        End Get
    End Property

    ''' <summary>
    ''' 0 shows visits and hides movement; any other value does the reverse. The partner layer is
    ''' not affected.
    ''' </summary>
    Private Sub NamjestiVidljiviLayer(ByVal ulaz As Int16)
        If ulaz = 0 Then
            kretanjeItemLayer.Visible = False
            posjeteItemLayer.Visible = True
        Else
            posjeteItemLayer.Visible = False
            kretanjeItemLayer.Visible = True
        End If


    End Sub
#End Region


#Region "Komercijalist kretanje"
    ''' <summary>
    ''' CRMKretanje properties to attributes. Vrijeme is typed DateTime so the {Vrijeme} tooltip
    ''' placeholder shows it as a date and time.
    ''' </summary>
    Private Sub KreirajKretanjeListAdapter()
        kretanjeAdapter = New ListSourceDataAdapter()
        kretanjeAdapter.Mappings.Latitude = "Lat"
        kretanjeAdapter.Mappings.Longitude = "Lon"
        kretanjeAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Partner", .Name = "Partner", .ValueType = FieldValueType.String})
        kretanjeAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Adresa", .Name = "Adresa", .ValueType = FieldValueType.String})
        kretanjeAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Vrijeme", .Name = "Vrijeme", .ValueType = FieldValueType.DateTime})

    End Sub

    Private Function OsvjeziKretanjeAdapter() As IMapDataAdapter
        kretanjeAdapter.DataSource = getKretanjeKomercijaliste()
        Return kretanjeAdapter
    End Function

    ''' <summary>
    ''' Fetches movement points for the chosen representative and widened date range. Because
    ''' data_krt starts as an empty DataSet, a failed call leaves Tables.Count at 0 and the list
    ''' empty.
    ''' </summary>
    Private Function getKretanjeKomercijaliste() As List(Of CRMKretanje)
        Dim _klijenti As New List(Of CRMKretanje)
        Dim klijent As CRMKretanje

        Dim ws6 As New CloudRMServisi6.CloudRMServisi6Client
        ws6.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws6.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws6.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))

        Dim data_krt As New DataSet("Kretanje")


        Dim startDate As DateTime = DateAdd(DateInterval.Day, -7, Now)
        Dim stopDate As DateTime = Now

        Try
            startDate = CDate(deOdDatuma.EditValue)
            stopDate = CDate(deDodatuma.EditValue)
            startDate = New DateTime(Year(startDate), Month(startDate), DateAndTime.Day(startDate), 0, 0, 0)
            stopDate = New DateTime(Year(stopDate), Month(stopDate), DateAndTime.Day(stopDate), 23, 59, 59)
            data_krt = ws6.Mape_Tacke_User_Datum(gFirmaGUID, LookUpKomercijalisti.EditValue, startDate, stopDate)
            ws6.Close()
        Catch ex As Exception
            ws6.Abort()
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try

        If data_krt.Tables.Count > 0 Then
            For i As Integer = 0 To data_krt.Tables(0).Rows.Count - 1
                klijent = New CRMKretanje
                klijent.Lat = data_krt.Tables(0).Rows(i)("Lat")
                klijent.Lon = data_krt.Tables(0).Rows(i)("Lon")
                klijent.Partner = data_krt.Tables(0).Rows(i)("Partner")
                klijent.Adresa = data_krt.Tables(0).Rows(i)("Adresa")
                ' The service column is datum_vrijeme, but the list property and attribute are
                ' named Vrijeme.
                klijent.Vrijeme = data_krt.Tables(0).Rows(i)("datum_vrijeme")

                _klijenti.Add(klijent)
            Next
        End If
        Return _klijenti


    End Function

#End Region

#Region "Partneri"
    ''' <summary>
    ''' Turning on adds the layer if it is missing and reloads all partners. Turning off removes the
    ''' layer from the map but keeps the object, so it can be added again.
    ''' </summary>
    Private Sub TogglePartneri_Toggled(sender As System.Object, e As System.EventArgs) Handles TogglePartneri.Toggled
        If TogglePartneri.EditValue = True Then
            KreirajPartneriLayer()
            partneriItemLayer.Data = OsvjeziAdapterPartnera()
        Else
            SkiniPartneriLayer()
        End If

    End Sub

    Private Sub KreirajPartneriLayer()
        If Not Mapa.Layers.Contains(partneriItemLayer) Then
            Mapa.Layers.Add(partneriItemLayer)
        End If
    End Sub

    Private Sub SkiniPartneriLayer()
        If Not partneriItemLayer Is Nothing Then
            Mapa.Layers.Remove(partneriItemLayer)
        End If
    End Sub


    ''' <summary>
    ''' CRMPartneri to attributes. Tel is shown as "Telefon" in the partner tooltip.
    ''' </summary>
    Private Sub KreirajPartneriListAdapter()
        partneriAdapter = New ListSourceDataAdapter()
        partneriAdapter.Mappings.Latitude = "Lat"
        partneriAdapter.Mappings.Longitude = "Lon"
        partneriAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "PartnerNaziv", .Name = "Partner", .ValueType = FieldValueType.String})
        partneriAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Adresa", .Name = "Adresa", .ValueType = FieldValueType.String})
        partneriAdapter.AttributeMappings.Add(New MapItemAttributeMapping() With {.Member = "Tel", .Name = "Telefon", .ValueType = FieldValueType.String})

    End Sub

    Private Function OsvjeziAdapterPartnera() As IMapDataAdapter
        partneriAdapter.DataSource = getLokacijePartnera()
        Return partneriAdapter
    End Function


    ''' <summary>
    ''' Loads partners for the whole firm. Neither the chosen representative nor the dates are used.
    ''' A failed call leaves the empty initial DataSet and returns an empty list.
    ''' </summary>
    Private Function getLokacijePartnera() As List(Of CRMPartneri)
        Dim _klijenti As New List(Of CRMPartneri)
        Dim klijent As CRMPartneri

        Dim ws6 As New CloudRMServisi6.CloudRMServisi6Client
        ws6.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws6.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws6.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))

        Dim data_partneri As New DataSet("PartneriDS")
        Try
            data_partneri = ws6.Mape_Pregled_Partnera(gFirmaGUID)
            ws6.Close()
        Catch ex As Exception
            ws6.Abort()
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
        End Try

        If data_partneri.Tables.Count > 0 Then
            For i As Integer = 0 To data_partneri.Tables(0).Rows.Count - 1
                klijent = New CRMPartneri
                klijent.Lat = data_partneri.Tables(0).Rows(i)("PLat")
                klijent.Lon = data_partneri.Tables(0).Rows(i)("PLon")
                klijent.Partner = data_partneri.Tables(0).Rows(i)("Sifra")
                klijent.PartnerNaziv = data_partneri.Tables(0).Rows(i)("PartnerNaziv")
                klijent.Adresa = data_partneri.Tables(0).Rows(i)("Adresa")
                klijent.Centrala = data_partneri.Tables(0).Rows(i)("Centrala")
                klijent.Tel = data_partneri.Tables(0).Rows(i)("Tel")
                _klijenti.Add(klijent)
            Next
        End If
        Return _klijenti


    End Function

#End Region

#Region "Opcije za combo"
    ''' <summary>
    ''' Builds the option list: ID 0 saves settings, 1 deletes them, 2 opens the AMI device view.
    ''' The IDs must match the cases in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")

        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow

        dr = dt.NewRow
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)


        dr = dt.NewRow
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)


        dr = dt.NewRow
        dr("ID") = 2
        dr("Naziv") = "Pregled AMI uređaja"
        dt.Rows.Add(dr)


        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim tlookInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)

        cboOpcije.Properties.Columns.Add(tlookInfo)

    End Sub

    ''' <summary>
    ''' Acts like a command menu. After running the chosen action it clears the value, so choosing
    ''' the same option again raises a change. The change caused by that reset arrives with Nothing
    ''' and is skipped.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then
            Exit Sub
        End If
        Dim odabranaVrijednost As Object = cboOpcije.EditValue
        If odabranaVrijednost IsNot Nothing Then
            Select Case odabranaVrijednost.ToString()
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    PregledAMIUredjaja()

            End Select
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the device form as a sibling MDI child with an empty Android ID.
    ''' </summary>
    Private Sub PregledAMIUredjaja()
        Dim newCRMAMI As New CRMAMIUredjaji
        newCRMAMI.MdiParent = Me.MdiParent
        newCRMAMI.prosljedjeniAndroidID = ""
        newCRMAMI.Show()

    End Sub


    ''' <summary>
    ''' Runs from the constructor. The layout is restored only when the XML file exists. The size,
    ''' location and start position are read inside a Try with an empty Catch, so a missing or
    ''' invalid setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            GCPartneri.ForceInitialize()
            GVPartneri.RestoreLayoutFromXml(putDoXML)
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the
                ' restored Location below is used.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Column filters are cleared before the layout is saved so they are not stored with it. Each
    ''' setting's key has the form "UserID|FormName|Name", the same keys LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        Me.GVPartneri.ClearColumnsFilter()
        Me.GVPartneri.SaveLayoutToXml(putDoXML)

        Dim tmp As New classUserSettings(GetUser.UserID, Me.Name.ToString())

        tmp.SettingName = "Size"
        tmp.Value1 = CStr(Me.ClientSize.Width)
        tmp.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(tmp, GetUser.UserID & "|" & Me.Name.ToString() & "|Size")

        tmp = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        tmp.SettingName = "Location"

        tmp.Value1 = CStr(Me.Location.X)
        tmp.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(tmp, GetUser.UserID & "|" & Me.Name.ToString() & "|Location")


        tmp = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        tmp.SettingName = "StartUp"
        tmp.Value1 = 0
        tmp.Value2 = 0
        GetUser.UserSettings.Save(tmp, GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp")

    End Sub

    ''' <summary>
    ''' Deletes only the layout file and closes the form. The stored size and location remain, but
    ''' LoadUserSettings no longer reads them because it first checks for the file.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub


#End Region


    ''' <summary>
    ''' The map and the grid panel share the space, and only one of them is visible at a time.
    ''' </summary>
    Private Sub TogleGrid_Toggled(sender As System.Object, e As System.EventArgs) Handles TogleGrid.Toggled
        If TogleGrid.EditValue = True Then
            Mapa.Visible = False
            panelGrid.Visible = True
            PripremiGrid()
        Else
            panelGrid.Visible = False
            Mapa.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Binds the grid again because dtPosjete may be a new table since the last refresh.
    ''' </summary>
    Private Sub PripremiGrid()
        GCPartneri.DataSource = dtPosjete

    End Sub

    ''' <summary>
    ''' Gets the whole minutes from DateDiff and takes off 60 for each hour. For example, 135
    ''' minutes gives "2 sat(a) i 15 minuta", and 45 gives "45 minuta". A negative difference skips
    ''' the loop and is shown as negative minutes.
    ''' </summary>
    Private Function TrajanjePosjete(ByVal vrijemeOd As DateTime, ByVal vrijemeDo As DateTime) As String
        Dim trajanje As String = ""
        Dim sati As Integer = 0
        Dim min As Integer = 0
        Dim dMin As Long = DateDiff(DateInterval.Minute, vrijemeOd, vrijemeDo)
        min = dMin
        While dMin >= 60
            Dim preostala As Integer = dMin - 60
            sati = sati + 1
            min = preostala
            dMin = preostala
        End While

        If sati > 0 Then
            trajanje = sati & " sat(a) i " & min & " minuta"
        Else
            trajanje = min & " minuta"
        End If
        Return trajanje
    End Function


    ''' <summary>
    ''' Hit-tests at the mouse position in grid coordinates. Only non-negative handles, which are
    ''' data rows, open the device form for that row's CRM_ANDROID.
    ''' </summary>
    Private Sub GCPartneri_DoubleClick(sender As Object, e As System.EventArgs) Handles GCPartneri.DoubleClick
        Dim dodijeljenHandle As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVPartneri.CalcHitInfo((TryCast(sender, Control)).PointToClient(Control.MousePosition))
        If dodijeljenHandle.RowHandle >= 0 Then
            Dim row As DataRow = GVPartneri.GetDataRow(dodijeljenHandle.RowHandle)
            If row IsNot Nothing Then
                ' Otvoriti uređaj
                IzmjeniUredjaj(row("CRM_ANDROID").ToString)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same as PregledAMIUredjaja, but passes the Android ID from the clicked row.
    ''' </summary>
    Private Sub IzmjeniUredjaj(ByVal android_ID As String)
        Dim newCRMAMI As New CRMAMIUredjaji
        newCRMAMI.MdiParent = Me.MdiParent
        newCRMAMI.prosljedjeniAndroidID = android_ID
        newCRMAMI.Show()

    End Sub

    ''' <summary>
    ''' ComboDelegat is started with BeginInvoke for the background lookup load; DataDelegat carries
    ''' the result table back through Control.Invoke.
    ''' </summary>
    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)

End Class
