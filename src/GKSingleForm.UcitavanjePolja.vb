' Holds the field loading, clearing and validation for a form that enters or edits a single
' general-ledger item. Its Load handler resets every field, then either prepares a blank new entry
' or reads the item for MojID through LoadFields, resolving the account, partner, counter-account
' and unit names. The _isLoading flag is True for that whole pass so that txtKonto_Validating does
' no lookups while fields are filled from code. The properties are meant to be set before the form
' is shown, because the Load, title and field-loading logic all branch on _IsNew, _mojID and
' _NastavakNaloga.
Imports DevExpress.XtraEditors
Imports System.ComponentModel

Partial Public Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Read in the Load handler and in Resursi, so it has to be set before the form is shown to
    ''' choose between a blank entry and loading an existing one.
    ''' </summary>
    Public WriteOnly Property IsNew As Boolean
        Set(value As Boolean)
            _IsNew = value
        End Set
    End Property

    ''' <summary>
    ''' Key of the item passed to classGKSingle.LoadStavku when editing; on a continuation it is
    ''' replaced with a value from NewInt.
    ''' </summary>
    Public Property MojID As Integer
        Get
            Return _mojID
        End Get
        Set(value As Integer)
            _mojID = value
        End Set
    End Property

    ''' <summary>
    ''' Count of items saved from this form; btnSnimi_Click increments it after each successful
    ''' Knjizenje.
    ''' </summary>
    Public Property BrojStavki As Integer
        Get
            Return _BrojStavki
        End Get
        Set(value As Integer)
            _BrojStavki = value
        End Set
    End Property

    ''' <summary>
    ''' When True together with edit mode, Load copies the existing item's header and values but
    ''' turns the form into a new entry.
    ''' </summary>
    Public Property NastavakNaloga As Boolean
        Get
            Return _NastavakNaloga
        End Get
        Set(value As Boolean)
            _NastavakNaloga = value
        End Set
    End Property

    Public WriteOnly Property PopulateGKDnevniCallback As PopulateGKDnevniDelegat
        Set(value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property

    Private Sub GKSingleForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(110101)
        ' Cancelling the event stops WinForms from switching to its default context-help cursor
        ' after the help topic has been opened.
        e.Cancel = True
    End Sub


    Private Sub GKSingleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Kept True until all fields are filled, so txtKonto_Validating returns at once instead of
        ' looking accounts up or opening the chart dialog for values set from code.
        _isLoading = True
        lblUpozorenje.Text = String.Empty

        Resursi()

        PopulateMRUOpisKnjizenja()

        ' The flex MRU list is only filled when this licence check passes.
        If ImaLicencuZENDELOR() Then
            PopulateMRUFlex()
        End If


        PopulateLookUpGrad()

        ' Clearing first resets _TipKonta and _TipProtukonta, so the account-type checks in
        ' LoadFields start from empty.
        ClearFields()
        If _IsNew Then
            ' New entries are offered only the types PopulateVN returns for True, while edits pass
            ' False so an item whose type is no longer in that set can still show its type.
            PopulateVN(_IsNew)
            Me.deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
            Me.LookUpVN.Focus()
        Else
            PopulateVN(_IsNew)

            LoadFields()
            ' Continuation of an order: the header, partner, amounts and description read by
            ' LoadFields stay, but the item gets a new ID and saves as new, and the account and
            ' linked-document label are cleared so a different account is entered.
            If _NastavakNaloga Then
                _IsNew = True
                _mojID = NewInt()

                txtKonto.Text = ""
                lbnKonto.Text = ""
                Me.lblVezni.Text = String.Empty
                Me.lblVezni.Tag = 0
                Me.lblVezni.AccessibleDescription = String.Empty
            End If

            ' Applied after LoadFields, so when isGalraniaAVR is 1 or 2 it replaces the flex value
            ' read from the row.
            If isGalraniaAVR = 1 Then
                MRUGalrania1.EditValue = "AVR"
            ElseIf isGalraniaAVR = 2 Then
                MRUGalrania1.EditValue = "PVR"
            End If

            Me.txtKonto.Select()

        End If

        _isLoading = False


        ' With the manager licence the month and year spinners are placed on the bottom row;
        ' otherwise the flex MRU and second text box take that spot. This matches the columns
        ' LoadFields reads in the same two cases.
        If isGalraniaFlex Then
            If ImaLicencuUpravitelja() Then
                lblMjesec.Location = New Point(133, 502)
                seMjesec.Location = New Point(201, 499)
                lblGodina.Location = New Point(342, 502)
                seGodina.Location = New Point(396, 499)
                lblMjesec.Text = LR(813)
                lblGodina.Text = LR(853)

                lblMjesec.Visible = True
                seMjesec.Visible = True
                lblGodina.Visible = True
                seGodina.Visible = True

            Else
                lblFlex.Location = New Point(133, 502)
                MRUGalrania1.Location = New Point(166, 499)
                Me.txtGalrania2.Location = New Point(346, 499)
                MRUGalrania1.Visible = True
                Me.txtGalrania2.Visible = True
                lblFlex.Visible = True
                lblFlex.Text = "Flex"
            End If
        End If

        SetHourGlass(False)

        Return

    End Sub
    Private Sub GKSingleForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fGKSingle = Nothing
        Return
    End Sub

    ''' <summary>
    ''' The window title depends on _IsNew as it stands when Load calls this, which is before a
    ''' continuation switches the form to new mode.
    ''' </summary>
    Private Sub Resursi()

        If _IsNew Then
            Me.Text = LR(430)
            '"Unos novog naloga"
        Else
            Me.Text = LR(431)
            '"Promjena postojećeg naloga"
        End If

        Me.GCVN.Text = LR(489)
        '"Vrsta naloga"
        Me.lblVN.Text = LR(171) & ":"
        '"Vrsta naloga"
        Me.lblBrojNaloga.Text = LR(455) & ":"
        '"Broj naloga"
        Me.lblDatumNaloga.Text = LR(443) & ":"
        '"Datum"
        Me.GCStavke.Text = LR(1212)
        '"Stavke"
        Me.lblKonto.Text = LR(145) & ":"
        '"Konto"
        Me.lblDok.Text = LR(444) & ":"
        '"Dokument"
        Me.lblDatumDok.Text = LR(445) & ":"
        '"Datum dok."
        Me.lblObrJed.Text = LR(932) & ":"
        '"Obr.Jed."
        Me.lblPartner.Text = LR(452) & ":"
        '"Partner"
        Me.lblDuguje.Text = LR(453) & ":"
        '"Duguje"
        Me.lblPotrazuje.Text = LR(454) & ":"
        '"Potražuje"
        Me.lblDPO.Text = LR(933) & " " & LR(1615).ToLower & " / " & LR(261).ToLower & ":"
        '"Dogovoreni", "dan od"
        Me.lblProtukonto.Text = LR(459) & ":"
        '"Protukonto"
        Me.lblOpisKnjizenja.Text = LR(182) & ":"
        '"Opis knjiženja"
        Me.lblPDVKnjiga.Text = LR(1971) & ":"
        '"PDV knjiga"
        Me.lblMjestoIzdavanja.Text = LR(2160) & ":"
        '"Mjesto"
        Me.GCPDV.Text = LR(1970) & ", " & LR(1988) & ", " & LR(1989)
        '"Poreze", "Osnovica ulaz", "Osnovica izlaz"
        Me.btnIzlaz.Text = LR(15, 0)
        '"Izlaz"
        Me.btnSnimi.Text = LR(162, 0)
        '"Snimi"
        Return

    End Sub

    Private Sub LoadFields()
        ' Expects LoadStavku to return at least one row for _mojID; only the first row is read.
        Dim dt As DataTable = classGKSingle.LoadStavku(_mojID)

        Dim gradid As Integer = 0
        Dim pdvknjiga As Int16 = 0

        With dt
            '[DataBinding]
            LookUpVN.EditValue = .Rows(0)("GKM_VN")
            txtBrojNaloga.Text = .Rows(0)("GKM_NALOG")
            deDatumNaloga.EditValue = FMDT(.Rows(0)("GKM_DATNALOG"), DateFormat.ShortDate)
            txtKonto.Text = NullToPrazno(.Rows(0)("GKM_KONTO"))
            txtDokument.Text = .Rows(0)("GKM_DOK")
            deDatumDok.EditValue = FMDT(.Rows(0)("GKM_DATDOK"), DateFormat.ShortDate)
            txtPartner.Text = NullToPrazno(.Rows(0)("GKM_PARTNER"))
            txtObrJed.Text = .Rows(0)("GKM_OBRJED")
            ceDuguje.EditValue = FMDec(.Rows(0)("GKM_DUGUJE"))
            cePotrazuje.EditValue = FMDec(.Rows(0)("GKM_POTRAZUJE"))
            ' A null agreed-payment date leaves the date editor empty, and then the day count is
            ' not computed.
            If IsDBNull(.Rows(0)("GKM_DPO")) Then
                deDPODatum.EditValue = Nothing
            Else
                deDPODatum.EditValue = FMDT(.Rows(0)("GKM_DPO"), DateFormat.ShortDate)
            End If
            If deDPODatum.EditValue IsNot Nothing Then
                ' Day count between the document date and the agreed-payment date; for example, a
                ' document dated 1 March with a payment date of 31 March gives 30.
                txtDPODani.Text = DateDiff(DateInterval.Day, CDate(deDatumDok.EditValue), CDate(deDPODatum.EditValue))
            End If
            txtProtukonto.Text = NullToPrazno(.Rows(0)("GKM_PROTUKONTO"))
            MruOpisKnjizenja.Text = NullToPrazno(.Rows(0)("GKM_OPIS"))
            pdvknjiga = Convert.ToInt16(NullToNula(.Rows(0)("GKM_PDVKnjiga")))
            gradid = Convert.ToInt32(NullToNula(.Rows(0)("GKM_GRADID")))
            cePDVIznos.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVIznos")))
            ceOsnovicaIzlaz.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVOsnovicaIzlaz")))
            ceOsnovicaUlaz.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVOsnovicaUlaz")))
            Me.lblVezni.Tag = Convert.ToInt32(NullToNula(.Rows(0)("GKM_VEZNIID")))
            Me.lblVezni.Text = (.Rows(0)("VEZNIDOK"))
            Me.lblVezni.AccessibleDescription = NullToPrazno(.Rows(0)("GKM_PARTNER"))

            If isGalraniaFlex Then
                If ImaLicencuUpravitelja() Then
                    seMjesec.Value = CInt(NullToInt16(.Rows(0)("GKR_MJESEC")))
                    seGodina.Value = CInt(NullToInt16(.Rows(0)("GKR_GODINA")))
                Else
                    MRUGalrania1.EditValue = NullToPrazno(.Rows(0)("GKM_GALRANIA"))
                    txtGalrania2.Text = NullToPrazno(.Rows(0)("GKM_GALRANIA2"))
                End If
            End If


        End With

        ' One classKonta variable is reused: first for the account, then, if a counter-account is
        ' present, it is disposed and replaced. The single Dispose further down releases whichever
        ' instance is current at that point.
        cKonto = New classKonta(txtKonto.Text)
        If cKonto.NazivKonta <> "" Then
            _TipKonta = cKonto.TipKonta
            lbnKonto.Text = cKonto.NazivKonta
        End If

        If txtPartner.Text <> "" Then
            cPartner = New classPartneri(txtPartner.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                partnerDPO = cPartner.DogovoreniDPO
                partnerPorukaUpozorenja = cPartner.Upozorenje
                Me.lblUpozorenje.Text = partnerPorukaUpozorenja
            End If
        End If

        If txtProtukonto.Text <> "" Then
            cKonto.Dispose()
            cKonto = New classKonta(txtProtukonto.Text)
            If cKonto.NazivKonta <> "" Then
                lbnProtukonto.Text = cKonto.NazivKonta
                _TipProtukonta = cKonto.TipKonta
            End If
        End If
        Dim drObrJed As DataRow = classObrJed.GetObrJed(txtObrJed.Text)
        ' The unit's name is shown only when the returned row has a non-empty OJ_NAZIV.
        If drObrJed("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = drObrJed("OJ_NAZIV")
        End If
        cKonto.Dispose()
        If cPartner IsNot Nothing Then cPartner.Dispose()

        ' The account type from classKonta decides which PDV book list is loaded: True for type
        ' "152", False for "153" and "151". For any other type the PDV group is hidden.
        If _TipKonta = "152" Then
            PopulateLookUpKufKIF(True)
            OtvoriPDV(False)
        ElseIf _TipKonta = "153" Then
            PopulateLookUpKufKIF(False)
            OtvoriPDV(False)
        ElseIf _TipKonta = "151" Then
            PopulateLookUpKufKIF(False)
            OtvoriPDV(False)
        Else
            GCPDV.Visible = False
        End If

        ' The stored PDV book is applied after PopulateLookUpKufKIF has filled the lookup's data.
        ' A value of 0, which also results from a null column, leaves it unset.
        If pdvknjiga <> 0 Then
            LookUpPDVKnjiga.EditValue = pdvknjiga
        End If

        ' LookUpGrad has already been filled in Load, so the stored city ID can be selected here;
        ' 0 means none.
        If gradid <> 0 Then
            LookUpGrad.EditValue = gradid
        End If

        Return
    End Sub

    ''' <summary>
    ''' Amount editors are reset to FMDec(0) rather than Nothing, and the linked-document label gets
    ''' Tag 0, the same values a continuation uses.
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
        ceDuguje.EditValue = FMDec(0)
        cePotrazuje.EditValue = FMDec(0)
        txtDPODani.Text = String.Empty
        deDPODatum.EditValue = Nothing
        txtProtukonto.Text = String.Empty
        lbnProtukonto.Text = String.Empty
        MruOpisKnjizenja.Text = String.Empty
        ceOsnovicaIzlaz.EditValue = FMDec(0)
        ceOsnovicaUlaz.EditValue = FMDec(0)

        LookUpPDVKnjiga.EditValue = Nothing
        cePDVIznos.EditValue = FMDec(0)
        Me.lblVezni.Text = String.Empty
        Me.lblVezni.Tag = 0
        Me.lblVezni.AccessibleDescription = String.Empty
        MRUGalrania1.EditValue = ""
        Me.txtGalrania2.Text = ""

        Return
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")

        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        ' When GL_PRO is 0 and the mode is online, the user must confirm before saving, and
        ' answering No cancels the save.
        If GL_PRO = 0 AndAlso gOnlineOffLine = OnlineOffLine.OnLine Then
            ShowYesNo("Ovo je ARHIVSKA verzija baze.", "Da li ste sigurni da želite nastaviti?", "lorneTra EDI", True)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If

        ' The counter grows only when Knjizenje returns True. The to-do list is refreshed just
        ' once, when the count reaches 1, through BeginInvoke, so the save handler does not wait
        ' for it.
        If Knjizenje(True) Then _BrojStavki += 1
        If _BrojStavki = 1 Then
            Dim d As New ToDoDelegat(AddressOf OsvjeziToDo)
            d.BeginInvoke(Nothing, Nothing)
        End If
        Return
    End Sub

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' The lookup binds to the "VM" and "DM" columns of the returned table, with "DM" shown under
    ''' the order-type caption.
    ''' </summary>
    Private Sub PopulateVN(bSamoAktivne As Boolean)
        With Me.LookUpVN
            .Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
            .Properties.ValueMember = "VM"
            .Properties.DisplayMember = "DM"
            .Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489), 200))
            '"Vrsta naloga")

        End With
        Return
    End Sub

    Private Sub LookUpVN_Validating(sender As Object, e As CancelEventArgs) Handles LookUpVN.Validating
        ' Clearing the order type also clears the order number and date, so no number is left
        ' without its type.
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
            Return
        End If
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
        ' For a year before the current one the order date defaults to 31 December of that year.
        ' If the day-first string fails in FMDT, the month-first form is tried instead; for the
        ' current year today's date is used.
        If gUserGodina < Now.Year Then '2011 < 2012
            Try
                deDatumNaloga.EditValue = FMDT("31/12/" & gUserGodina, DateFormat.ShortDate)
            Catch ex As Exception
                deDatumNaloga.EditValue = FMDT("12/31/" & gUserGodina, DateFormat.ShortDate)
            End Try

        Else
            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
        End If
        Return
    End Sub

    Private Sub txtBrojNaloga_LostFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.LostFocus

        ' The date lookup needs both an order type and a number; if either is missing, the current
        ' date is left as it is.
        If txtBrojNaloga.Text = "" OrElse LookUpVN.EditValue Is Nothing Then
            Return
        End If
        deDatumNaloga.Text = classGKSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #12/31/1904#)
        Return
    End Sub

    Private Sub txtKonto_GotFocus(sender As Object, e As EventArgs) Handles txtKonto.GotFocus
        ' Keeps the account text as it was when the field received focus.
        _oldValue = Me.txtKonto.Text
    End Sub

    Private Sub txtKonto_Validating(sender As Object, e As CancelEventArgs) Handles txtKonto.Validating

        If _isLoading Then Exit Sub

        ' Uses the sender rather than txtKonto, so the same logic reads whichever TextEdit raised
        ' the event.
        Dim txtEdit As TextEdit = CType(sender, TextEdit)

        If Not String.IsNullOrWhiteSpace(txtEdit.Text) Then

            cKonto = New classKonta(txtEdit.Text)

            If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
                lbnKonto.Text = cKonto.NazivKonta
                _TipKonta = cKonto.TipKonta

            Else
                Dim fKontni As New KontniPlanForm
                ' Set before the dialog opens so that KontoCallback is called with "Konto" as the
                ' current target.
                trenutniDelegatKonta = "Konto"
                fKontni.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)

                ' A leading "-" makes the chart-of-accounts dialog search by name; any other text
                ' searches by code.
                If txtEdit.Text.StartsWith("-") Then
                    fKontni.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    fKontni.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                fKontni.PosiljalacVrijednost = txtEdit.Text

                ' If the dialog is closed without OK, the account, its name and its type are
                ' cleared and validation is cancelled, so focus stays on the field.
                If fKontni.ShowDialog(Me) <> DialogResult.OK Then
                    txtEdit.Text = ""
                    lbnKonto.Text = ""
                    _TipKonta = String.Empty
                    e.Cancel = True
                End If
                fKontni.Close()
                fKontni.Dispose()
            End If
            cKonto.Dispose()

        Else
            ' A blank account only clears the name label; _TipKonta keeps its last value.
            lbnKonto.Text = ""

        End If
    End Sub

End Class
