' Validates one line item entered in the form's editors, copies it into clSta and saves it, then
' applies the save result to the item grid. SnimiStavku works through a fixed order. Hard checks
' build up a single warning, confirmations can cancel the save, clSta is filled, and the record is
' saved. When online, a background thread does the save; when offline, the cached tblRMSta table
' is written and synced. SnimiStaEnd takes the result keyed by the item's previous ID. It either
' removes the row or replaces that ID with the saved one. Both methods share staid, zagid, isNew,
' clSta and the grids GVSta/GVSta2.
Imports System.Threading
Imports System.Threading.Thread
Imports DevExpress.XtraEditors


Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "  SubEvents "


    ''' <summary>
    ''' Returns False whenever a check or confirmation stops the save and True once the item is
    ''' handed off. Online, True only means the background save was started, not that it succeeded.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        ' Users whose right is below Dodavanje are rejected for new and existing items alike, with
        ' the same message.
        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            If isNew Then
                WarningMessage(LR(2180))
            Else
                WarningMessage(LR(2180))
            End If
            Return False
        End If

        ' Only online mode needs a header ID up front; offline skips this and keeps whatever zagid
        ' holds.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If zagid < 0 Then
                zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                If zagid < 0 Then
                    WarningMessage(LR(2843))
                    ' In a Boolean function Nothing converts to False, so this aborts like the
                    ' other rejections.
                    Return Nothing
                End If
            End If
        End If

        ' Holds the control that receives focus after a failed validation. Most checks overwrite
        ' it, so the last failing check usually wins.
        Dim MessageControl As Control = Nothing
        Dim MessageText As New Text.StringBuilder

        If String.IsNullOrEmpty(txtSifraA.Text) Then
            MessageText.AppendLine(LR(176))
            MessageText.AppendLine(" - " & laySifra.Text)
            MessageControl = txtSifraA
        End If

        If ceKolicinaA.EditValue = 0 Then
            ' The LR(176) heading is added only if no earlier message exists, and focus moves to
            ' quantity only when it is the first failure.
            If MessageText.Length = 0 Then MessageText.AppendLine(LR(176)) : MessageControl = ceKolicinaA
            MessageText.AppendLine(" - " & layKolicina.Text)
        End If

        If String.IsNullOrEmpty(lbnNaziv.Text) AndAlso Not String.IsNullOrWhiteSpace(txtSifraA.Text) Then
            MessageText.AppendLine(LR(177))
            MessageText.AppendLine(" - " & laySifra.Text)
            MessageControl = txtSifraA
        End If

        'CARINSKA TARIFA NE MOZE NA LINIJI
        If Not String.IsNullOrEmpty(txtCarinskaTarifaA.Text) And String.IsNullOrEmpty(layCarinskaTarifaLbn.Text) Then
            MessageText.AppendLine(LR(177))
            MessageText.AppendLine(" - " & layCarinskaTarifa.Text)
            MessageControl = txtCarinskaTarifaA
        End If

        'provjera zaliha
        If ceKolicinaA.EditValue < 0D Then
            If ceTrenutnoStanjeLBB.EditValue > 0D Then
                If Math.Abs(ceKolicinaA.EditValue) > ceTrenutnoStanjeLBB.EditValue Then
                    MessageText.AppendLine(LR(177))
                    MessageText.AppendLine(" - " & LR(2471))
                    MessageControl = ceKolicinaA
                End If
            Else
                MessageText.AppendLine(LR(177))
                MessageText.AppendLine(" - " & LR(2471))
                MessageControl = ceKolicinaA
            End If
        End If

        ' The article lookup failure is reported only when nothing else failed, and it also clears
        ' the displayed name.
        If String.IsNullOrWhiteSpace(classCjenovnik.GetArtikalNameShort(txtSifraA.Text, _Konto, True)) Then
            If MessageText.Length = 0 Then
                lbnNaziv.Text = String.Empty
                MessageText.AppendLine(LR(177))
                MessageText.AppendLine(" - " & laySifra.Text)
                MessageControl = txtSifraA
            End If
        End If

        Dim SveStringPoruke As String = MessageText.ToString

        ' All hard failures are shown together in one warning, and then the chosen control is
        ' focused.
        If Not String.IsNullOrWhiteSpace(SveStringPoruke) Then
            WarningMessage(SveStringPoruke & vbNewLine & LR(352))
            MessageControl.Focus()
            Return False
        End If

        ' A minimum margin is enforced only when one is set and the article kind is not "347". It
        ' is compared with the POS margin editor.
        If myArtikalStruktura.MinimalnaMarza <> 0 AndAlso myArtikalStruktura.Vrsta <> "347" Then
            If ceMarzaPosA.EditValue < myArtikalStruktura.MinimalnaMarza Then
                WarningMessage(LR(1157))
                Return False
            End If
        End If



        ' The remaining checks are soft. ShowYesNo records the answer in gYesNo, and answering No
        ' cancels the save and focuses the offending field.
        If ceVPCA.EditValue = 0 Then
            ShowYesNo("VPC = 0 !!! ", LR(1503), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then
                ceVPCA.Focus()
                Return False
            End If
        End If

        If ceVPCA.EditValue < ceNCA.EditValue Then
            ShowYesNo("VPC < NC ", LR(1503), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then
                ceVPCA.Focus()
                Return False
            End If
        End If


        ' In FEFO mode 3, a 5-character code is warned about as having no expiry. An 11-character
        ' code is treated as carrying a date (see below).
        If GetFirma.PracenjeFEFO = 3 Then
            If txtSifraA.Text.Length = 5 Then
                ShowYesNo("Ovom artiklu se prate rokovi a odabrali ste šifru koja nema rok!", LR(1503), "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    txtSifraA.Focus()
                    Return False
                End If
            End If
        End If

        If GetFirma.PracenjeFEFO = 3 Then
            If txtDodatniTekstA.Text = "" Then
                ShowYesNo("Ovom artiklu se prate rokovi a niste upisali LOT u polje Dodani teskt!", LR(1503), "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    txtDodatniTekstA.Focus()
                    Return False
                End If
            End If
        End If



        ' Only the entry side (ULAZ) is filled with values; every exit-side (IZLAZ) amount is
        ' forced to zero.
        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = txtSifraA.Text
            .P04_RMS_ULAZ = ceKolicinaA.EditValue
            .P05_RMS_IZLAZ = 0
            .P06_RMS_UNESENIBARKOD = myUneseniBarKod
            .P07_RMS_FC = ceFCA.EditValue
            .P08_RMS_ZAVISNI_NIV = ceZavisniA.EditValue
            .P09_RMS_NC = ceNCA.EditValue
            .P10_RMS_MARZA = ceMarzaA.EditValue
            .P11_RMS_VPC = ceVPCA.EditValue
            .P12_RMS_MPC = ceMPCA.EditValue
            .P13_RMS_POPUSTPOS = cePopustPosA.EditValue
            .P14_RMS_POPUSTV = cePopustA.EditValue
            ' With a POS discount but no breakdown text, the breakdown is built as the discount
            ' followed by three zeros. A 10 discount gives four two-decimal amounts joined by "+"
            ' in the regional number format. Spaces are then stripped from whichever breakdown was
            ' used.
            If cePopustPosA.EditValue <> 0D Then
                If String.IsNullOrWhiteSpace(txtPopustRacunicaA.Text) Then
                    .P15_RMS_POPUSTRACUNICA = FormatNumber(CStr(cePopustPosA.EditValue), 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2)
                    .P16_RMS_POPUSTOPIS = "Osnovni+Ne+Ne+Ne"
                Else
                    .P15_RMS_POPUSTRACUNICA = txtPopustRacunicaA.Tag
                    .P16_RMS_POPUSTOPIS = txtPopustRacunicaA.Properties.AccessibleDescription
                End If
                .P15_RMS_POPUSTRACUNICA = .P15_RMS_POPUSTRACUNICA.Replace(" ", "").Trim
            Else
                .P15_RMS_POPUSTRACUNICA = String.Empty
                .P16_RMS_POPUSTOPIS = String.Empty
            End If
            .P17_RMS_TARIFA = txtTarifaA.Text
            .P18_RMS_POREZPOS = txtPorezPosA.Text
            .P19_RMS_POREZ = txtPorezA.Tag
            .P20_RMS_ULAZNV = NCStavka.EditValue
            .P21_RMS_ULAZMARZAV = MarzaStavka.EditValue
            .P22_RMS_ULAZVPV = VPCStavka.EditValue
            .P23_RMS_ULAZPOREZV = PorezStavka.EditValue
            .P24_RMS_ULAZMPV = MPCStavka.EditValue
            .P25_RMS_IZLAZNV = 0
            .P26_RMS_IZLAZMARZAV = 0
            .P27_RMS_IZLAZVPV = 0
            .P28_RMS_IZLAZPOREZV = 0
            .P29_RMS_IZLAZMPV = 0
            ' The serial text is normalised and written back to the editor. " /A 12" becomes "A12"
            ' and is stored as the header's PRIMALAC value followed by "/A12". A lone "/" is kept.
            If String.IsNullOrEmpty(txtNaimenovanjeA.Text) Then
                .P30_RMS_SERBR = String.Empty
            Else
                txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Trim
                txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Replace(" ", "")
                If txtNaimenovanjeA.Text.StartsWith("/") AndAlso txtNaimenovanjeA.Text.Length > 1 Then
                    txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Substring(1)
                End If
                .P30_RMS_SERBR = GVZag.GetFocusedRowCellValue(colRMZ_PRIMALAC) & "/" & txtNaimenovanjeA.Text
            End If
            .P31_RMS_GARANCIJA = txtCarinskaTarifaA.Text

            ' In FEFO mode 3 the expiry is derived from an 11-character code and is empty
            ' otherwise. Other modes take the expiry from the date editor, where empty text gives
            ' an empty string.
            If GetFirma.PracenjeFEFO = 3 Then
                If txtSifraA.Text.Length = 11 Then
                    .P32_RMS_ROK = clsFEFO3.GetDateFromStringAsFormatString(txtSifraA.Text)
                Else
                    .P32_RMS_ROK = ""
                End If

            Else
                If deRokTrajanjaA.Text = "" Then
                    .P32_RMS_ROK = String.Empty
                Else
                    .P32_RMS_ROK = DatToStr(deRokTrajanjaA.EditValue)
                End If
            End If

            .P33_RMS_DODATNIOPIS = txtDodatniTekstA.Text
            ' The quantity coefficient is saved only while its editor is visible; otherwise it is
            ' stored as 0.
            If ceKoeficijentKolicineA.Visible = True Then
                .P35_RMS_POS_UDIOZAVODA = ceKoeficijentKolicineA.EditValue
            Else
                .P35_RMS_POS_UDIOZAVODA = 0
            End If
            ' New items get an empty DOKTOR value, while edits keep the value from the focused
            ' item row.
            If isNew = True Then
                .P36_RMS_POS_DOKTOR = ""
            Else
                .P36_RMS_POS_DOKTOR = GVSta.GetFocusedRowCellValue(colRMS_POS_DOKTOR)
            End If

            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now

            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = ceMarzaPosA.EditValue
            ' Invoice value is quantity times FC passed through FMDec with 2, so 4 × 2.5 gives 10.
            .F07_RMS_FV = FMDec(ceKolicinaA.EditValue * ceFCA.EditValue, 2)
        End With
        ' serBrDT is cleared before it may be rebuilt. A copy of it is sent only when the header's
        ' PodVD is 2, and MyDTMP is added as-is when present.
        If gOnlineOffLine = OnlineOffLine.OnLine Then      'Internet!!!
            Dim SnimiDlg = New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, MyBase.Name)
            SnimiDlg.iTip = 2
            Dim PomocniDS As New DataSet("Pomocni")
            If Not serBrDT Is Nothing Then
                serBrDT.Clear()
            End If

            If GVZag.GetFocusedRowCellValue(colRMZ_PodVD) = 2 Then
                KreirajDTSerBr("SERBR", 2)
                PomocniDS.Tables.Add(serBrDT.Copy())
            End If

            If MyDTMP IsNot Nothing Then PomocniDS.Tables.Add(MyDTMP)
            SnimiDlg.pomocniDS = PomocniDS

            SnimiDlg.oldID = staid

            ' The save runs on a named background thread, so this method returns True before the
            ' database result is known. oldID lets the result be matched to the grid row later.
            SnimiStaThread = New Thread(AddressOf SnimiDlg.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()

        Else
            ' Offline, a new item is appended to the cached table and an existing one is updated
            ' by its primary key staid. XML_Sync("RM") then persists the cache.
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staid))
            End If
            XML_Sync("RM")
        End If
        Return True

    End Function

    ''' <summary>
    ''' A non-empty sMessage means the save failed and the row with the old ID is deleted. A numeric
    ''' message is used as a resource key for LR. If no row has the old ID, only the message is
    ''' shown.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowHandle As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)

        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If (rowHandle <> DevExpress.Data.DataController.InvalidRow) AndAlso (rowHandle >= 0) Then
                GVSta.DeleteRow(rowHandle)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If (rowHandle <> DevExpress.Data.DataController.InvalidRow) AndAlso (rowHandle >= 0) Then
                ' A grid row handle is not a data table index once the view is sorted or filtered,
                ' so it is mapped first. The same handle is then used for GVSta2.
                Dim ri As Integer = GVSta.GetDataSourceRowIndex(rowHandle)
                dtSta.Rows(ri).Item("RMS_ID") = newID
                GVSta.SetRowCellValue(rowHandle, colRMS_ID, newID)
                GVSta2.SetRowCellValue(rowHandle, colRMS_ID2, newID)
            End If
        End If
    End Sub

#End Region

#Region "FORM VARIABLES"

#End Region

#Region " NOVO - za upis serijski brojevi "

#End Region

End Class
