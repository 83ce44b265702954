' Sets up the visit editing form when it loads. It fills the captions with localized text through
' LR, fills the lookup repositories, and then either prepares a blank visit or loads an existing
' one through LoadFields. When copying, it loads the existing visit and then clears the guest and
' document data so that the form saves a new record. The myLoading flag is True for the whole
' load; NovaPosjeta clears it only around its call to GetTipKatUsluga.
Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load"

    ''' <summary>
    ''' Captions and lookup repositories are filled before NovaPosjeta or LoadFields assign
    ''' EditValue to the lookup editors.
    ''' </summary>
    Private Sub PosjeteSingleWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True

        Me.Resursi()
        Me.PopulateRepositoryFirme()
        Me.PopulateRepositoryEvents()
        Me.PopulateRepositoryUsluge()
        Me.PopulateRepositorySobe()
        Me.PopulateRepositoryOther()

        ' NoviEdit and WalkIn both start a blank visit; every other call kind reads an existing
        ' record through LoadFields.
        Select Case MyVrstaPoziva
            Case PosjetaVrstaPoziva.NoviEdit, PosjetaVrstaPoziva.WalkIn
                IsNew = True
                Me.NovaPosjeta()
            Case Else
                IsNew = False
                Me.LoadFields()

                ' When copying, MyID is set to -1 and IsNew to True so the save creates a new
                ' record. Guest, status, note, extra bed, children, extra services and document
                ' fields are cleared, and quantity is reset to 1. Dates, room, service, price and
                ' company fields stay as loaded.
                If isCopy Then
                    MyID = -1
                    IsNew = True
                    seBroj.EditValue = 0
                    gboGost.EditValue = Nothing
                    txtOsobaIme.Text = ""
                    txtAdresa.Text = ""
                    cboStatus.EditValue = 0
                    txtNapomenaRez.Text = ""
                    cePomocniKrevet.Checked = False
                    seDjete.EditValue = 0
                    txtExtraUsluge.Text = ""
                    seKol.EditValue = 1
                    txtBrojDokumenta.Text = ""
                    deDatumDokumenta.EditValue = Nothing
                    deDatRod.EditValue = Nothing
                    txtMjestoRod.Text = ""

                    ' Focus goes to the visit date, so the user starts editing the copy there.
                    deDatum.Focus()
                End If
        End Select

        myLoading = False

    End Sub

    Private Sub Resursi()
        ' The window title joins localized text with the hotel object name; LR is called with
        ' numeric IDs and also with string IDs such as "244".
        Me.Text = LR(168, -1) + " - " + gHotel_ObjekatNaziv

        Me.CancelButton = btnCancel

        Me.lblBroj.Text = LR(369, -1)
        Me.lblDatum.Text = LR(261, -1)
        Me.lblOdRez.Text = LR(568, -1)
        Me.lblDoRez.Text = LR(569, -1)

        Me.lblUsluga.Text = LR(347, -1)
        Me.lblCijena.Text = LR(922, -1)
        Me.lblPocenjeSa.Text = LR(1112, -1)

        Me.lblTip.Text = LR(2695, -1)
        Me.lblKat.Text = LR(1125, -1)
        Me.lblSoba.Text = LR(2694, -1)

        Me.lblDogadjaj.Text = LR(341, -1)
        Me.lblFirma.Text = LR(330, -1)
        Me.lblAgencija.Text = LR(602, -1)
        Me.lblGost.Text = LR(203, -1)

        ' This caption is a fixed literal and is not localized.
        Me.lblStatus.Text = "Master"

        Me.lblOdBor.Text = LR(568, -1)
        Me.lblDoBor.Text = LR(569, -1)
        Me.lblGostIme.Text = LR(359, -1)
        Me.lblAdresa.Text = LR(272, -1)
        Me.lblDrzava.Text = LR(218, -1)

        Me.lblRodjenje.Text = LR(299, -1)

        cePomocniKrevet.Text = LR(600, -1)
        Me.lblDjete.Text = LR(213, -1)


        Me.lblInfo.Text = LR(485, -1)
        Me.lblVrstaDokumenta.Text = LR(938, -1) 'Vrsta dokumenta
        Me.lblBrojDokumenta.Text = LR(444, -1)

        ceConfirmation.Text = LR(1179, -1)
        Me.lblRefNo.Text = LR(1175, -1)
        ceCheckIn.Text = LR(2718, -1)
        ceCheckOut.Text = LR(1253, -1)
        Me.lblExtraUsluge.Text = LR(1501, -1)
        lblAgencijaDugPot.Text = LR(453, -1) + "/" + LR(454, -1)
        lblKol.Text = LR(929, -1) + " " + LR(2692, -1)

        ceCanceled.Text = LR(15, -1)

        GCRez.Text = LR(702, -1).ToUpper
        GCSoba.Text = LR(197, -1).ToUpper
        GCGrupe.Text = LR(703, -1).ToUpper
        GCGost.Text = LR(1695, -1).ToUpper
        GCInfo.Text = "INFO"

        btnSave.Text = LR(162, -1) + "/" + LR("244", -1)
        btnNew.Text = LR(162, -1) + "/" + LR(157, -1)
        btnNewCopy.Text = LR(162, -1) + "/Copy"
        btnSaveNext.Text = LR(162, -1) + "/" + LR("357", -1)
        btnCancel.Text = LR(15, -1)
        btnHistory.Text = LR(1733, -1)
        btnFolio.Text = "Folio"
        btnVauchers.Text = LR(1175, -1)

        ' gZ sets the number of decimals for amounts. For example, gZ = 2 gives "n2" for price and
        ' discounted price, and "n3" for the discount, which gets one more decimal.
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n" & CType(gZ, String)
        Me.ceCijena.Properties.EditFormat.FormatString = "n" & CType(gZ, String)
        Me.ceCijena.Properties.Mask.EditMask = "n" & CType(gZ, String)

        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n" & CType(gZ + 1, String)
        Me.cePopustPos.Properties.EditFormat.FormatString = "n" & CType(gZ + 1, String)
        Me.cePopustPos.Properties.Mask.EditMask = "n" & CType(gZ + 1, String)

        Me.ceCijenaPopust.Properties.DisplayFormat.FormatString = "n" & CType(gZ, String)
        Me.ceCijenaPopust.Properties.EditFormat.FormatString = "n" & CType(gZ, String)
        Me.ceCijenaPopust.Properties.Mask.EditMask = "n" & CType(gZ, String)
    End Sub

    ''' <summary>
    ''' Fills the form with defaults for a new visit, using the preset values MyOdDat, MyOdTime,
    ''' MyKat, MyTip and MySobaID when they are given.
    ''' </summary>
    Private Sub NovaPosjeta()

        txtExtraUsluge.Text = ""
        txtInfo.Text = ""
        seBroj.EditValue = 0

        deDatum.EditValue = FMDT(Now, vbShortDate)
        teDatum.EditValue = FMDT(Now, vbShortTime)

        ceCheckIn.EditValue = False

        txtNapomenaRez.Text = ""

        ' An empty MyOdTime means no preset period. The reservation then runs from today at
        ' gHotel_Start to the next day at gHotel_End, so a form opened on the 10th defaults to the
        ' 10th through the 11th.
        If MyOdTime = "" Then
            deOdRez.EditValue = FMDT(Now, vbShortDate)
            teOdRez.EditValue = gHotel_Start
            deDoRez.EditValue = FMDT(DateAdd(DateInterval.Day, 1, Now), vbShortDate)
            teDoRez.EditValue = gHotel_End
        Else
            deOdRez.EditValue = FMDT(MyOdDat, vbShortDate)
            teOdRez.EditValue = MyOdTime
            deDoRez.EditValue = FMDT(MyDoDat, vbShortDate)
            teDoRez.EditValue = MyDoTime
        End If

        ' A walk-in copies the reservation period into the stay fields, ticks check-in, notes
        ' "Walk In" and hides the reservation group. Any other call kind leaves the stay period
        ' empty.
        If MyVrstaPoziva = PosjetaVrstaPoziva.WalkIn Then
            deOdBor.EditValue = deOdRez.EditValue
            teOdBor.EditValue = teOdRez.EditValue
            deDoBor.EditValue = deDoRez.EditValue
            teDoBor.EditValue = teDoRez.EditValue

            ceCheckIn.Checked = True
            txtNapomenaRez.Text = "Walk In"
            GCRez.Visible = False
        Else
            deOdBor.EditValue = Nothing
            teOdBor.EditValue = Nothing
            deDoBor.EditValue = Nothing
            teDoBor.EditValue = Nothing
            ' When NovaPosjeta is called from Load, IsNew is already True, so the copy-reservation
            ' button is shown.
            If IsNew Then
                btnCopyRez.Visible = True
            End If
        End If

        ' An empty string for category or type, and -1 for the room, mean no preset, and the
        ' editor is cleared.
        If MyKat <> "" Then
            cboKat.EditValue = MyKat
        Else
            cboKat.EditValue = Nothing
        End If

        If MyTip <> "" Then
            cboTip.EditValue = MyTip
        Else
            cboTip.EditValue = Nothing
        End If

        If MySobaID <> -1 Then
            gboSoba.EditValue = MySobaID
        Else
            gboSoba.EditValue = Nothing
        End If

        seKol.EditValue = 1
        gboUsluga.EditValue = Nothing
        gboGost.EditValue = Nothing

        ' Zero amounts are formatted with the same decimal counts as the masks set in Resursi.
        ceCijena.EditValue = FMDec(0, gZ)
        cePopustPos.EditValue = FMDec(0, gZ + 1)
        ceCijenaPopust.EditValue = FMDec(0, gZ)
        cboPocinjeSa.EditValue = 0

        cboStatus.EditValue = 0
        cboVrstaDokumenta.EditValue = 0
        txtBrojDokumenta.Text = ""
        cePomocniKrevet.EditValue = False
        seDjete.EditValue = 0

        gboDogadjaj.EditValue = Nothing
        gboFirma.EditValue = Nothing
        gboAgencija.EditValue = Nothing
        txtRefNo.Text = ""
        cboDugujePotrazuje.EditValue = 0

        ceConfirmation.EditValue = False

        ceCheckOut.EditValue = False

        ceCanceled.EditValue = False

        ' The flag is cleared only for GetTipKatUsluga so that it runs as if not loading, then set
        ' back to True because Load is still running; Load clears it at the end.
        myLoading = False
        Me.GetTipKatUsluga()
        myLoading = True
    End Sub

#End Region

#Region "Controls"

#End Region

End Class
