' Members of CjenDobavBeldeliaForm that its other pieces use but none declares.
Imports System.IO
Imports System.Threading

Partial Public Class CjenDobavBeldeliaForm

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GControl.ForceInitialize()
        gvCjeneDobavljaca.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The texts of the form in the user's language (as in CjenovniciDobavljaciForm for the same controls).</summary>
    Private Sub Resursi()
        Dim tekstovi As New Dictionary(Of Control, String) From {
            {Me, LR(1456, -1)}, {lblTIP, LR(1140, -1)}, {xTP1, LR(3093, -1)}, {xTP2, LR(1456, -1)}, {xTP3, LR(3222, -1)},
            {lblOdabirDatoteke, LR(2078, -1)}, {lblDobavljac, LR(497, -1)}, {btnOtkazImport, LR(15, 0)}, {btnPregled, LR(1189, 0)}}
        For Each tekst In tekstovi
            tekst.Key.Text = tekst.Value
        Next

        ' The supplier price-list columns get the resource numbers CjenovniciDobavljaciForm gives
        ' the same columns.
        Dim natpisi As New Dictionary(Of DevExpress.XtraGrid.Columns.GridColumn, String) From {
            {colCD_KATBR, LR(340, -1)}, {colCD_TARIFA, LR(200, -1)}, {colCD_FC, LR(1206, -1)}, {colCD_ZT, LR(1221, -1) & " %"},
            {colCD_NC, LR(1081, -1)}, {colCD_CIJENABEZ, LR(1995, -1)}, {colCD_CIJENASA, LR(1998, -1)},
            {colCD_DOBAVLJAC, LR(497, -1) & " #"}, {colDobavljac, LR(497, -1)}, {colCD_DATUM, LR(261, -1)},
            {colCD_MARZAPOS, LR(1035, -1) & " %"}, {colCD_EAN13, LR(339, -1)}, {colCD_MASABRUTO, LR(778, -1) & " " & LR(342, -1)},
            {colCD_MASANETO, LR(824, -1) & " " & LR(342, -1)}, {colCD_ZAPREMINA, LR(1779, -1)}, {colCD_PAKOVANJE, LR(2037, -1)},
            {colCD_SIFRA, LR(181, -1)}, {colCD_NAZIV, LR(336, -1)}, {colCD_MARKA, LR(436, -1)}, {colCD_BREND, LR(137, -1)},
            {colCD_ORGBROJ, LR(478, -1)}}
        For Each natpis In natpisi
            natpis.Key.Caption = natpis.Value
        Next
    End Sub

    ''' <summary>The options menu: 0 save the layout, 1 delete it, 2 choose columns.</summary>
    Private Sub PopulateComboOpcije()
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", GetType(Short))
        dtOpcije.Columns.Add("Naziv", GetType(String))
        dtOpcije.Rows.Add(0S, LR(61, -1))
        dtOpcije.Rows.Add(1S, LR(62, -1))
        dtOpcije.Rows.Add(2S, LR(138, -1))
        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        cboOpcije.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60))
    End Sub

    ''' <summary>
    ''' The suppliers that have a price list (dtDobav: Sifra, Naziv; the service's first two columns)
    ''' into cboIzborDobavljaca, after a first row "%" for all of them; a non-empty Dobavljac is then
    ''' selected.
    ''' </summary>
    Private Sub PopulateCBODobavljacaZaIzbor(ByVal Dobavljac As String)
        dtDobav.Rows.Clear()
        dtDobav.Rows.Add("%", "<" & LR(253) & ">")
        Dim client As New CloudRMServisi2.CloudRMServisi2Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try
            Dim ds As DataSet = client.CjenDobavljaca_PopulateCBO(gFirmaGUID)
            client.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    dtDobav.Rows.Add(NullToPrazno(r(0)), NullToPrazno(r(1)))
                Next
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("CjenDobavBeldeliaForm-PopulateCBODobavljacaZaIzbor", ex.ToString)
        End Try
        cboIzborDobavljaca.Properties.DataSource = dtDobav
        cboIzborDobavljaca.Properties.DisplayMember = "Naziv"
        cboIzborDobavljaca.Properties.ValueMember = "Sifra"
        ' The list can be filled more than once; its column is added only once.
        If Not bDodaoDobavKol Then
            cboIzborDobavljaca.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 145))
            bDodaoDobavKol = True
        End If
        If Dobavljac <> "" Then cboIzborDobavljaca.EditValue = Dobavljac
    End Sub

    ''' <summary>The suppliers whose web services the import can read (FirmeOznake) into cboDobavljac.</summary>
    Private Sub PopulateCboDobavljaca()
        Dim dt As New DataTable("WebDobavljaci")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Naziv", GetType(String))
        For Each f As FirmeOznake In [Enum].GetValues(GetType(FirmeOznake))
            dt.Rows.Add(CInt(f), f.ToString)
        Next
        cboDobavljac.Properties.DataSource = dt
        cboDobavljac.Properties.DisplayMember = "Naziv"
        cboDobavljac.Properties.ValueMember = "ID"
        cboDobavljac.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 145))
    End Sub

    ''' <summary>The partners for the import's supplier (as in CjenovniciDobavljaciForm).</summary>
    Private Sub PopulateLookupDobavljaca()
        With GLEDobav.Properties
            .DataSource = classPartneri.PopulateLookupLINQ()
            .DisplayMember = "Naziv"
            .ValueMember = "Sifra"
        End With
    End Sub

    ''' <summary>
    ''' Runs one load of classCjenovnik (Akcija selects the callback of this form) on a background
    ''' thread.
    ''' </summary>
    Private Sub PokreniPunjenjeCjenovnika(ByVal Akcija As String, ByVal Punjenje As Action(Of classCjenovnik))
        Dim cCj As New classCjenovnik(Me, Akcija, Name, 0)
        Dim nit As New Thread(Sub() Punjenje(cCj)) With {
            .IsBackground = True,
            .Name = Akcija
        }
        nit.Start()
    End Sub

    ''' <summary>Our price list of the warehouse SkladisteCijena (active prices) into GCCijene.</summary>
    Private Sub PopulateGridCjenovnika()
        Dim skl As Short = CShort(SkladisteCijena)
        SetHourGlass(True)
        PokreniPunjenjeCjenovnika("CjenovnikPripremni", Sub(c) c.PopulateGridCjenDobav_Pripremni(skl))
    End Sub

    ''' <summary>The inactive prices of the warehouse SkladisteCijena into GCNeaktivniArtikli.</summary>
    Private Sub PopulateGridCjenovnikaNeaktivnih()
        Dim skl As Short = CShort(SkladisteCijena)
        PokreniPunjenjeCjenovnika("CjenovnikPripremniNeaktivni", Sub(c) c.PopulateGridCjenDobav_Pripremni_Neaktivni(skl))
    End Sub

    ''' <summary>
    ''' Kod klase classCjenovnik, PopulateGridCjenDobav_Pripremni poziva ovu metodu-to je callback
    ''' </summary>
    Friend Sub PopulateGridCjenovnikaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        SetHourGlass(False)
        If myDT Is Nothing Then
            WarningMessage(sMsg)
        Else
            ' Rows made inactive before the inactive list is loaded are kept here (same columns).
            tmpNeaktivniDT = myDT.Clone
            GCCijene.DataSource = myDT
            xTP1.Text = String.Format("{0} ({1}) ", LR(3093, -1), myDT.Rows.Count)
        End If
        ' Load ends with this list, so isLoading, set in Load, is cleared only once it is bound.
        isLoading = False
    End Sub

    ''' <summary>
    ''' Kod klase classCjenovnik, PopulateGridCjenDobav_Pripremni_Neaktivni poziva ovu metodu-to je callback
    ''' </summary>
    Friend Sub PopulateGridCjenovnikaNeaktivnihCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        ProgressNeaktivnih.Visible = False
        SetHourGlass(False)
        If myDT Is Nothing Then
            WarningMessage(sMsg)
            Exit Sub
        End If
        neaktivniArtikliDT = myDT
        GCNeaktivniArtikli.DataSource = neaktivniArtikliDT
        xTP3.Text = String.Format("{0} ({1}) ", LR(3222, -1), neaktivniArtikliDT.Rows.Count)
    End Sub

    ''' <summary>
    ''' Kod klase classCjenovnik, PopulateGridCjenDobav (jedan dobavljac ili "%") poziva ovu
    ''' metodu-to je callback; the check-mark column used for matching is added once.
    ''' </summary>
    Friend Sub PopulateGridCjenovnikaDobavljacaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        SetHourGlass(False)
        ProgressStanja.Visible = False
        If myDT Is Nothing Then
            WarningMessage(sMsg)
            Exit Sub
        End If
        GControl.DataSource = myDT
        lblCount.Text = CStr(myDT.Rows.Count)
        If Not bDodaoSelekt Then
            selektiranO = New GridCheckMarkSelection(gvCjeneDobavljaca, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            bDodaoSelekt = True
        End If
    End Sub

End Class
