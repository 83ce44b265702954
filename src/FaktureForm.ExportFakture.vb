' Support code for the invoice form that works on the invoice header focused in GVZag and its
' items in dtSta. It copies or reverses a document, imports invoices from XML, and builds XML
' exports as byte arrays. It also checks stock availability, and asks the service layer for FEFO
' text, which it does only when the form is online. Most methods read the focused header row and
' assume dtZag and dtSta are already loaded for it. KreirajKopijuDokumenta is the only method that
' also fills the header edit controls and writes through clZag.
Imports System.Threading
Imports LineWinLib

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Runs with items built from a calculation and turns them into invoice items of the focused
    ''' header. A message that starts with "GREŠKA:" is shown as a warning and the item grid is not
    ''' reloaded. Any other non-empty message is shown in a notepad window and the grid is reloaded,
    ''' so the rows the service did add become visible.
    ''' </summary>
    Private Sub Servisi_Fakt_od_Kalk_Callback(ByVal Stavke As DataTable)

        Dim ZagID As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Dim KupacID As String = CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
        Dim KontoKarticaKupac As Integer

        ' The warehouse of the focused header is passed to the service as the customer's account
        ' card.
        KontoKarticaKupac = CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))

        Dim zagDatum As Date = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
        Dim vrsta As VrsteSkladista = VrstaSkladista
        Dim Msg As String = ""

        SetHourGlass(True)

        classServisiRM.Fakture_IzKalkulacija(Stavke, KupacID, ZagID, zagDatum, vrsta, KontoKarticaKupac, Msg)
        If Not String.IsNullOrEmpty(Msg) Then
            If Msg.StartsWith("GREŠKA:") Then
                WarningMessage(Msg)
            Else
                modPomocneFunkcije.MyNotePad(Msg)
                PopulateGridStavke(ZagID)
            End If
        Else
            PopulateGridStavke(ZagID)
        End If
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Saves a new document from the focused one, either as a plain copy or as a reversal when
    ''' jeLiStorno is True. It saves the header first and then copies the items with a sign (+1 or
    ''' -1). Finally it adds the new header to dtZag and focuses it.
    ''' </summary>
    Private Sub KreirajKopijuDokumenta(ByVal jeLiStorno As Boolean)
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub

        Dim pZagID As Integer = 0
        Dim oldSign As Decimal = 0

        Dim Msg As String = String.Empty

        ' LoadZaglavlje must run first, so that the date controls and clZag hold the source
        ' document before they are changed below.
        LoadZaglavlje()

        ' Keeps the payment term as a day count. If DPO was 14 days after the document date, the
        ' new DPO becomes 14 days after today.
        Dim dDiffDate As Long = DateDiff(DateInterval.Day, CDate(deDatum.EditValue), CDate(deDPO.EditValue))

        deDatum.EditValue = FMDT(Now(), DateFormat.ShortDate)
        txtBroj.Text = clZag.DajMiNoviBrojFakture(_Konto, Year(Now), vrstaDokumenta, False, "")


        deDPO.EditValue = DateAdd(DateInterval.Day, dDiffDate, CDate(deDatum.EditValue))


        deDatumOtpreme.EditValue = FMDT(Now(), DateFormat.ShortDate)
        txtOtpremnica.Text = txtBroj.Text


        ' For a reversal, the new document refers back to the source: RF takes the source's BF, or
        ' "1" when BF is blank, and the invoice kind combo is set to its third entry.
        If jeLiStorno Then
            ComboVrstaFakture.SelectedIndex = 2
            txtRF.Text = clZag.P26_RMZ_BF
            If String.IsNullOrWhiteSpace(txtRF.Text) Then txtRF.Text = "1"

            ' Pre-invoice types always store sub-type 0, while other types store the combo's
            ' value.
            If vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then
                clZag.P10_RMZ_PodVD = 0
            Else
                clZag.P10_RMZ_PodVD = ComboVrstaFakture.EditValue
            End If

            clZag.P27_RMZ_RF = txtRF.Text
            clZag.P26_RMZ_BF = String.Empty
            ' oldSign goes to SnimiStaPrekoCopy. -1 negates the copied item quantities for a
            ' reversal, and 1 keeps them as they are.
            oldSign = -1
        Else
            ComboVrstaFakture.SelectedIndex = 0
            txtRF.Text = String.Empty

            If vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then
                clZag.P10_RMZ_PodVD = 0
            Else
                clZag.P10_RMZ_PodVD = ComboVrstaFakture.EditValue
            End If

            clZag.P27_RMZ_RF = txtRF.Text
            clZag.P26_RMZ_BF = String.Empty
            oldSign = 1
        End If

        isNew = True

        With clZag
            .P02_RMZ_SKLADISTE = _Konto
            ' The source header id must be captured here, before zagid is overwritten by NewInt
            ' below. SnimiStaPrekoCopy needs it to find the items to copy.
            pZagID = zagid
            .P17_RMZ_DPO = FMDT(CDate(deDPO.EditValue), DateFormat.ShortDate)
            .P04_RMZ_DATDOK = FMDT(Now(), DateFormat.ShortDate)
            .P03_RMZ_DOK = txtBroj.Text
            .P09_RMZ_VD = vrstaDokumenta
            .P11_RMZ_OTAC_ID = 0
            .F13_PARTNERNAZIV = lbnKupac.Text
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text

            .P05_RMZ_VN = String.Empty
            .P06_RMZ_NALOG = String.Empty
            .P07_RMZ_DATNALOG = Nothing

            .P08_RMZ_OBRJED = txtObrJed.Text
            .P13_RMZ_PARTNER = txtKupac.Text
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .P15_RMZ_PRIMALAC = txtPrimalac.Text
            .P16_RMZ_PRIMALACOPIS = txtPrimalacOpis.Text

            .P24_RMZ_DOKPRATECI = txtOtpremnica.Text
            .P25_RMZ_DATDOKPRATECI = CDate(deDatumOtpreme.EditValue)

            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = LookUpValuta.EditValue

            ' The contract is only set when a tender is chosen, and zero means none.
            If GLETenderi.EditValue IsNot Nothing AndAlso GLETenderi.EditValue <> 0 Then
                .P36_RMZ_REAL_UGOVORID = CInt(GLETenderi.EditValue)
            End If

        End With

        ' A temporary id from NewInt is handed to the saver as oldID. The id actually stored comes
        ' back from SnimiZagSync.
        zagid = NewInt()

        Dim zagDataSaver As New classRMSnimiZagAsync(True, clZag, "", "")

        zagDataSaver.oldID = zagid
        zagDataSaver.iTip = 1

        If Not jeLiStorno Then
            ' A plain copy keeps the payment rows shown in the grid. A reversal starts from the
            ' default payment method of the warehouse type.
            zagDataSaver.pomocniDT = CType(GVNacinPlacanja.DataSource, DataView).ToTable()
        Else
            zagDataSaver.pomocniDT = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrstaSkladista)

            If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                ' In retail, the first payment row gets the negated retail-value sum of the items,
                ' so a sum of 250 becomes a payment of -250. It gets 0 instead when
                ' ImaLicencuCyteRen returns True.
                Dim mpv As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString())

                If ImaLicencuCyteRen() Then
                    zagDataSaver.pomocniDT.Rows(0)("RMZ_UPLATA") = 0D
                    zagDataSaver.pomocniDT.AcceptChanges()
                Else
                    zagDataSaver.pomocniDT.Rows(0)("RMZ_UPLATA") = CDec(mpv * -1D)
                    zagDataSaver.pomocniDT.AcceptChanges()
                End If
            End If
        End If

        zagid = zagDataSaver.SnimiZagSync(Msg)
        clZag.P01_RMZ_ID = zagid

        ' If the header save fails, the method stops before any items are copied and before dtZag
        ' is touched.
        If Not String.IsNullOrWhiteSpace(Msg) Then
            WarningMessage(Msg)
            Exit Sub
        End If

        Dim getStaCL As New classRMSnimiStaAsync

        Msg = getStaCL.SnimiStaPrekoCopy(pZagID, zagid, oldSign)
        If Not String.IsNullOrWhiteSpace(Msg) Then
            WarningMessage(Msg)
            Exit Sub
        End If

        ' Contract items are loaded only for invoice types, never for pre-invoices, and only when
        ' a tender is set.
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            If GLETenderi.EditValue IsNot Nothing AndAlso GLETenderi.EditValue <> 0 Then
                NapuniUgovorneStavke(CInt(GLETenderi.EditValue))
            End If
        End If

        ' The grid is updated locally from clZag instead of being reloaded. The new row is then
        ' found by its id so that it can be focused.
        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()

        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)

        GVZag.ClearSelection()
        GVZag.FocusedRowHandle = myFazRowIndex

    End Sub

    ''' <summary>
    ''' Reads an XML file into a DataSet and hands it to the import service. A non-empty message is
    ''' shown as an error and the header grid is left as it is, while an empty message reloads the
    ''' headers. A read or service exception is shown as a warning instead of being raised.
    ''' </summary>
    Private Sub ImportFaktura(ByVal ImeFajla As String)

        Dim ds As New DataSet("Fakture")
        Dim Msg As String = String.Empty

        Try
            ds.ReadXml(ImeFajla)
            Msg = classServisiRM.Fakture_ImportXML(ds)

            If Not String.IsNullOrEmpty(Msg) Then
                ErrorMessage(Msg)
            Else
                PopulateGridZagPrekoKlase()
            End If

        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try

        If ds IsNot Nothing Then ds.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a reduced XML export with schema. The header holds only the document number, date and
    ''' partner, and the items are a copy of dtSta with a fixed list of internal columns removed.
    ''' </summary>
    Private Function ExportFakture2() As Byte()

        Dim odabranaZagRow1 As DataRow
        Dim kopijaZagRow As DataRow

        Dim i As Integer
        Dim k As Integer

        Dim ds As New DataSet("Faktura")

        Dim zagDataTable As New DataTable("Zaglavlje")
        Dim staDataTable As New DataTable("Stavke")


        ' The focused grid row handle is mapped to its index in dtZag, so this stays correct when
        ' the grid is sorted or filtered.
        odabranaZagRow1 = dtZag.Rows(GVZag.GetDataSourceRowIndex(GVZag.FocusedRowHandle))


        zagDataTable.Columns.Add("RMZ_DOK", GetType(System.String))
        zagDataTable.Columns.Add("RMZ_DATDOK", GetType(System.DateTime))
        zagDataTable.Columns.Add("RMZ_PARTNER", GetType(System.String))

        kopijaZagRow = zagDataTable.NewRow

        kopijaZagRow("RMZ_DOK") = odabranaZagRow1("RMZ_DOK")
        kopijaZagRow("RMZ_DATDOK") = odabranaZagRow1("RMZ_DATDOK")
        kopijaZagRow("RMZ_PARTNER") = odabranaZagRow1("RMZ_PARTNER")
        zagDataTable.Rows.Add(kopijaZagRow)

        ' The row was already added to the table, so this assignment changes the exported data.
        ' The partner code is replaced by its JIB only when the partner lookup returns a non-empty
        ' name.
        Dim klPartner As New classPartneri(CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)))
        If klPartner.Naziv <> "" Then
            kopijaZagRow("RMZ_PARTNER") = klPartner.JIB
        End If
        klPartner.Dispose()

        kopijaZagRow.AcceptChanges()

        staDataTable = dtSta.Copy

        ' The loop runs backwards because RemoveAt shifts the columns that come after the removed
        ' one.
        For i = staDataTable.Columns.Count - 1 To 0 Step -1

            If staDataTable.Columns(i).ColumnName = "RMS_ID" Or
                staDataTable.Columns(i).ColumnName = "ART_KATBR" Or
                staDataTable.Columns(i).ColumnName = "ART_GRUPA" Or
                staDataTable.Columns(i).ColumnName = "AGP_NAZIV" Or
                staDataTable.Columns(i).ColumnName = "RMS_STATUS" Or
                staDataTable.Columns(i).ColumnName = "RMS_NC" Or
                staDataTable.Columns(i).ColumnName = "RMS_MARZA" Or
                staDataTable.Columns(i).ColumnName = "RMS_IZLAZNV" Or
                staDataTable.Columns(i).ColumnName = "VS" Or
                staDataTable.Columns(i).ColumnName = "ART_POS_PLUKASE" Or
                staDataTable.Columns(i).ColumnName = "CUSTOMSUMMPV" Or
                staDataTable.Columns(i).ColumnName = "ART_ZAMJENSKI" Or
                staDataTable.Columns(i).ColumnName = "ART_PROIZVID" Then

                staDataTable.Columns.RemoveAt(i)

            End If
        Next i

        staDataTable.AcceptChanges()

        ds.Tables.Add(zagDataTable)
        ds.Tables.Add(staDataTable)

        Dim xmlStream As New IO.MemoryStream()

        ds.WriteXml(xmlStream, XmlWriteMode.WriteSchema)
        xmlStream.Position = 0

        Return xmlStream.ToArray()

    End Function

    ''' <summary>
    ''' Exports the focused header and all loaded items as XML with schema, keeping only the item
    ''' columns that start with RMS_.
    ''' </summary>
    Private Function ExportFakture(ByVal zaZag As Integer) As Byte()


        Dim i As Integer
        Dim k As Integer

        Dim zagDataTable As New DataTable("Zaglavlja")
        Dim odabranaZagRow As DataRow

        ' The columns are removed from a copy of dtZag, so the form's own table keeps all its
        ' columns.
        odabranaZagRow = dtZag.Copy.Rows(GVZag.GetDataSourceRowIndex(GVZag.FocusedRowHandle))

        For i = odabranaZagRow.Table.Columns.Count - 1 To 0 Step -1
            If Not odabranaZagRow.Table.Columns(i).ColumnName.StartsWith("RMZ_") Then
                odabranaZagRow.Table.Columns.RemoveAt(i)
            End If
        Next

        odabranaZagRow.AcceptChanges()

        Dim ds As New DataSet("Faktura")

        Dim zagDataTable1 As New DataTable("Zaglavlje")
        Dim staDataTable1 As New DataTable("Stavke")

        ' The target table is a clone of the full dtZag, so ImportRow fills only the RMZ_ columns
        ' that are left on the source row. The other columns stay empty in the export.
        zagDataTable1 = dtZag.Clone
        zagDataTable1.ImportRow(odabranaZagRow)

        staDataTable1 = dtSta.Copy

        For i = staDataTable1.Columns.Count - 1 To 0 Step -1
            If Not staDataTable1.Columns(i).ColumnName.StartsWith("RMS_") Then
                staDataTable1.Columns.RemoveAt(i)
            End If
        Next

        staDataTable1.AcceptChanges()

        ds.Tables.Add(zagDataTable1)
        ds.Tables.Add(staDataTable1)

        Dim xmlStream As New IO.MemoryStream()

        ds.WriteXml(xmlStream, XmlWriteMode.WriteSchema)
        xmlStream.Position = 0

        Return xmlStream.ToArray()

    End Function

    ''' <summary>
    ''' Builds the XML for the cloud import. The header and items get extra default columns, are
    ''' trimmed to RMZ_/RMS_ columns, and are renamed to the lowercase names the import expects. The
    ''' XML is written without a schema.
    ''' </summary>
    Private Function ExportFaktureCloudImportColumns(ByVal zaZag As Integer) As Byte()

        Dim zagDataTable As New DataTable("Zaglavlja")
        Dim odabranaZagRow As DataRow

        Dim staDataTable As DataTable
        Dim i As Integer

        odabranaZagRow = dtZag.Copy.Rows(GVZag.GetDataSourceRowIndex(GVZag.FocusedRowHandle))

        For i = odabranaZagRow.Table.Columns.Count - 1 To 0 Step -1
            If Not odabranaZagRow.Table.Columns(i).ColumnName.StartsWith("RMZ_") Then
                odabranaZagRow.Table.Columns.RemoveAt(i)
            End If
        Next

        odabranaZagRow.AcceptChanges()

        Dim ds As New DataSet("Faktura")

        Dim zagDataTable1 As New DataTable("Zaglavlje")
        Dim staDataTable1 As New DataTable("Stavke")

        zagDataTable1 = dtZag.Clone
        zagDataTable1.Columns.Add("NP_ID", Type.GetType("System.Int32"))
        ' The payment method is set as the column default before ImportRow. The source row has no
        ' NP_ID column, so the imported header takes the first default payment method of the
        ' warehouse type.
        zagDataTable1.Columns("NP_ID").DefaultValue = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrstaSkladista).Rows(0)("NP_ID")
        zagDataTable1.ImportRow(odabranaZagRow)

        staDataTable1 = dtSta.Clone
        ' These defaults tag every exported item with "ExportCloud" and link it to the header's
        ' id. ImportRow fills them because dtSta has no such columns.
        staDataTable1.Columns.Add("RMS_DODATNIOPIS", Type.GetType("System.String"))
        staDataTable1.Columns("RMS_DODATNIOPIS").DefaultValue = "ExportCloud"
        staDataTable1.Columns.Add("RMZ_ID", Type.GetType("System.Int32"))
        staDataTable1.Columns("RMZ_ID").DefaultValue = odabranaZagRow("RMZ_ID")

        staDataTable1.AcceptChanges()

        For i = 0 To dtSta.Rows.Count - 1
            staDataTable1.ImportRow(dtSta.Rows(i))
        Next

        ' Item columns are dropped only after the import, because RMZ_ID has to survive into the
        ' item rows as the link to the header.
        For i = staDataTable1.Columns.Count - 1 To 0 Step -1
            If Not staDataTable1.Columns(i).ColumnName.StartsWith("RMS_") And Not staDataTable1.Columns(i).ColumnName.StartsWith("RMZ_") Then
                staDataTable1.Columns.RemoveAt(i)
            End If
        Next

        ' The renaming has to come after every ImportRow, since ImportRow matches columns by their
        ' original names. A name missing from dtZag or dtSta would throw here.
        zagDataTable1.Columns("RMZ_ID").ColumnName = "zagid"
        zagDataTable1.Columns("RMZ_DATDOK").ColumnName = "datumdokumenta"
        zagDataTable1.Columns("RMZ_VD").ColumnName = "vrstadokumenta"
        zagDataTable1.Columns("RMZ_PodVD").ColumnName = "podvd"
        zagDataTable1.Columns("RMZ_PRIMALAC").ColumnName = "primalac"
        zagDataTable1.Columns("RMZ_PARTNER").ColumnName = "kupac"
        zagDataTable1.Columns("RMZ_SKLADISTE").ColumnName = "skladiste"
        zagDataTable1.Columns("RMZ_DOK").ColumnName = "brojdokumenta"
        zagDataTable1.Columns("RMZ_OBRJED").ColumnName = "obracunskajedinica"
        zagDataTable1.Columns("RMZ_NAPOMENA").ColumnName = "napomena"
        zagDataTable1.Columns("RMZ_DPO").ColumnName = "dpo"
        zagDataTable1.Columns("RMZ_BF").ColumnName = "bf"
        zagDataTable1.Columns("RMZ_RF").ColumnName = "rf"
        zagDataTable1.Columns("RMZ_POS_SIFRAOSIGURANJA").ColumnName = "oznaka"
        zagDataTable1.Columns("NP_ID").ColumnName = "nacinplacanja"

        staDataTable1.Columns("RMS_SIFRA").ColumnName = "sifra"
        staDataTable1.Columns("RMS_IZLAZ").ColumnName = "izlaz"
        staDataTable1.Columns("RMS_VPC").ColumnName = "vpc"
        staDataTable1.Columns("RMS_MPC").ColumnName = "mpc"
        staDataTable1.Columns("RMS_TARIFA").ColumnName = "tarifa"
        staDataTable1.Columns("RMS_POPUSTPOS").ColumnName = "popustpos"
        staDataTable1.Columns("RMS_DODATNIOPIS").ColumnName = "dodatniopis"
        staDataTable1.Columns("RMZ_ID").ColumnName = "zagid"

        zagDataTable1.AcceptChanges()
        staDataTable1.AcceptChanges()

        ' For invoice types, sub-type text equal to "Normalna faktura" is sent as "0" and any
        ' other value as "1". Pre-invoices and other types always send "0".
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            If zagDataTable1.Rows(0)("podvd") = "Normalna faktura" Then
                zagDataTable1.Rows(0)("podvd") = "0"
            Else
                zagDataTable1.Rows(0)("podvd") = "1"
            End If
        Else
            zagDataTable1.Rows(0)("podvd") = "0"
        End If

        ' This column comes from the clone of dtZag. It keeps its own name because it does not
        ' start with RMZ_ and was never renamed.
        zagDataTable1.Rows(0)("uplata") = "0"

        ds.Tables.Add(zagDataTable1)
        ds.Tables.Add(staDataTable1)

        Dim xmlStream As New System.IO.MemoryStream()

        ' The XML is written without a schema, so the receiver sees only the renamed elements and
        ' their values.
        ds.WriteXml(xmlStream, System.Data.XmlWriteMode.IgnoreSchema)
        xmlStream.Position = 0

        Return xmlStream.ToArray()

    End Function

    ''' <summary>
    ''' Starts a stock-availability check for the focused document on a separate thread. It works
    ''' only online and only when a warehouse can be found.
    ''' </summary>
    Private Sub KontrolaRaspolozivostiArtikla()

        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim getStanje As New KontrolaStanjaArtikla
        getStanje.Skladiste = 0
        getStanje.ZagID = 0

        ' When _Konto is 0, the warehouse comes from the focused header. If that is also 0, no
        ' check is started.
        If _Konto = 0 Then
            getStanje.Skladiste = CShort(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))
        Else
            getStanje.Skladiste = _Konto
        End If

        If getStanje.Skladiste <> 0 Then

            getStanje.ZagID = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
            getStanje.Datum = CDate(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK))

            getStanje.Servis = New classServisiRM(Me, "KontrolaRaspolozivosti", Name)
            stanjeArtiklaThread = New Thread(AddressOf getStanje.DajStanje)
            stanjeArtiklaThread.Start()

        End If

    End Sub

    ''' <summary>
    ''' Writes the available quantity per item into the grid and into dtSta.RaspolozivostStavke.
    ''' myDT must hold RMS_SIFRA and RASPOLOZIVO, and a Nothing table is ignored.
    ''' </summary>
    Friend Sub KontrolaRaspolozivostiCallBack(ByVal myDT As DataTable, ByVal sMsg As String)

        If myDT Is Nothing Then Exit Sub

        Dim i As Integer
        Dim k As Integer

        Dim iZaliha As Decimal
        Dim iRaspolozivo As Decimal
        Dim iIzlaz As Decimal

        Dim ZarezOK As Boolean = True

        colRaspolozivostStavke.VisibleIndex = 28
        GVSta.MakeColumnVisible(colRaspolozivostStavke)

        ' For pre-invoices, ZarezOK becomes False when DPO is exactly one day before the document
        ' date or already lies before today. Every other document type keeps ZarezOK True.
        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni OrElse vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni OrElse vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Then

            LoadZaglavlje()

            If DateDiff(DateInterval.Day, CDate(deDatum.EditValue), CDate(deDPO.EditValue)) = -1 Then
                ZarezOK = False
            ElseIf CDate(deDPO.EditValue) < FMDT(Now(), DateFormat.ShortDate) Then
                ZarezOK = False
            End If

        End If

        ' Each grid row is matched by item code against the result rows. Only the first match is
        ' used, because of the Exit For below.
        For i = 0 To GVSta.RowCount - 1
            For k = 0 To myDT.Rows.Count - 1

                If GVSta.GetRowCellValue(i, colRMS_SIFRA) = myDT.Rows(k)("RMS_SIFRA") Then

                    iIzlaz = CDec(GVSta.GetRowCellValue(i, colRMS_IZLAZ))
                    iRaspolozivo = CDec(myDT.Rows(k)("RASPOLOZIVO"))

                    ' With ZarezOK the quantity is added back and then taken off again, so the
                    ' server figure is shown unchanged. Without it the row's own quantity is
                    ' subtracted. With available 10 and output 3, the result is 10 in the first
                    ' case and 7 in the second.
                    If ZarezOK Then
                        iRaspolozivo += iIzlaz
                    End If

                    iRaspolozivo -= iIzlaz
                    iRaspolozivo = FMDec(iRaspolozivo, gK)

                    GVSta.SetRowCellValue(i, colRaspolozivostStavke, iRaspolozivo)

                    ' The column is created on the first match, so dtSta only gains it when at
                    ' least one code matches.
                    If Not dtSta.Columns.Contains("RaspolozivostStavke") Then
                        dtSta.Columns.Add("RaspolozivostStavke", GetType(System.Decimal))
                    End If

                    ' The view row index is converted to a data source index, so that the value
                    ' lands on the right dtSta row under sorting or filtering.
                    dtSta.Rows(GVSta.ViewRowHandleToDataSourceIndex(i))("RaspolozivostStavke") = iRaspolozivo
                    dtSta.AcceptChanges()

                    Exit For
                End If
            Next k
        Next i
    End Sub

    ''' <summary>
    ''' Returns Nothing unless FEFO tracking mode is 2. Otherwise it returns the service's text for
    ''' the focused header, or an empty string when offline or when the service returns blank.
    ''' </summary>
    Private Function Union_FEFO() As String

        If GetFirma.PracenjeFEFO <> 2 Then Return Nothing

        Dim sUnion As String = ""

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim ZagID As Integer
            Dim ret As String = ""

            ZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            ret = classServisiRM.Fakture_FEFOUnion(ZagID)

            If Not String.IsNullOrWhiteSpace(ret) Then
                sUnion = ret
            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

        Return sUnion

    End Function

    ''' <summary>
    ''' For documents dated before a fixed cutoff, this returns an empty string without calling the
    ''' service. Offline it shows the not-available notice and also returns an empty string.
    ''' </summary>
    Private Function Union_FEFO_Parcijalno(Datum As Date) As String

        Dim sUnion As String = ""

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim ZagID As Integer
            Dim ret As String = ""

            ZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            If Datum >= CDate("2017-01-01") Then
                ret = classServisiRM.Fakture_FEFOUnion_Parcijalno(ZagID)

                If Not String.IsNullOrWhiteSpace(ret) Then
                    sUnion = ret
                End If
            Else
                sUnion = ""
            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

        Return sUnion

    End Function

    ''' <summary>
    ''' Works like Union_FEFO_Parcijalno but calls Fakture_FEFO3, and its cutoff date is later.
    ''' </summary>
    Private Function Fakture_FEFO3(Datum As Date) As String

        Dim sUnion As String = ""

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim ZagID As Integer
            Dim ret As String = ""

            ZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            If Datum >= CDate("2019-01-01") Then
                ret = classServisiRM.Fakture_FEFO3(ZagID)

                If Not String.IsNullOrWhiteSpace(ret) Then
                    sUnion = ret
                End If
            Else
                sUnion = ""
            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

        Return sUnion

    End Function


End Class
