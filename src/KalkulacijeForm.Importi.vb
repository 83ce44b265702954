' Handlers for the calculation screen that convert origin-country codes, reselect the supplier
' account, load tender items on a background thread and import item lines from text files, cloud
' documents and Excel sheets. Each import path first checks that the header grid GVZag has a real
' focused row. It then passes that row's RMZ_ID, a warehouse account and the warehouse type to a
' server import or an import dialog. Excel dialogs return their parsed table through a callback.
' ExcellCallBack_Simple enriches that table from the cached price list, sends it to the cloud
' service and reloads the item grid only when the service returns an empty string. Dialog-based
' imports are only offered in online mode.
Imports LineWin
Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Maps a numeric country code to a two-letter ISO code using the table below. Any
    ''' two-character input returns "DE" before the lookup, and any unlisted code also falls through
    ''' to "DE". For example, "720" gives "CN", while "999" or "HR" gives "DE". Ulaz must not be
    ''' Nothing, because .Length is read first.
    ''' </summary>
    Private Function KonverzijaZemljePorijekla(Ulaz As String) As String

        Dim Zemlja As String = String.Empty

        If Ulaz.Length = 2 Then
            Zemlja = "DE"
            Return Zemlja
        End If

        'BS to ISO verzija
        ''001 FRANCUSKA
        ''003 HOLANDIJA
        ''004 NJEMACKA
        ''005 ITALIJA
        ''006 VELIKA BRITANIJA
        ''008 DANSKA
        ''010 PORTUGAL
        ''011 SPANIJA
        ''017 BELGIJA
        ''032 FINSKA
        ''038 AUSTRIJA
        ''039 SVICARSKA
        ''052 TURSKA
        ''060 POLJSKA
        ''066 RUMUNJSKA
        ''388 SJEVERNA AFRIKA
        ''400 USA
        ''480 KOLUMBIJA
        ''664 INDIJA
        ''680 TAJLAND
        ''700 INDONEZIJA
        ''720 KINA
        ''732 JAPAN
        ''736 TAJVAN
        ''740 HONG KONG

        Select Case Ulaz
            Case "001"
                Zemlja = "FR"

            Case "003"
                Zemlja = "NL"

            Case "004"
                Zemlja = "DE"

            Case "005"
                Zemlja = "IT"

            Case "006"
                Zemlja = "GB"

            Case "008"
                Zemlja = "DK"

            Case "010"
                Zemlja = "PT"

            Case "011"
                Zemlja = "ES"

            Case "017"
                Zemlja = "BE"

            Case "032"
                Zemlja = "FI"

            Case "038"
                Zemlja = "AT"

            Case "039"
                Zemlja = "CH"

            Case "052"
                Zemlja = "TR"

            Case "060"
                Zemlja = "PL"

            Case "066"
                Zemlja = "RO"

            Case "388"
                Zemlja = "ZA"

            Case "400"
                Zemlja = "US"

            Case "480"
                Zemlja = "CO"

            Case "664"
                Zemlja = "IN"

            Case "680"
                Zemlja = "TH"

            Case "700"
                Zemlja = "ID"

            Case "720"
                Zemlja = "CN"

            Case "732"
                Zemlja = "JP"

            Case "736"
                Zemlja = "TW"

            Case "740"
                Zemlja = "HK"

            Case Else
                Zemlja = "DE"

        End Select


        Return Zemlja

    End Function

#Region "Desni klik"

    ''' <summary>
    ''' Opens the supplier card for the code in txtDobavljac as a modal dialog. This happens only
    ''' when the user's GK right for the active firm is at least 2; below that level the click does
    ''' nothing.
    ''' </summary>
    Private Sub lbnDobavljac_Click(sender As System.Object, e As System.EventArgs) Handles lbnDobavljac.Click

        If GetUser.UserRights(gFirmaGUID).GK >= 2 Then

            Using frm As New PartnerInfoForm()
                frm.myPosiljalac = KarticePosiljalac.KarticaDobavljaca
                frm.myPartner = txtDobavljac.Text
                frm.ShowDialog(Me)
            End Using

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Clears the tender table at once, then starts a named background thread that loads items
    ''' through a new classRMZag bound to this form. The method returns as soon as the thread
    ''' starts, so dtTenderi stays cleared until it is refilled. IsBackground means the thread does
    ''' not keep the application alive on exit.
    ''' </summary>
    Private Sub NapuniUgovorneStavke(ByVal zaTender As Integer)

        dtTenderi.Clear()

        clZag = New classRMZag(Me, "StavkeTendera", Name)


        stavkeTenderaThread = New Threading.Thread(Sub() clZag.NapuniStavkeTendera1(zaTender)) With {.Name = "StavkeTendera",
                                                                              .IsBackground = True}
        stavkeTenderaThread.Start()

    End Sub


    ''' <summary>
    ''' Takes the loaded table and an error text. A non-empty msg is shown as a warning and leaves
    ''' dtTenderi unchanged. Otherwise dtTenderi is made to reference myDT.
    ''' </summary>
    Friend Sub StavkeTenderaCallback(ByVal myDT As DataTable, ByVal msg As String)

        If Not String.IsNullOrEmpty(msg) Then 'Im gresku
            WarningMessage(msg)
        Else

            dtTenderi = myDT

        End If
    End Sub


#Region "Fakturno vs Defakturisano"

    ''' <summary>
    ''' Relabels the value and invoice fields and toggles the VAT controls. Checked hides VAT in
    ''' every case; unchecked hides it only when rgVrstaUnosa is on index 2. Outside form loading,
    ''' it then reselects the supplier account to match the new state.
    ''' </summary>
    Private Sub chkNefakturisanaRoba_CheckedChanged(sender As Object, e As EventArgs) Handles chkNefakturisanaRoba.CheckedChanged

        If chkNefakturisanaRoba.Checked Then
            lblNetoFaktVrijednostEUR.Text = LR(2031)
            lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2031), GetFirma().DomVal)

            lblPDVDA.Visible = False
            lblPDVNE.Visible = False
            cePDVDA.Visible = False
            cePDVNE.Visible = False

            lblFakturaDobav.Text = LR(444)

        Else
            lblFakturaDobav.Text = LR(1276)
            If rgVrstaUnosa.SelectedIndex = 2 Then
                lblNetoFaktVrijednostEUR.Text = LR(1205)
                lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(1205), GetFirma().DomVal)
                lblPDVDA.Visible = False
                lblPDVNE.Visible = False
                cePDVDA.Visible = False
                cePDVNE.Visible = False

            Else
                lblNetoFaktVrijednostEUR.Text = LR(2828)
                lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2828), GetFirma().DomVal)
                lblPDVDA.Visible = True
                lblPDVNE.Visible = True
                cePDVDA.Visible = True
                cePDVNE.Visible = True

            End If
        End If

        ' While isLoading is set, the account field is left as loaded and no partner lookup
        ' happens.
        If Not isLoading Then
            ' Both the supplier code and an existing account are required, so an empty account
            ' field is never filled in here.
            If Not txtDobavljac.Text = "" And Not txtKontoPar.Text = "" Then
                'treba pronaci defaultni konto dobavljaca ako postoji u tabeli
                cPartner = New classPartneri(txtDobavljac.Text)

                ' An empty Naziv is treated as no matching partner, and the account stays
                ' unchanged.
                If cPartner.Naziv <> "" Then

                    ' Checked always picks the transitional account. Unchecked picks the domestic
                    ' or foreign account by comparing the partner's country with the firm's. For
                    ' example, a partner in the firm's own country with the box unchecked gets
                    ' KontoDobavljacBHPravno.
                    If cPartner.DrzavaPartnera = GetFirma().DrzavaID Then
                        If chkNefakturisanaRoba.Checked Then
                            txtKontoPar.Text = GetFirma().KontoDobavljacaPrelazni
                        Else
                            txtKontoPar.Text = GetFirma().KontoDobavljacBHPravno
                        End If
                    Else
                        If chkNefakturisanaRoba.Checked Then
                            txtKontoPar.Text = GetFirma().KontoDobavljacaPrelazni
                        Else
                            txtKontoPar.Text = GetFirma().KontoDobavljacSTPravno
                        End If
                    End If

                    If Not String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                        ' Runs the same validation as leaving the field does, but passes Nothing
                        ' for the event args, so that handler must cope without a CancelEventArgs.
                        TxtKontoPar_Validating(txtKontoPar, Nothing)
                    End If

                End If

                ' cPartner is a form field; it is disposed here after each use.
                cPartner.Dispose()

            End If
        End If


    End Sub

#End Region

#Region "Import Zalrario"

    ''' <summary>
    ''' Reads the whole file as text and sends it to the server import. It also passes the focused
    ''' header's RMZ_ID, its warehouse account from colRMZ_SKLADISTE and the isZalrario flag. The
    ''' item grid is reloaded only when the service returns an empty string; any other result leaves
    ''' the grid as it was.
    ''' </summary>
    Private Sub Import_Zalrario(ByVal fileName As String, ByVal isZalrario As Short)

        Dim contents As String = ""

        Dim konto As Integer = 0

        ' Int32.MinValue is the DevExpress invalid row handle and MinValue + 2 is the auto-filter
        ' row handle; neither row carries a header ID to import into.
        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then

            Cursor.Current = Cursors.WaitCursor
            contents = IO.File.ReadAllText(fileName)

            ' CInt throws if the focused row's warehouse cell is DBNull or not numeric.
            konto = CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))

            Dim result As String = classServisiRM.ImportKalkulacija_Zalrario(GVZag.GetFocusedRowCellValue(colRMZ_ID), contents, isZalrario, konto, VrstaSkladista, gNC, gZ)

            If result = "" Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            End If

            Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

#Region "Import yamamay"

    ''' <summary>
    ''' Follows the same flow as Import_Zalrario but without the flag. The file text, header ID and
    ''' warehouse account go to ImportKalkulacija_Yamamay, and the grid reloads only on an empty
    ''' result.
    ''' </summary>
    Private Sub Import_Yamamay(ByVal fileName As String)

        Dim contents As String = ""

        Dim konto As Integer = 0

        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then

            Cursor.Current = Cursors.WaitCursor
            contents = IO.File.ReadAllText(fileName)

            konto = CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))

            Dim result As String = classServisiRM.ImportKalkulacija_Yamamay(GVZag.GetFocusedRowCellValue(colRMZ_ID), contents, konto, VrstaSkladista, gNC, gZ)

            If result = "" Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            End If

            Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

#Region "Import Cloud XML"

    ''' <summary>
    ''' Opens the cloud document picker without blocking, passing the focused header's ID, date and
    ''' currency. It also passes the form's _Konto (not the row's warehouse cell) and the warehouse
    ''' type. Results come back through TekDokCallBack, and Owner = Me ties the picker to this form.
    ''' </summary>
    Private Sub btnImportCloudXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportCloudXML.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then

                Dim frmImport As New KalkImportTekDok With {.Owner = Me,
                                                            .myPosiljalac = "CLOUD",
                                                            .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID),
                                                            .myDatum = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK),
                                                            .mySkladiste = _Konto,
                                                            .myVS = VrstaSkladista,
                                                            .myValuta = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA),
                                                            .myCallBack = AddressOf TekDokCallBack}
                frmImport.Show()

            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region

#Region "Import Excel - Standardni"

    ''' <summary>
    ''' Opens the Excel import dialog modally for the focused header. myKonvencija is the column
    ''' layout text shown to the user, and the parsed sheet comes back to ExcellCallBack_Simple.
    ''' </summary>
    Private Sub btnImportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then

                Using frmImport As New RMUpitnaImportExcel
                    frmImport.mySkladiste = _Konto
                    frmImport.myVS = VrstaSkladista
                    frmImport.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)

                    frmImport.CallBackExcel = AddressOf ExcellCallBack_Simple
                    frmImport.myKonvencija = "Kolone: A-Šifra, B-Količina, C-Cijena (NC/FC)    (Opcija: D-MPC, E-POPUST,F-CARTARIFA)"
                    frmImport.ShowDialog(Me)
                End Using

            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Enriches the sheet before sending it to the cloud service. Each item code in column 0 is
    ''' looked up in the price cache for _Konto to get the tariff number and tariff percent. The
    ''' retail price is taken from the cache too, but only if the sheet had no MPC column. A sheet
    ''' that is Nothing, has no rows or has two or fewer columns is skipped without a message.
    ''' </summary>
    Private Sub ExcellCallBack_Simple(DT As DataTable, DummyNacin As String)

        Dim count As Integer = 0
        Dim cjenNotExists As String = ""
        Dim searchVals(1) As Object

        Dim drNC As DataRow
        Dim mpcPix As Boolean = False
        Dim popustPix As Boolean = False
        Dim cartarifaPix As Boolean = False

        SetHourGlass(True)

        If DT IsNot Nothing Then
            If DT.Rows.Count > 0 Then
                ' At least code, quantity and price (columns A–C) are required.
                If DT.Columns.Count > 2 Then

                    Try
                        ' These columns must not already exist in DT: Columns.Add would throw
                        ' DuplicateNameException, which the outer Catch shows as a warning.
                        DT.Columns.Add("TAR_BROJ", GetType(String))
                        DT.Columns.Add("TAR_POSTO", GetType(Decimal))

                        ' Each flag records whether the sheet supplied that optional column.
                        ' Missing columns are added empty and later filled from the price list or
                        ' with defaults.
                        If DT.Columns.Contains("MPC") Then
                            mpcPix = True
                        Else
                            mpcPix = False
                            DT.Columns.Add("MPC", GetType(Decimal))
                        End If

                        If DT.Columns.Contains("POPUST") Then
                            popustPix = True
                        Else
                            popustPix = False
                            DT.Columns.Add("POPUST", GetType(Decimal))
                        End If

                        If DT.Columns.Contains("CARTARIFA") Then
                            cartarifaPix = True
                        Else
                            cartarifaPix = False
                            DT.Columns.Add("CARTARIFA", GetType(String))
                        End If


                        For count = 0 To DT.Rows.Count - 1

                            searchVals(0) = _Konto
                            searchVals(1) = DT.Rows(count)(0)

                            ' Find with two values needs the cached table's primary key to be the
                            ' warehouse and the code, in that order; it returns Nothing when there
                            ' is no price row.
                            drNC = classCjenovnik.cacheSkladCijene.Rows.Find(searchVals)

                            If drNC Is Nothing Then
                                ' Missing codes are collected instead of stopping at the first
                                ' one, so the user sees the full list in one go.
                                cjenNotExists = cjenNotExists & DT.Rows(count)(0) & vbCrLf
                            Else

                                If Not mpcPix Then
                                    DT.Rows(count)("MPC") = drNC("SKC_CIJENASA")
                                End If

                                DT.Rows(count)("TAR_BROJ") = drNC("TAR_BROJ")
                                DT.Rows(count)("TAR_POSTO") = drNC("TAR_POSTO")

                            End If

                        Next

                        ' Any unknown code aborts the whole import before the service is called.
                        ' For example, if one row out of three has no price entry, that code is
                        ' listed and nothing is sent.
                        If cjenNotExists <> "" Then
                            SetHourGlass(False)
                            MyNotePad("Ne postoje šifre u Cijenama za ovo skladište:" & vbCrLf & cjenNotExists)
                            Exit Sub
                        End If

                        DT.AcceptChanges()

                        ' Sheets without these columns get a discount of 0 and an empty customs
                        ' tariff, so every row sends a value.
                        If Not popustPix Then
                            For count = 0 To DT.Rows.Count - 1
                                DT.Rows(count)("POPUST") = 0D
                            Next
                        End If

                        If Not cartarifaPix Then
                            For count = 0 To DT.Rows.Count - 1
                                DT.Rows(count)("CARTARIFA") = ""
                            Next
                        End If

                        DT.AcceptChanges()

                        ' DT is attached to a new DataSet for the service call. Tables.Add throws
                        ' if DT already belongs to another DataSet, and the outer Catch reports
                        ' that.
                        Dim myDS As New DataSet("ExportSimple")

                        myDS.Tables.Add(DT)

                        Dim result As String = ""

                        Dim cRM As New CloudRMServisi2.CloudRMServisi2Client

                        cRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                        cRM.ClientCredentials.UserName.Password = gAutoLoginPassword
                        ' Credentials come from the auto-login globals, and the endpoint address
                        ' comes from Get_BL_Service_URI in place of any configured address.
                        cRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

                        Try
                            result = cRM.Kalkulacije_ImportDS_Excel_Simple(gFirmaGUID, GVZag.GetFocusedRowCellValue(colRMZ_ID), myDS, _Konto, VrstaSkladista, gNC, gZ)
                            ' Text starting with ERR is shown as a warning, and any other
                            ' non-empty text goes to the note pad. Both cases skip the reload,
                            ' which runs only on an empty result.
                            If result <> "" Then
                                If result.StartsWith("ERR") Then
                                    WarningMessage(result)
                                    SetHourGlass(False)
                                    Exit Sub
                                Else
                                    SetHourGlass(False)
                                    MyNotePad(result)
                                    Exit Sub
                                End If
                            End If
                        Catch ex As Exception
                            ' Service and transport errors are reported through
                            ' GlobalServiceMessage here, not by the outer Catch.
                            SetHourGlass(False)
                            GlobalServiceMessage("ExcellCallBack_Simple", ex.ToString)
                            Exit Sub
                        Finally
                            ' Close throws on a faulted channel, so Abort is the fallback that
                            ' still tears it down. This Finally also runs after the Exit Sub calls
                            ' above.
                            Try
                                cRM.Close()
                            Catch
                                cRM.Abort()
                            End Try
                        End Try

                        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))


                    Catch ex As Exception
                        SetHourGlass(False)
                        WarningMessage(ex.Message)
                        Exit Sub
                    End Try

                End If

            End If
        End If

        ' Reached after a successful import or when the table was skipped; every error path resets
        ' the hourglass itself before Exit Sub.
        SetHourGlass(False)

    End Sub

#End Region

#Region "Import Excel - KATALOŠKI"

    ''' <summary>
    ''' Uses the same dialog setup as the standard Excel import, but column A holds the catalogue
    ''' number and the sheet comes back to ExcellCallBack_SimpleKataloski.
    ''' </summary>
    Private Sub btnImportExcelKataloski_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcelKataloski.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then


                Using frmImport As New RMUpitnaImportExcel
                    frmImport.mySkladiste = _Konto
                    frmImport.myVS = VrstaSkladista
                    frmImport.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)

                    frmImport.CallBackExcel = AddressOf ExcellCallBack_SimpleKataloski
                    frmImport.myKonvencija = "Kolone: A-Kataloški, B-Količina, C-Cijena (NC/FC)   (Opcija: D-MPC, E-POPUST,F-CARTARIFA)"
                    frmImport.ShowDialog(Me)
                End Using

            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region

#Region "Import Excel - BLUKIDS"

    ''' <summary>
    ''' Uses the same dialog with a sender tag set in myPosiljalac and a myKonvencija text that
    ''' points the user to the help button for column definitions. The sheet comes back to
    ''' ExcellCallBack_JalteVex.
    ''' </summary>
    Private Sub btnImportJalteVex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportJalteVex.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2) Then

                Using frmImport As New RMUpitnaImportExcel
                    frmImport.mySkladiste = _Konto
                    frmImport.myVS = VrstaSkladista
                    frmImport.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)

                    frmImport.CallBackExcel = AddressOf ExcellCallBack_JalteVex
                    frmImport.myKonvencija = "Za definiciju kolona kliknite na ?"
                    frmImport.myPosiljalac = "BluKids"
                    frmImport.ShowDialog(Me)
                End Using

            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region

End Class
