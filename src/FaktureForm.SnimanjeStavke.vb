' Validates and saves one invoice line item, and updates the item grids with the result of a save.
' SnimiStavku checks the user's right level, the header ID, required fields, minimum margin,
' available stock and expiry date, and returns False with a warning when a check fails. Accepted
' input is copied into the form's clSta record. Online, a background thread running
' classRMSnimiStaAsync saves it; offline, the row is added to or updated in the cached tblRMSta
' table and synced to XML. SnimiStaEnd takes an old ID, a new ID and a message, and either writes
' the new ID into dtSta and both grids or deletes the row and shows the error.
Imports DevExpress.Office.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.classCjenovnik
Imports System.Threading
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraLayout
Imports System.Text

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when the item must not be saved. Online, True means the save thread has
    ''' started, not that the save has finished.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        ' A right level below 2 blocks saving, and new and existing items get the same warning.
        If Me.trenutnoPravo < 2 Then
            If Me.isNew = True Then
                WarningMessage(LR(2180, -1))
            Else
                WarningMessage(LR(2180, -1))
            End If
            Return False
        End If


        ' Online saves need a header ID. A negative zagid is replaced by RMZ_ID from the focused
        ' header row, and the save stops if that is negative too.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Me.zagid < 0 Then
                Me.zagid = Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_ID)
                If Me.zagid < 0 Then
                    WarningMessage(LR(2843, -1))
                    Return False
                End If
            End If
        End If


        Dim isValid As Boolean = True
        Dim msg As String = ""
        Dim edit As Control = Nothing
        Dim sb As New Text.StringBuilder
        ' Starts at zero and is only rounded below, so the stock checks compare the quantity with
        ' the label's value alone.
        Dim trenutnaRaspoloziva As Decimal = New Decimal


        ' The field checks collect their messages in sb. edit ends up as the control that gets
        ' focus: a missing name or code overrides earlier choices, and VPC is focused only if
        ' nothing else was.
        If String.IsNullOrEmpty(txtSifra.Text) Then
            sb.AppendLine(LR(176, -1))
            sb.AppendLine(" - " + lblSifra.Text)
            edit = txtSifra
        End If


        If ceKolicina.EditValue = 0 Then
            ' The common heading is added only if no earlier check wrote one, so a missing code
            ' plus zero quantity give one heading and two " - " lines.
            If sb.Length = 0 Then
                sb.AppendLine(LR(176, -1))
                edit = ceKolicina
            End If
            sb.AppendLine(" - " + lblKolicina.Text)
        End If

        If String.IsNullOrEmpty(lbnNaziv.Text) Then
            sb.AppendLine(LR(177, -1))
            sb.AppendLine(" - " + lblSifra.Text)
            edit = txtSifra
        End If

        If ceVPC.EditValue <= System.Decimal.Zero Then
            sb.AppendLine(LR(266, -1) + " VPC <> 0")
            If edit Is Nothing Then
                edit = ceVPC
            End If
        End If
        ' Also rejects a code for which GetArtikalNameShort finds no name in _Konto, and clears
        ' the displayed name so it doesn't stay stale.
        If String.IsNullOrWhiteSpace(GetArtikalNameShort(Me.txtSifra.Text, Me._Konto, True)) Then
            lbnNaziv.Text = String.Empty
            sb.AppendLine(LR(177, -1))
            sb.AppendLine(" - " + lblSifra.Text)
            edit = txtSifra
        End If

        msg = sb.ToString

        ' Any collected message cancels the save and focuses the first offending field.
        If Not String.IsNullOrWhiteSpace(msg) Then
            WarningMessage(msg + vbNewLine + LR(352, -1))
            edit.Focus()
            isValid = False
            Return isValid
        End If

        ' The minimum margin is enforced only when the header's POS insurance code is not "RR",
        ' there is no MABO licence, the article has a non-zero MinimalnaMarza, and its Vrsta is
        ' not "347".
        If Not Me.GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA) = "RR" Then
            If Not ImaLicencuMABO() Then
                If Not myArtikalStruktura.MinimalnaMarza = 0 Then
                    If Not myArtikalStruktura.Vrsta = "347" Then
                        Dim mMarza As Decimal

                        ' The margin is a percentage of purchase price, e.g. Marza 20 on NC 80
                        ' gives 25. With MinimalnaMarza 30 the item is rejected. A zero NC counts
                        ' as 100 to avoid dividing by zero.
                        If ceNC.EditValue = 0 Then mMarza = 100 Else mMarza = FMDec(CDec(ceMarza.EditValue / ceNC.EditValue * 100), gZ + 1)
                        If mMarza < myArtikalStruktura.MinimalnaMarza Then
                            WarningMessage(LR(1157, -1))
                            Return False
                        End If
                    End If
                End If

            End If
        End If

        ' Emptied before the checks, so only rows added from here on travel with the online save.
        If Me.priDT IsNot Nothing Then Me.priDT.Clear()

        If gOnlineOffLine = OnlineOffLine.OnLine Then


            ' The stock check runs only online, for positive quantities, on wholesale, retail and
            ' production invoices, and not for Vrsta "347" articles.
            If ceKolicina.EditValue > 0 Then


                If (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.ProizvodneFakture) Then


                    If Not myArtikalStruktura.Vrsta = "347" Then

                        If CDec(lblSkladRaspolozivo.Text) > 0 Then

                            ' E.g. with 10 available and quantity 12, 0 + 10 < 12 holds. Users
                            ' with a positive Rabat_Kolicina right may continue, after a FEFO
                            ' confirmation where DaLiTrebaProvjeraKolicineFEFO3 requires it.
                            ' Everyone else is stopped.
                            If (ceKolicina.EditValue > CDec(lblSkladRaspolozivo.Text)) Then
                                trenutnaRaspoloziva = FMDec(trenutnaRaspoloziva, myGK)
                                If (trenutnaRaspoloziva + CDec(lblSkladRaspolozivo.Text)) < ceKolicina.EditValue Then


                                    If GetUser.UserRights.Item(gFirmaGUID).Rabat_Kolicina > 0 Then


                                        If DaLiTrebaProvjeraKolicineFEFO3(Me.txtSifra.Text) Then
                                            ShowYesNo(LR(1504, -1), LR(1503, -1), LR(21, -1), False)
                                            If gYesNo = ENUM_YES_NO.NO Then
                                                Return False
                                            End If
                                        End If
                                    Else
                                        WarningMessage(LR(2239, -1))
                                        Return False
                                    End If



                                ElseIf (trenutnaRaspoloziva + CDec(lblSkladRaspolozivo.Text)) > ceKolicina.EditValue Then
                                    WarningMessage(LR(1498, -1) + vbNewLine + vbNewLine + LR(352, -1))
                                    Return False
                                End If
                            End If


                        Else

                            ' Covers zero, negative or non-numeric availability. A non-numeric
                            ' label leaves dozvoljeno at zero.
                            Dim dozvoljeno As Decimal = New Decimal
                            If IsNumeric(lblSkladRaspolozivo.Text) Then dozvoljeno = lblSkladRaspolozivo.Text

                            trenutnaRaspoloziva = FMDec(trenutnaRaspoloziva, myGK)


                            ' Since quantity is already positive here, this comparison holds, so
                            ' the user's Rabat_Kolicina right decides whether saving continues.
                            If (trenutnaRaspoloziva + dozvoljeno) < (ceKolicina.EditValue + dozvoljeno) Then

                                If GetUser.UserRights.Item(gFirmaGUID).Rabat_Kolicina > 0 Then


                                    If DaLiTrebaProvjeraKolicineFEFO3(Me.txtSifra.Text) Then
                                        ShowYesNo(LR(1504, -1), LR(1503, -1), LR(21, -1), False)
                                        If gYesNo = ENUM_YES_NO.NO Then
                                            Return False
                                        End If
                                    End If

                                Else
                                    WarningMessage(LR(2239, -1))
                                    Return False
                                End If

                            ElseIf (trenutnaRaspoloziva + dozvoljeno) > ceKolicina.EditValue Then
                                WarningMessage(LR(1498, -1) + vbNewLine + vbNewLine + LR(352, -1))
                                Return False

                            End If

                        End If
                    End If

                End If

            End If

        End If


        ' The manual expiry-date check skips FEFO mode 3, where the date comes from the code
        ' itself.
        If GetFirma.PracenjeFEFO <> 3 AndAlso Me.deRokTrajanja.Text <> "" Then
            If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then


                Dim datumFakture As Date = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)


                ' An expiry on or before the invoice date only asks for confirmation; answering No
                ' cancels the save.
                If Me.deRokTrajanja.EditValue <= datumFakture Then
                    ShowYesNo("Datum Rok je stariji od Datuma Fakture", "Da li želite nastaviti?", "UPOZORENJE", False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        Return False
                    End If
                End If
            End If
        End If

        ' Copies the form fields and the article's cached data into clSta, which both the online
        ' and offline save paths use.
        With Me.clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = Me.zagid
            .P03_RMS_SIFRA = Me.txtSifra.Text
            .P05_RMS_IZLAZ = ceKolicina.EditValue
            .P06_RMS_UNESENIBARKOD = Me.myUneseniBarKod
            .P09_RMS_NC = ceNC.EditValue
            .P10_RMS_MARZA = ceMarza.EditValue
            .P11_RMS_VPC = ceVPC.EditValue
            .P12_RMS_MPC = ceMPC.EditValue
            .P13_RMS_POPUSTPOS = cePopustPos.EditValue
            .P14_RMS_POPUSTV = cePopust.EditValue
            ' With a position discount but no discount breakdown, a four-part string is built. For
            ' 5 this gives 5,00+0,00+0,00+0,00 after spaces are removed and dots become commas.
            ' Otherwise the breakdown stored in the text box's Tag is used.
            If cePopustPos.EditValue <> 0 Then
                If String.IsNullOrWhiteSpace(txtPopustRacunica.Text) Then
                    .P15_RMS_POPUSTRACUNICA = FormatNumber(CStr(cePopustPos.EditValue), 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2)
                Else
                    .P15_RMS_POPUSTRACUNICA = CStr(txtPopustRacunica.Tag)
                End If
                .P15_RMS_POPUSTRACUNICA = NullToPrazno(.P15_RMS_POPUSTRACUNICA).Replace(" ", "").Trim
                .P15_RMS_POPUSTRACUNICA = .P15_RMS_POPUSTRACUNICA.Replace(".", ",").Trim
                ' The description follows the same four-part layout, defaulting to the basic label
                ' with three "Ne" parts.
                If String.IsNullOrWhiteSpace(txtPopustOpis.Text) Then
                    .P16_RMS_POPUSTOPIS = "Osnovni+Ne+Ne+Ne"
                Else
                    .P16_RMS_POPUSTOPIS = CStr(txtPopustOpis.Tag)
                End If
            Else
                .P15_RMS_POPUSTRACUNICA = String.Empty
                .P16_RMS_POPUSTOPIS = String.Empty
            End If
            .P17_RMS_TARIFA = CStr(LookUpTarifa.EditValue)
            .P18_RMS_POREZPOS = CDec(txtPorezPos.Text)
            .P19_RMS_POREZ = CDec(txtPorez.Tag)
            .P30_RMS_SERBR = txtSerBr.Text
            .P31_RMS_GARANCIJA = txtGarancija.Text

            ' Invoices store an expiry date in P32. Other document types reuse P32 for the
            ' delivery-time text.
            If (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.ProizvodneFakture) Then
                If GetFirma.PracenjeFEFO = 3 Then
                    ' In FEFO mode 3, only an 11-character code carries a date, which
                    ' clsFEFO3.GetDateFromString extracts. Shorter or longer codes store an empty
                    ' expiry.
                    If txtSifra.Text.Length = 11 Then
                        .P32_RMS_ROK = clsFEFO3.GetDateFromString(txtSifra.Text)
                    Else
                        .P32_RMS_ROK = ""
                    End If
                Else

                    If deRokTrajanja.Text = "" Then
                        .P32_RMS_ROK = String.Empty
                    Else
                        .P32_RMS_ROK = DatToStr(deRokTrajanja.EditValue)
                    End If

                End If
            Else
                .P32_RMS_ROK = txtRokIsporuke.Text
            End If

            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P35_RMS_POS_UDIOZAVODA = CDec(cePOSUdioZavoda.EditValue)

            .P37_RMS_STATUS = 0
            ' The parent ID is parsed from lblRMS_ID with CInt, so that label must hold an
            ' integer.
            .P38_RMS_OTACID = CInt(Me.lblRMS_ID.Text)
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now

            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_POS_PLUKASE = myArtikalStruktura.POS_PLUKase
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F03_ART_PROIZVID = myArtikalStruktura.Proizvodjac

            .F10_RMS_MARZAPOS = ceMarzaPos.EditValue
            ' Adds tax per unit times quantity to the P27 value already held in clSta and rounds
            ' to 2 places. E.g. 100 + 1.7 × 10 gives 117.00.
            .F29_CUSTOMSUMMPV = FMDec(.P27_RMS_IZLAZVPV + (.P19_RMS_POREZ * .P05_RMS_IZLAZ), 2)

        End With

        If gOnlineOffLine = OnlineOffLine.OnLine Then


            ' The form itself, the new-item flag and clSta go to the save object. A copy of priDT
            ' is wrapped in the "Pomocni" dataset so the thread does not share the form's table.
            Dim objD As New classRMSnimiStaAsync(Me, isNew, String.Empty, Me.clSta, Me.Name)
            objD.iTip = 1

            Dim newDS As New DataSet("Pomocni")
            If Me.priDT IsNot Nothing Then
                newDS.Tables.Add(Me.priDT.Copy)
            End If
            objD.pomocniDS = newDS

            ' oldID is the grid's current RMS_ID, which SnimiStaEnd uses to locate the row it must
            ' update.
            objD.oldID = Me.staid

            SnimiZagThread = New Thread(AddressOf objD.SnimiSta)
            SnimiZagThread.Name = "SnimiRMSta"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()

        Else

            ' New items get a new row in the cached table. Existing ones are found by staid, which
            ' relies on tblRMSta having a primary key for Rows.Find.
            If Me.isNew = True Then

                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(Me.clSta.DodajDataRow(Me.clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                Me.clSta.IzmjeniDataRow(Me.clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(Me.staid))
            End If

            Call XML_Sync("RM")
        End If

        Return isValid
    End Function

    Friend Sub SnimiStaEnd(OldID As Integer, newID As Integer, sMessage As String)

        ' Finds the grid row still carrying the old ID. LocateByValue returns a negative value
        ' when none matches, which the guards below check.
        Dim valindex As Integer = Me.GVSta.LocateByValue(0, Me.colRMS_ID, OldID)
        ' A non-empty message means the save failed. The row is removed, and a numeric message is
        ' shown as the LR message with that number.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If valindex <> Integer.MinValue AndAlso valindex >= 0 Then Me.GVSta.DeleteRow(valindex)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " + sMessage)
            End If
            Exit Sub
        End If

        Try
            If valindex <> Integer.MinValue AndAlso valindex >= 0 Then
                ' Converts the grid row handle to its dtSta index, so the ID is written to the
                ' source row as well as to the cells of both grids.
                Dim rhandle As Integer = Me.GVSta.GetDataSourceRowIndex(valindex)

                Me.dtSta.Rows(rhandle)("RMS_ID") = newID
                Me.GVSta.SetRowCellValue(valindex, Me.colRMS_ID, newID)
                Me.GVSta2.SetRowCellValue(valindex, Me.colRMS_ID2, newID)

            End If
        Catch exDel As Data.DeletedRowInaccessibleException
            WarningMessage(exDel.Message)
        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try
    End Sub

End Class
