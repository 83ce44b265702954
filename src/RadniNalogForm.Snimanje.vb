' Saves a work order header and its items from the form, and clears the header editor.
' SnimiZaglavlje checks rights and required fields, fills a classRMZag and hands it to a
' background thread built on classRMSnimiZagAsync. Before starting that thread it adds or updates
' the header row in dtZag under its current zagId, because SnimiZagEnd later finds that row by the
' old id and writes in the id from the server. SnimiStavku follows the same pattern for one item
' through classRMSnimiStaAsync and SnimiStaEnd, or writes to the offline cache when not online.
' The methods share the form fields zagId, otacZagId, staId, isNew, myFazRowIndex and the thread
' fields.
Imports System.Threading


Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form Functions"
    Private Function SnimiZaglavlje() As Boolean

        ' Rights below level 2 cannot save, and the warning differs between a new order and an
        ' edited one.
        If trenutnoPravo < 2 Then
            IF isNew = TRUE THEN
                WarningMessage(LR(2179))
            Else
            WarningMessage(LR(2169))
            end if
            Return False
        End If

        Dim Ok As Boolean = True
        Dim sError As String = ""
        Dim greskaCont As Control = Nothing

        ' Each missing required field adds a " - label" line. The header LR(176) is added only
        ' once, and the focus target is the first field found missing.
        If txtBroj.Text = "" Then
            sError = LR(176) & vbNewLine
            sError = sError & " - " & lblBroj.Text & vbNewLine
            greskaCont = txtBroj
        End If

        If deDatum.Text = "" Then
            If sError = "" Then
                sError = LR(176) & vbNewLine
                greskaCont = deDatum
            End If
            sError = sError & " - " & lblDatum.Text & vbNewLine
        End If

        If dtZagArtikal.Rows.Count = 0 Then
            If sError = "" Then
                sError = LR(176) & vbNewLine
                greskaCont = GCArtikli
            End If
            sError = sError & " - " & LR(1711) & vbNewLine
        End If

        If LookUpSkladistaNa.EditValue = Nothing Then
            If sError = "" Then
                sError = LR(176) & vbNewLine
                greskaCont = LookUpSkladistaNa
            End If
            sError = sError & " - " & lblSkladiste.Text & vbNewLine
        End If

        ' A code typed into txtObrJed with an empty name label means the code did not resolve.
        ' This case uses header LR(177) and is appended even when the earlier block is already
        ' present.
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            sError = sError & LR(177) & vbNewLine
            sError = sError & " - " & lblObrJed.Text & vbNewLine
            If greskaCont Is Nothing Then greskaCont = txtObrJed
        End If

        If _Konto < 1 Then
            sError = LR(3174)
        End If

        ' Every check above only adds to sError, so the user sees all the problems in one warning
        ' and focus goes to the first one.
        If sError <> "" Then
            WarningMessage(sError & vbNewLine & LR(352))
            If greskaCont IsNot Nothing Then greskaCont.Focus()
            Return False
        End If

        Dim zag As New classRMZag

        ' The order number must be unique for this warehouse and the year of the document date.
        ' zagId and otacZagId are passed so an edited order is not counted against itself.
        If zag.DaLiRadniNalogSaOvimBrojemVecPostoji(_Konto, zagId, otacZagId, txtBroj.Text, Year(deDatum.EditValue)) = True Then
            WarningMessage(LR(1577))
            txtBroj.Focus()
            Return False
        End If

        ' An empty unit is filled from the warehouse default first. If that is also empty,
        ' GetObrJedPrvuNasilno supplies one. When the warehouse default is found, the field's
        ' Validating handler is run as if the user had typed the code.
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            Dim mySkl As New classSklad(_Konto)
            txtObrJed.Text = mySkl.SKH_ObrJedID
            mySkl.Dispose()
            If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
            Else
                txtObrJed_Validating(txtObrJed, New System.ComponentModel.CancelEventArgs)
            End If
        End If

        Cursor.Current = Cursors.WaitCursor

        sError = String.Empty

        Dim nivo As Byte = 0
        ' ShowYesNo returns its answer through the shared gYesNo, which is read on the next line.
        ' Answering No aborts the save before anything is built.
        If cePoNormativu.Checked = True Then
            ShowYesNo(LR(1924), LR(1925), "lorneTra EDI", FALSE)
            If gYesNo = ENUM_YES_NO.NO Then
                txtBroj.Focus()
                Return FALSE
            End If
            nivo = 1
        End If

        ' The label (txtOznaka) falls back to the order number when it is left empty.
        If txtOznaka.Text = "" Then txtOznaka.Text = txtBroj.Text

        With zag
            .P01_RMZ_ID = zagId
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = Me.deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = VrsteDokumenata.RadniNalog
            .P11_RMZ_OTAC_ID = otacZagId
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtZaKupca.Text
            .F13_PARTNERNAZIV = lbnZaKupca.Text
            .P17_RMZ_DPO = Me.deDatum.EditValue
            .P19_RMZ_STATVRIJEDNOST = ceVrijednostUsluge.EditValue
            .P24_RMZ_DOKPRATECI = txtPrateciDok.Text
            If deDatumZavrsetka.Text <> "" Then
                .P25_RMZ_DATDOKPRATECI = deDatumZavrsetka.EditValue
            End If
            .P29_RMZ_POS_SMJENA = Me.TrackBar.Value
            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text
            If LookUpUgovori.EditValue = Nothing Then
                .P36_RMZ_REAL_UGOVORID = 0
            Else
                .P36_RMZ_REAL_UGOVORID = LookUpUgovori.EditValue
            End If
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = GetFirma.DomVal
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            ' A new order starts with delivery method 0. An edited one keeps the value already
            ' shown in the focused header grid row.
            If isNew Then
                .P42_RMZ_ISPORUKA_NACIN = 0
            Else
                .P42_RMZ_ISPORUKA_NACIN = GVZag.GetFocusedRowCellValue(Me.colRMZ_ISPORUKA_NACIN)
            End If
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P45_RMZ_ISPORUKA_BROJ = Me.LookUpSkladistaNa.EditValue
            .P46_RMZ_TKM = txtTKM.Text
            If LookUpKomSkladiste.EditValue = Nothing Then
                .P47_RMZ_VOZAC = "0"
            Else
                .P47_RMZ_VOZAC = LookUpKomSkladiste.EditValue
            End If
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Date.MinValue

            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
        End With

        ' When offline, headers are not saved at all: Ok becomes False, so the grid is not touched
        ' and no thread is started.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim SnimiZagMod = New classRMSnimiZagAsync(Me, isNew, zag, Me.Name.ToLower, "", "")
            ' The type code is 3 for a normal order and 4 when "by normative" was confirmed (nivo
            ' = 1).
            SnimiZagMod.iTip = 3 + nivo
            SnimiZagMod.pomocniDT = dtZagArtikal
            SnimiZagMod.oldID = zagId
            SnimiZagThread = New Thread(AddressOf SnimiZagMod.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            ' ide callback SnimiZagEnd
        Else
            Ok = False
            OpcijaNijeDostupnaUOffLine()
        End If
        Cursor.Current = Cursors.Default

        If Ok = True Then
            ' A new header is appended to dtZag under its temporary zagId and then located in the
            ' grid. The handle found becomes myFazRowIndex, which the lines below use.
            If isNew = True Then
                isLoading = True
                dtZag.Rows.Add(zag.DodajDataRow(zag, dtZag.NewRow))
                isLoading = False
                GCZag.RefreshDataSource()

                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagId)
                GVZag.FocusedRowHandle = myFazRowIndex

            Else
                zag.IzmjeniDataRow(zag, GVZag.GetDataRow(myFazRowIndex))
            End If
            ' The grid handle is turned into a data-source index so the extra warehouse columns
            ' are written straight into the dtZag row.
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("RMZ_SKLADISTE2") = LookUpSkladistaNa.EditValue
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("SkladisteNaziv2") = LookUpSkladistaNa.Text

            '---------------- proizvodi
            Dim sb As New System.Text.StringBuilder
            ' Joins the RMS_SIFRA values of all products into one comma list, for example
            ' "A1,B2,C3", shown in the Proizvodi column.
            For k As Integer = 0 To dtZagArtikal.Rows.Count - 1
                If sb.Length = 0 Then
                    sb.Append(dtZagArtikal.Rows(k)("RMS_SIFRA"))
                Else
                    sb.Append("," & dtZagArtikal.Rows(k)("RMS_SIFRA"))
                End If
            Next
            dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("Proizvodi") = sb.ToString

            ' Started once the row is in the grid: SnimiZagEnd finds it there by its old id.
            SnimiZagThread.Start()
        End If
        zag.Dispose()


        ' The cleanup of orphaned items below runs only when a product was removed
        ' (bBrisanArtikal) and the user confirms it.
        If bBrisanArtikal = False Then
            Return Ok
        End If

        ShowYesNo(LR(2362), LR(3382), "lorneTra EDI", FALSE)
        If gYesNo = ENUM_YES_NO.NO Then
            Return Ok
        End If

        Dim sListaPitanja As String = ""

        ' Collects the RMS_ID of every item in dtSta whose parent product (RMS_OTACID) is no
        ' longer a key in dtZagArtikal. Rows.Find relies on the primary key of dtZagArtikal.
        For k As Integer = 0 To dtSta.Rows.Count - 1
            Dim found As DataRow = dtZagArtikal.Rows.Find(dtSta.Rows(k)("RMS_OTACID"))
            If found Is Nothing Then
                If sListaPitanja = "" Then
                    sListaPitanja = dtSta.Rows(k)("RMS_ID").ToString
                Else
                    sListaPitanja = sListaPitanja & "," & dtSta.Rows(k)("RMS_ID").ToString
                End If
            End If
        Next

        ' Deletes the collected ids as one comma list and then reloads the item grid for the
        ' current header.
        If Not String.IsNullOrWhiteSpace(sListaPitanja) Then
            classRMSta.Delete(sListaPitanja, 3)
            PopulateGridStavke(zagId, otacZagId)
        End If

        Return Ok
    End Function

    ''' <summary>
    ''' Callback for the header save thread. A message starting with "OTAC_ID:" means success. Any
    ''' other non-empty message is an error and removes the row added under OldID. An empty message
    ''' does nothing.
    ''' </summary>
    Friend Sub SnimiZagEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim lokacija As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        Dim OTAC_ID As Integer
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If sMessage.StartsWith("OTAC_ID:") Then
                Dim idx As Integer = sMessage.IndexOf("#")
                If idx <> -1 Then
                    ' For "OTAC_ID:57#..." idx is 10, so Substring(8, 2) yields "57", which is
                    ' assigned to the Integer by implicit conversion.
                    OTAC_ID = sMessage.Substring(8, idx - 8)
                End If
                sMessage = sMessage.Substring(idx)
                If sMessage.StartsWith("#NEDOSTAJE") Then
                    ' Drops the 10-character "#NEDOSTAJE" marker and the one character after it.
                    ' The numbered placeholders are then replaced with their LR texts before the
                    ' list is shown in MyNotePad.
                    sMessage = sMessage.Substring(11)
                    sMessage = sMessage.Replace("#2271#", LR(2271))
                    sMessage = sMessage.Replace("#2272#", LR(2272))
                    sMessage = sMessage.Replace("#1665#", LR(1665))
                    sMessage = sMessage.Replace("#2240#", LR(2240))
                    MyNotePad(sMessage)
                End If
                idx = -1
                idx = sMessage.IndexOf("STAID_ZANORMATIVSTAVKU:")
                Dim idx2 As Integer = -1
                If idx <> -1 Then
                    sMessage = sMessage.Substring(idx)
                    idx2 = sMessage.IndexOf("#")
                    If idx2 <> -1 Then
                        sMessage.Substring(23, idx2 - 23)
                    End If
                End If
                ' LocateByValue returns Integer.MinValue when no row matches. Only a non-negative
                ' handle is updated with the new id and parent id.
                If lokacija <> Integer.MinValue Then
                    If lokacija >= 0 Then
                        GVZag.SetRowCellValue(lokacija, colRMZ_ID, newID)
                        GVZag.SetRowCellValue(lokacija, colRMZ_OTAC_ID, OTAC_ID)
                        btnNovaStavka.Enabled = True
                        If cePoNormativu.Checked = True Then
                            PopulateGridStavke(newID, OTAC_ID)
                        End If
                        ' For a newly created order, the check for sub-orders runs asynchronously
                        ' through the delegate's BeginInvoke. It takes the partner, accompanying
                        ' document, label and date values from the grid row just updated.
                        If isNew = True Then
                            Dim PodNaloziDel = New PodNaloziDelegat(AddressOf DaLiPostojePodNalozi)
                            Dim iUgovorID As Integer = 0
                            If LookUpUgovori.EditValue <> Nothing Then
                                iUgovorID = LookUpUgovori.EditValue
                            End If
                            PodNaloziDel.BeginInvoke(newID, _Konto, GVZag.GetRowCellValue(lokacija, colRMZ_PARTNER), iUgovorID, GVZag.GetRowCellValue(lokacija, colRMZ_DOKPRATECI), GVZag.GetRowCellValue(lokacija, colOznaka), GVZag.GetRowCellValue(lokacija, colRMZ_DATDOKPRATECI), Nothing, Nothing)

                        End If
                    End If
                End If
                ' Product filling for the items runs asynchronously with the parsed parent id,
                ' even when the header row was not found in the grid.
                Dim ProizvodiDel = New ProizvodiZaStavkeDelegat(AddressOf PopuniProizvodeZaStavke)
                ProizvodiDel.BeginInvoke(OTAC_ID, Nothing, Nothing)
            Else
                If lokacija <> Integer.MinValue Then
                    If lokacija >= 0 Then
                        GVZag.DeleteRow(lokacija)
                    End If
                End If
                ' A numeric error message is treated as a message number and looked up through LR.
                ' Other text is shown as it is, with a "CallBack: " prefix.
                If IsNumeric(sMessage) Then
                    ErrorMessage(LR(sMessage))
                Else
                    ErrorMessage("CallBack: " & sMessage)
                End If
            End If
        End If
    End Sub

    Private Function SnimiStavku() As Boolean

        ' Both branches show the same warning, so item saving is blocked for rights below 2
        ' whatever isNew is.
        If trenutnoPravo < 2 Then
            IF isNew = TRUE THEN
                WarningMessage(LR(2180))
            Else
            WarningMessage(LR(2180))
            end if
            Return False
        End If

        ' When online and the header has not yet got its ids back, they are re-read from the
        ' focused header row, which SnimiZagEnd updates when the server answers. If they are still
        ' negative, the item cannot be saved yet.
        If gOnlineOffLine = OnlineOffLine.OnLine AndAlso (zagId < 0 Or otacZagId < 0) Then
            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            otacZagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)
            If zagId < 0 Or otacZagId < 0 Then
                WarningMessage(LR(2843))
                Return False
            End If
        End If

        Dim Ok As Boolean = True
        Dim sError As String = ""
        Dim greskaCont As Control = Nothing

        If txtSifra.Text = "" Then
            sError = LR(176) & vbNewLine
            sError = sError & " - " & lblSifra.Text & vbNewLine
            greskaCont = txtSifra
        End If

        ' A quantity of zero counts as missing, in the same way as an empty code or no parent
        ' product selected.
        If ceKolicina.EditValue = 0 Then
            If String.IsNullOrEmpty(sError) Then
                sError = LR(176) & vbNewLine
                greskaCont = ceKolicina
            End If
            sError = sError & " - " & lblKolicina.Text & vbNewLine
        End If

        If LookUpZaSifru.EditValue Is Nothing Then
            If String.IsNullOrEmpty(sError) Then
                sError = LR(176) & vbNewLine
                greskaCont = LookUpZaSifru
            End If
            sError = sError & " - " & lblZaSifru.Text & vbNewLine
        End If

        ' The code must resolve to an article name for this warehouse. If it does not, the name
        ' label is cleared and the error is added.
        Dim NazivArtikla = classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)
        If String.IsNullOrWhiteSpace(NazivArtikla) Then
            lbnSifra.Text = String.Empty
            sError = sError & LR(177) & vbNewLine & " - " & lblSifra.Text & vbNewLine
            greskaCont = txtSifra
        End If

        If sError <> "" Then
            WarningMessage(sError & vbNewLine & LR(352))
            greskaCont.Focus()
            Return False
        End If

        ' Outside FEFO mode 3, an expiry date on or before the header document date asks for
        ' confirmation, and No cancels the save.
        If GetFirma.PracenjeFEFO <> 3 Then
            If deRok.Text <> "" Then
                Dim myDatDok As Date = GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)
                If deRok.EditValue <= myDatDok Then
                    ShowYesNo("Datum Rok je stariji od Datuma Fakture", "Da li želite nastaviti?", "UPOZORENJE", False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        Return FALSE
                    End If
                End If
            End If
        End If
        With clSta
            .P01_RMS_ID = staId
            .P02_RMZ_ID = zagId
            .P03_RMS_SIFRA = (txtSifra.Text)
            .P04_RMS_ULAZ = (0)
            .P05_RMS_IZLAZ = (ceKolicina.EditValue)
            .P06_RMS_UNESENIBARKOD = (String.Empty)
            .P07_RMS_FC = (0)
            .P08_RMS_ZAVISNI_NIV = (ceKomOtpadKOM.EditValue)
            .P09_RMS_NC = (ceNC.EditValue)
            .P10_RMS_MARZA = (ceMarza.EditValue)
            .P11_RMS_VPC = (ceVPC.EditValue)
            .P12_RMS_MPC = (ceMPC.EditValue)
            .P13_RMS_POPUSTPOS = (0)
            .P14_RMS_POPUSTV = (0)
            .P15_RMS_POPUSTRACUNICA = (String.Empty)
            .P16_RMS_POPUSTOPIS = (String.Empty)
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = txtPorezPos.Text
            .P19_RMS_POREZ = txtPorez.Tag
            ' Values are rounded to 2 decimals. For example, quantity 2, VPC 10.5, NC 8 and a tax
            ' rate of 17 give NV 21.00, purchase value 16.00, margin 5.00, tax 3.57 and MPV 24.57.
            Dim iNV As Decimal = FMDec(ceKolicina.EditValue * ceVPC.EditValue, 2)
            Dim iNNC As Decimal = FMDec(ceKolicina.EditValue * ceNC.EditValue, 2)
            Dim iP As Decimal = FMDec(iNV * txtPorezPos.Text / 100, 2)
            .P25_RMS_IZLAZNV = iNNC
            .P26_RMS_IZLAZMARZAV = iNV - iNNC
            .P27_RMS_IZLAZVPV = iNV
            .P28_RMS_IZLAZPOREZV = iP
            .P29_RMS_IZLAZMPV = FMDec(iNV + iP, 2)
            .P30_RMS_SERBR = (String.Empty)
            .P31_RMS_GARANCIJA = (String.Empty)
            ' In FEFO mode 3 the expiry date is taken from the code itself, but only when the code
            ' is 11 characters long. Otherwise it is left empty.
            If GetFirma.PracenjeFEFO = 3 Then
                If txtSifra.Text.Length = 11 Then
                    .P32_RMS_ROK = clsFEFO3.GetDateFromString(txtSifra.Text)
                Else
                    .P32_RMS_ROK = ""
                End If
            Else
                If deRok.Text = "" Then
                    .P32_RMS_ROK = String.Empty
                Else
                    .P32_RMS_ROK = DatToStr(deRok.EditValue)
                End If
            End If
            .P33_RMS_DODATNIOPIS = (String.Empty)
            ' The quantity coefficient is stored only while its editor is visible, and 0 is stored
            ' otherwise.
            If ceKoeficijentKolicine.Visible = True Then
                .P35_RMS_POS_UDIOZAVODA = ceKoeficijentKolicine.EditValue
            Else
                .P35_RMS_POS_UDIOZAVODA = 0
            End If
            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = (LookUpZaSifru.EditValue)
            .P39_RMS_USERID = (New Guid(GetUser.UserID))
            .P40_RMS_DATUM_VRIJEME = Now

            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv

            .F10_RMS_MARZAPOS = 0

        End With

        ' When online, the save runs on a background thread and SnimiStaEnd receives the result,
        ' so this method returns True before the server answers.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim SnimiStaMod = New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
            SnimiStaMod.iTip = 3
            SnimiStaMod.pomocniDS = Nothing
            SnimiStaMod.oldID = staId
            SnimiStaThread = New Thread(AddressOf SnimiStaMod.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()
            ' ide callback SnimiStaEnd
        Else
            ' When offline, the item is added to or updated in the cached tblRMSta table, found by
            ' staId, and XML_Sync("RM") is called afterwards.
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staId))
            End If
            XML_Sync("RM")
        End If

        Return Ok
    End Function

    ''' <summary>
    ''' A non-empty message means the item save failed: the row added under OldID is removed and the
    ''' error is shown. On success the new id is written both to dtSta and to the grid cell, so the
    ''' data row and the view agree.
    ''' </summary>
    Friend Sub SnimiStaEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim lokacija As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If lokacija <> Integer.MinValue Then
                If lokacija >= 0 Then
                    GVSta.DeleteRow(lokacija)
                End If
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If lokacija <> Integer.MinValue Then
                If lokacija >= 0 Then
                    Dim lokDT As Integer = GVSta.GetDataSourceRowIndex(lokacija)
                    dtSta.Rows(lokDT)("RMS_ID") = newID
                    GVSta.SetRowCellValue(lokacija, colRMS_ID, newID)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the header editors to an empty state, including the product grid source, the
    ''' by-normative flag, the slider, the contract selection with lokalnoUgovorID, and the service
    ''' value at 0 with 2 decimals.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = ""
        deDatum.EditValue = Nothing
        deDatumZavrsetka.EditValue = Nothing
        txtObrJed.Text = ""
        txtNapomena.Text = ""
        lbnObrJed.Text = ""

        LookUpSkladistaNa.EditValue = Nothing
        LookUpKomSkladiste.EditValue = Nothing


        GCArtikli.DataSource = Nothing
        cePoNormativu.Checked = False
        TrackBar.Value = 0

        txtZaKupca.Text = String.Empty
        lbnZaKupca.Text = String.Empty
        txtTKM.Text = String.Empty
        txtPrateciDok.Text = String.Empty

        lokalnoUgovorID = 0
        LookUpUgovori.EditValue = Nothing

        txtOznaka.Text = ""
        ceVrijednostUsluge.EditValue = FMDec(0, 2)

    End Sub
#End Region

End Class
