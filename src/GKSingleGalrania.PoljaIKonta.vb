' Loads one record (by _mojID) into the form's editors, clears them again, and checks the account,
' counter-account and unit codes the user types. LoadFields reads the first row from
' classGKSingle.LoadStavku and copies its columns into controls. It splits the comma-separated
' GKM_GALRANIA and GKM_GALRANIA2 strings into txt03–txt15 and the two Excel boxes, resolves names
' through classKonta, classPartneri and classObrJed, and uses the account type to pick or hide the
' PDV section. Each Validating handler looks a code up and, when no name comes back, opens a
' picker whose callback writes the chosen code and name back. _TipKonta, _TipProtukonta, _oldValue
' and trenutniDelegatKonta carry state between these handlers.
Imports System.ComponentModel
Imports Line

Partial Public Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadFields()

        ' Only the first row of the returned table is read; every field below comes from .Rows(0).
        Dim dtStavke As DataTable = classGKSingle.LoadStavku(_mojID)
        Dim iPDVKnjiga As Int16 = 0
        Dim iGrad As Int32 = 0
        Dim sGalrania As String = ""
        Dim sGalraniaEmp As String = ""
        Dim drOJ As DataRow
        With dtStavke
            LookUpVN.EditValue = .Rows(0).Item("GKM_VN")
            txtBrojNaloga.Text = .Rows(0).Item("GKM_NALOG")
            deDatumNaloga.EditValue = FMDT(.Rows(0).Item("GKM_DATNALOG"), DateFormat.ShortDate)
            txtKonto.Text = .Rows(0).Item("GKM_KONTO")
            txtDokument.Text = .Rows(0).Item("GKM_DOK")
            deDatumDok.EditValue = FMDT(.Rows(0).Item("GKM_DATDOK"), DateFormat.ShortDate)
            ' GKM_PARTNER goes through NullToPrazno, while the columns assigned above go straight
            ' into their controls.
            txtPartner.Text = NullToPrazno(.Rows(0).Item("GKM_PARTNER"))
            txtObrJed.Text = .Rows(0).Item("GKM_OBRJED")

            ceDuguje.EditValue = FMDec(.Rows(0).Item("GKM_DUGUJE"), 2)
            cePotrazuje.EditValue = FMDec(.Rows(0).Item("GKM_POTRAZUJE"), 2)

            ' A null DPO date leaves the editor empty, so the day count below is filled only when
            ' a date exists.
            If IsDBNull(.Rows(0).Item("GKM_DPO")) = True Then
                deDPODatum.EditValue = Nothing
            Else
                deDPODatum.EditValue = FMDT(.Rows(0).Item("GKM_DPO"), DateFormat.ShortDate)
            End If
            If deDPODatum.EditValue IsNot Nothing Then
                ' Days from document date to DPO date: a document on the 10th with DPO on the 25th
                ' gives 15, and a DPO date before the document date gives a negative count.
                txtDPODani.Text = DateDiff(DateInterval.Day, CDate(deDatumDok.EditValue), CDate(deDPODatum.EditValue))
            End If

            txtProtukonto.Text = NullToPrazno(.Rows(0).Item("GKM_PROTUKONTO"))

            MruOpisKnjizenja.Text = NullToPrazno(.Rows(0).Item("GKM_OPIS"))

            ' Book and city ids are kept in locals and applied at the end, because
            ' PopulateLookUpKufKIF resets LookUpPDVKnjiga.EditValue to Nothing when it rebuilds
            ' the list.
            iPDVKnjiga = CShort(NullToNula(.Rows(0).Item("GKM_PDVKnjiga")))
            iGrad = CInt(NullToNula(.Rows(0).Item("GKM_GRADID")))
            cePDVIznos.EditValue = FMDec(NullToNula(.Rows(0).Item("GKM_PDVIznos")), 2)
            ceOsnovicaIzlaz.EditValue = FMDec(NullToNula(.Rows(0).Item("GKM_PDVOsnovicaIzlaz")), 2)
            ceOsnovicaUlaz.EditValue = FMDec(NullToNula(.Rows(0).Item("GKM_PDVOsnovicaUlaz")), 2)

            ' lblVezni holds the linked id in Tag, the VEZNIDOK text in Text and the partner code
            ' in AccessibleDescription; ClearFields resets all three.
            lblVezni.Tag = CInt(NullToNula(.Rows(0).Item("GKM_VEZNIID")))
            lblVezni.Text = .Rows(0).Item("VEZNIDOK")
            lblVezni.AccessibleDescription = NullToPrazno(.Rows(0).Item("GKM_PARTNER"))

            sGalrania = NullToPrazno(.Rows(0).Item("GKM_GALRANIA"))
            sGalraniaEmp = NullToPrazno(.Rows(0).Item("GKM_GALRANIA2"))

        End With

        'napuni polja konfide
        Dim sKnfUnos() As String

        Try
            ' Parts map to boxes by position: "A,B,C" puts A in txt03, B in txt04 and C in txt05,
            ' and parts past the thirteenth are ignored.
            sKnfUnos = sGalrania.Split(CChar(","))
        Catch
            Exit Sub
        End Try

        ' Each Try guards one index, so a missing part throws IndexOutOfRange, is swallowed, and
        ' leaves that box with whatever text it already had.
        Try
            txt03.Text = sKnfUnos(0)
        Catch

        End Try

        Try
            txt04.Text = sKnfUnos(1)
        Catch

        End Try

        Try
            txt05.Text = sKnfUnos(2)
        Catch

        End Try
        Try
            txt06.Text = sKnfUnos(3)
        Catch

        End Try
        Try
            txt07.Text = sKnfUnos(4)
        Catch

        End Try
        Try
            txt08.Text = sKnfUnos(5)
        Catch

        End Try
        Try
            txt09.Text = sKnfUnos(6)
        Catch

        End Try
        Try
            txt10.Text = sKnfUnos(7)
        Catch

        End Try
        Try
            txt11.Text = sKnfUnos(8)
        Catch

        End Try
        Try
            txt12.Text = sKnfUnos(9)
        Catch

        End Try
        Try
            txt13.Text = sKnfUnos(10)
        Catch

        End Try
        Try
            txt14.Text = sKnfUnos(11)
        Catch

        End Try
        Try
            txt15.Text = sKnfUnos(12)
        Catch

        End Try

        'napuni polja konfide za Excel Link
        Dim sKnfUnosEmp() As String

        Try
            ' The second string feeds only two boxes: the first part goes to txtExcelEMP, the
            ' second to txtExcelJOU, and any further parts are ignored.
            sKnfUnosEmp = sGalraniaEmp.Split(CChar(","))
        Catch
            Exit Sub
        End Try

        Try
            txtExcelEMP.Text = sKnfUnosEmp(0)
        Catch

        End Try

        Try
            txtExcelJOU.Text = sKnfUnosEmp(1)
        Catch

        End Try

        dtStavke = Nothing

        'provjeri konto
        cKonto = New classKonta(txtKonto.Text)
        ' _TipKonta changes only when the account is found; otherwise it keeps its previous value,
        ' which still drives the PDV branch below.
        If cKonto.NazivKonta <> "" Then
            _TipKonta = cKonto.TipKonta
            lbnKonto.Text = cKonto.NazivKonta
        End If
        ' The partner lookup runs only when a code was loaded, so cPartner may stay Nothing, which
        ' is why it is tested before Dispose further down.
        If txtPartner.Text <> "" Then
            cPartner = New classPartneri(txtPartner.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                partnerPorukaUpozorenja = cPartner.Upozorenje
                lblUpozorenje.Text = partnerPorukaUpozorenja
            End If
        End If
        If txtProtukonto.Text <> "" Then
            ' cKonto is reused for the counter-account, so the account instance is disposed before
            ' the field is overwritten.
            cKonto.Dispose()
            cKonto = New classKonta(txtProtukonto.Text)
            If cKonto.NazivKonta <> "" Then
                lbnProtukonto.Text = cKonto.NazivKonta
                _TipProtukonta = cKonto.TipKonta
            End If
        End If
        ' The unit's name is shown only when OJ_NAZIV is non-empty.
        drOJ = classObrJed.GetObrJed(txtObrJed.Text)
        If drOJ("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = drOJ("OJ_NAZIV")
        End If
        cKonto.Dispose()
        If cPartner IsNot Nothing Then
            cPartner.Dispose()
        End If

        'eventualno otvori PDV
        If _TipKonta = "152" Then 'KIF
            PopulateLookUpKufKIF(True)
            OtvoriPDV(False) 'ne ispitujemo 
        ElseIf _TipKonta = "153" Then 'KUF
            PopulateLookUpKufKIF(False)
            OtvoriPDV(False) 'ne ispitujemo 
        ElseIf _TipKonta = "151" Then 'KUP
            PopulateLookUpKufKIF(False)
            OtvoriPDV(False) 'ne ispitujemo 
        Else
            GCPDV.Visible = False
        End If
        ' Zero means no stored book or city, since NullToNula turns a null column into 0; a
        ' non-zero id is selected only now, after the lookup has been rebuilt.
        If iPDVKnjiga <> 0 Then
            LookUpPDVKnjiga.EditValue = iPDVKnjiga
        End If

        If iGrad <> 0 Then
            LookUpGrad.EditValue = iGrad
        End If
    End Sub

    ''' <summary>
    ''' Resets every control LoadFields fills, plus the cached account types; amount editors go back
    ''' to a formatted zero rather than Nothing.
    ''' </summary>
    Private Sub ClearFields()
        lblUpozorenje.Text = String.Empty
        LookUpVN.EditValue = Nothing
        LookUpGrad.EditValue = Nothing
        txtBrojNaloga.Text = String.Empty
        deDatumNaloga.EditValue = Nothing
        txtKonto.Text = String.Empty
        lbnKonto.Text = String.Empty
        txtDokument.Text = String.Empty
        deDatumDok.EditValue = Nothing
        _TipKonta = String.Empty
        _TipProtukonta = String.Empty
        txtObrJed.Text = String.Empty
        lbnObrJed.Text = String.Empty
        txtPartner.Text = String.Empty
        lbnPartner.Text = String.Empty
        ceDuguje.EditValue = FMDec(0, 2)
        cePotrazuje.EditValue = FMDec(0, 2)
        txtDPODani.Text = String.Empty
        deDPODatum.EditValue = Nothing


        txtProtukonto.Text = String.Empty
        lbnProtukonto.Text = String.Empty
        MruOpisKnjizenja.Text = String.Empty
        ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
        ceOsnovicaUlaz.EditValue = FMDec(0, 2)
        LookUpPDVKnjiga.EditValue = Nothing
        cePDVIznos.EditValue = FMDec(0, 2)
        lblVezni.Text = String.Empty
        lblVezni.Tag = 0
        lblVezni.AccessibleDescription = String.Empty
        txt03.Text = ""
        txt04.Text = ""
        txt05.Text = ""
        txt06.Text = ""
        txt07.Text = ""
        txt08.Text = ""
        txt09.Text = ""
        txt10.Text = ""
        txt11.Text = ""
        txt12.Text = ""
        txt13.Text = ""
        txt14.Text = ""
        txt15.Text = ""
        txtExcelEMP.Text = ""
        txtExcelJOU.Text = ""

    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Calls Sviraj with "OTKAZ" before closing the form.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub


    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click

        Dim bRet As Boolean
        ' _BrojStavki counts successful Knjizenje calls made from this form.
        bRet = Knjizenje(True)
        If bRet = True Then
            _BrojStavki += 1
        End If

        'informiraj ToDo Listu ukoliko postoji
        If _BrojStavki = 1 Then
            Dim os As New ToDoDelegat(AddressOf OsvjeziToDo)
            ' BeginInvoke runs OsvjeziToDo on a thread-pool thread, so the click handler returns
            ' without waiting for the list to repopulate.
            os.BeginInvoke(Nothing, Nothing)
        End If
    End Sub

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub
    Private Sub PopulateMRUOpisKnjizenja()
        classOpisiKnjizenja.PopulateMRUOpisi(MruOpisKnjizenja)
    End Sub

    Private Sub PopulateLookUpGrad()
        Dim dtGrad As New DataTable("Gradovi")
        Dim colGrad As DevExpress.XtraEditors.Controls.LookUpColumnInfo

        ' The empty table created above is replaced by the one returned here.
        dtGrad = classDrzaveKantoniOpcine.PopulateLookupGradEx()
        LookUpGrad.Properties.DataSource = dtGrad
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        colGrad = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("G_GRADIME", "Grad", 100)
        ' Columns are added without clearing first, unlike in PopulateLookUpKufKIF.
        LookUpGrad.Properties.Columns.Add(colGrad)
    End Sub

    Private Sub PopulateVN(ByVal bSamoAktivne As Boolean)
        Dim colVN As DevExpress.XtraEditors.Controls.LookUpColumnInfo

        ' bSamoAktivne is passed through as the first argument; rows expose VM as the stored value
        ' and DM as the shown text.
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        colVN = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(colVN)

    End Sub

    Private Sub LookUpVN_Validating(sender As Object, e As CancelEventArgs) Handles LookUpVN.Validating


        ' Clearing the order type also empties the order number and date.
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
            Exit Sub
        End If
        ' Choosing a type fills the number from classGKSingle.GetZadnjiNalog for that type.
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)

        ' For an earlier working year the order date becomes 31 December of gUserGodina; for the
        ' current year it is today.
        If gUserGodina < Year(Now) Then
            Try
                deDatumNaloga.EditValue = FMDT(CDate("31/12/" & CStr(gUserGodina)), DateFormat.ShortDate)
            Catch ex As Exception
                ' If the day-first string is rejected by CDate under the current culture, the
                ' month-first form "12/31/" is tried instead.
                deDatumNaloga.EditValue = FMDT(CDate("12/31/" & CStr(gUserGodina)), DateFormat.ShortDate)
            End Try
        Else

            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
        End If
    End Sub

    Private Sub txtBrojNaloga_LostFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.LostFocus
        If txtBrojNaloga.Text <> "" Then
            If LookUpVN.EditValue Is Nothing Then Exit Sub
            ' The order date is fetched for the typed number and selected type, with gUserGodina
            ' and the fixed date literal as further arguments.
            deDatumNaloga.Text = classGKSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #1/1/1905#)
        End If
    End Sub

    Private Sub deDatumDok_LostFocus(sender As Object, e As EventArgs) Handles deDatumDok.LostFocus
        ' Skipped during loading so the DPO date read from the record is not recalculated.
        If _isLoading Then Exit Sub
        If CType(sender, DevExpress.XtraEditors.DateEdit).Text <> "" Then
            If txtDPODani.Text <> "" Then
                ' The DPO date is moved to the new document date plus txtDPODani days: the 10th
                ' plus 15 days gives the 25th.
                Dim dt As DateTime = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
                deDPODatum.Text = FormatDateTime(dt, DateFormat.ShortDate)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by both date editors; the sender decides which date is passed to
    ''' ProvjeriTekucuGodinu, and an empty value is skipped.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As EventArgs) Handles deDatumDok.Validated, deDatumNaloga.Validated
        Dim d As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If d.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(CDate(d.EditValue))
        End If
    End Sub


    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click
        Dim frmOpcije As New OpisiKnjizenjaForm()
        ' The dialog reports its choice through opisKnjizenjaCallback, which keeps only the
        ' description and ignores the code.
        frmOpcije.SetOpisKnjizenjaCallBack = New SetOpisKnjizenjaDelegat(AddressOf opisKnjizenjaCallback)
        frmOpcije.VrstaPoziva = VrstaPozivaEnum.Sifra
        frmOpcije.PosiljalacVrijednost = ""

        frmOpcije.ShowDialog(Me)
        frmOpcije.Close()
        frmOpcije.Dispose()
    End Sub

    Private Sub opisKnjizenjaCallback(ByVal sifra As String, ByVal Opis As String)
        MruOpisKnjizenja.Text = Opis
    End Sub

    Private Sub PopulateLookUpKufKIF(ByVal jeLiKif As Boolean)

        ' Reads TIP from the currently selected row, which is Nothing when no row is selected.
        Dim tipKonta = LookUpPDVKnjiga.GetColumnValue("TIP")
        ' Keeps the current list when it already matches the request: TIP 152 with jeLiKif True,
        ' or TIP 153 with jeLiKif False. Because And binds tighter than OrElse, these are the only
        ' two keeping cases; anything else rebuilds.
        If tipKonta IsNot Nothing AndAlso (jeLiKif And tipKonta.ToString = "152" OrElse Not jeLiKif And tipKonta.ToString = "153") Then Exit Sub
        Dim dtKufKif As New DataTable("KufKif")
        dtKufKif = classGKSingle.PopulateKUFKIF(jeLiKif, False)

        LookUpPDVKnjiga.Properties.Columns.Clear()
        LookUpPDVKnjiga.Properties.DataSource = dtKufKif
        LookUpPDVKnjiga.Properties.ValueMember = "VM"
        LookUpPDVKnjiga.Properties.DisplayMember = "DM"
        Dim colPDVK As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(1971, -1), 200)
        LookUpPDVKnjiga.Properties.Columns.Add(colPDVK)
        ' Rebuilding drops any selection, so callers that need a value must set it afterwards, as
        ' LoadFields does.
        LookUpPDVKnjiga.EditValue = Nothing

    End Sub

    Private Sub txtKonto_GotFocus(sender As Object, e As EventArgs) Handles txtKonto.GotFocus
        ' The text on entry lets the Validating and Validated handlers tell whether the account
        ' actually changed.
        _oldValue = txtKonto.Text
    End Sub

    Private Sub txtKonto_Validating(sender As Object, e As CancelEventArgs) Handles txtKonto.Validating
        ' Skipped while loading so the record's own account is not re-validated or re-parsed.
        If _isLoading Then Exit Sub
        Dim txtEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If String.IsNullOrWhiteSpace(txtEdit.Text) Then
            lbnKonto.Text = ""
            Exit Sub
        End If
        cKonto = New classKonta(txtEdit.Text)
        If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
            lbnKonto.Text = cKonto.NazivKonta
            _TipKonta = cKonto.TipKonta
            ' ParseGalrania runs only when a known account differs from the value on entry.
            If _oldValue <> txtKonto.Text Then ParseGalrania()
        Else
            Dim frmKonta As KontniPlanForm = New KontniPlanForm()
            trenutniDelegatKonta = "Konto"
            frmKonta.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
            ' A leading "-" makes the picker search by name; any other text is searched as a code.
            If txtEdit.Text.StartsWith("-") Then
                frmKonta.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frmKonta.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            frmKonta.PosiljalacVrijednost = txtEdit.Text

            ' If the picker is not confirmed, the field and type are cleared and e.Cancel keeps
            ' focus in the box; on OK, KontoCallback has already filled the fields.
            If frmKonta.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtEdit.Text = ""
                lbnKonto.Text = ""
                _TipKonta = String.Empty
                e.Cancel = True
            End If
            frmKonta.Close()
            frmKonta.Dispose()
        End If
        ' cKonto is disposed on both the found and the picker path, but not when the text was
        ' blank, because no instance was created then.
        cKonto.Dispose()
    End Sub


    Private Sub txtKonto_Validated(sender As Object, e As EventArgs) Handles txtKonto.Validated
        Dim txtEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' Nothing is done for an empty or unchanged account, so PDV lists are not rebuilt
        ' needlessly.
        If String.IsNullOrEmpty(txtEdit.Text) OrElse _oldValue = txtEdit.Text Then Exit Sub

        ' The lookup is refilled only when OtvoriPDV(True) succeeds; then 152 requests the KIF
        ' list and every other type the KUF list.
        If Not OtvoriPDV(True) Then Exit Sub

        If _TipKonta = "152" Then 'KIF
            PopulateLookUpKufKIF(True)
        Else 'KUF
            PopulateLookUpKufKIF(False)
        End If

    End Sub

    ''' <summary>
    ''' Works like txtKonto_Validating, but has no loading check, does not call ParseGalrania, and
    ''' leaves _TipProtukonta unchanged when the picker is cancelled.
    ''' </summary>
    Private Sub txtProtukonto_Validating(sender As Object, e As CancelEventArgs) Handles txtProtukonto.Validating
        Dim txtEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit.Text <> "" Then
            cKonto = New classKonta(txtEdit.Text)
            If cKonto.NazivKonta <> "" Then
                lbnProtukonto.Text = cKonto.NazivKonta
                _TipProtukonta = cKonto.TipKonta
            Else '2.1.7.7 - 18.3.2011 protukonta
                Dim frmKonta As KontniPlanForm = New KontniPlanForm()
                ' Tells KontoCallback to write into the counter-account fields instead of the
                ' account fields.
                trenutniDelegatKonta = "Protukonto"
                frmKonta.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If txtEdit.Text.StartsWith("-") Then
                    frmKonta.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmKonta.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmKonta.PosiljalacVrijednost = txtEdit.Text

                If frmKonta.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtEdit.Text = ""
                    lbnProtukonto.Text = ""
                    e.Cancel = True
                End If
                frmKonta.Close()
                frmKonta.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnProtukonto.Text = ""
        End If

    End Sub


    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        ' The target is chosen by trenutniDelegatKonta, set just before the picker opens; an
        ' unrecognised value changes nothing.
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKonto.Text = konto
                lbnKonto.Text = naziv
                _TipKonta = tipKonta
                ' A picked account re-runs ParseGalrania, just as a typed account that differs
                ' from the value on entry does.
                ParseGalrania()
            Case "Protukonto"
                txtProtukonto.Text = konto
                lbnProtukonto.Text = naziv
                _TipProtukonta = tipKonta
        End Select
    End Sub

    Private Sub txtObrJed_Validating(sender As Object, e As CancelEventArgs) Handles txtObrJed.Validating
        Dim txtEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit.Text = "" Then
            lbnObrJed.Text = ""
            Exit Sub
        End If
        Dim drOJ As DataRow = classObrJed.GetObrJed(txtEdit.Text)
        ' A non-empty OJ_NAZIV means the unit exists, and its name is shown without opening the
        ' picker.
        If drOJ("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = drOJ("OJ_NAZIV")
        Else
            Dim frmObrJed As ObrJedForm = New ObrJedForm()
            frmObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            If txtEdit.Text.StartsWith("-") Then
                frmObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frmObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            frmObrJed.PosiljalacVrijednost = txtEdit.Text

            ' If the picker is not confirmed, the code and name are cleared and e.Cancel keeps
            ' focus in the box.
            If frmObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtEdit.Text = ""
                lbnObrJed.Text = ""
                e.Cancel = True
            End If
            frmObrJed.Close()
            frmObrJed.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Receives the unit chosen in ObrJedForm and writes its id and name into the unit fields.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub
End Class
