' Provides the create, edit, load and delete actions for the headers and line items of a service
' work order form, plus the editor handlers on its header and item cards. The actions share form
' state: zagid and staid hold the current header and item ids, clZag and clSta the loaded objects,
' isNew marks insert versus update, and myFazRowIndex and myFasRowIndex remember the focused grid
' rows. trenutnoPravo gates each action: below 2 blocks creating, 3 or 5 is needed to edit, and
' below 4 blocks deleting. Outside the "Dnevnik" view, edits need admin rights and a confirmation,
' and deletes are refused. Partner fields are checked by code and fall back to a picker dialog
' whose choice comes back through PartnerCallBack.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Public Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Prepares the header card for a new document: clears it, sets isNew, creates an empty
    ''' classRMZag, takes a fresh id from NewInt, and switches the window to header mode with
    ''' LockBasicWindow(1).
    ''' </summary>
    Private Sub NovoZaglavlje()

        If Not btnNovoZaglavlje.Enabled Then Exit Sub
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179))
            Exit Sub
        End If

        ClearZaglavlje()
        isNew = True
        clZag = New LineWin.classRMZag()
        zagid = NewInt()

        ' The suggested number comes from classRMZag for the current year and this document type,
        ' with no warehouse involved; the date defaults to today.
        txtBroj.Text = clZag.DajMiNoviBrojDokumentaBezSkladista(Date.Now.Year, VrsteDokumenata.RadniNalogServisa)
        deDatum.EditValue = FMDT(Date.Now, DateFormat.ShortDate)

        myFazRowIndex = 0
        LockBasicWindow(1)

        txtBroj.Focus()
        txtBroj.Select()

        isLoading = False

    End Sub


    ''' <summary>
    ''' pritisnutoJeDugme is True when a button starts the call; only then are the button state
    ''' checked and the window switched to item mode. When it is False, the window mode is left as
    ''' it is, and only the item fields and the new item state are reset.
    ''' </summary>
    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)

        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        ' Works only when a real header row is focused, because zagid is read from it as the
        ' parent of the new item. With an invalid handle or the auto-filter row, nothing happens.
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            ClearStavke()
            If pritisnutoJeDugme Then
                SwitchControls(True)
                LockBasicWindow(2)
                myFasRowIndex = 0
            End If

            isNew = True
            clSta = New LineWin.classRMSta
            staid = NewInt()

            txtSifra.Focus()
            txtSifra.Select()

        End If

    End Sub


    ''' <summary>
    ''' Loads the focused header into the card for editing. In "Dnevnik", rights 3 or 5 are enough.
    ''' Otherwise the user must confirm first; when tajnoKlikanje is False, admin rights are also
    ''' required before the question is asked. Every path ends in the same load steps and the same
    ''' rights check.
    ''' </summary>
    Private Sub IzmjeniZaglavlje(tajnoKlikanje As Boolean)

        If Not btnIzmjeniZaglavlje.Enabled Then Exit Sub
        If cboGodina.EditValue = "Dnevnik" Then
            If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
                If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                    ' The handle is stored before LoadZaglavlje, which reads myFazRowIndex to
                    ' decide whether it points at a group row.
                    myFazRowIndex = GVZag.FocusedRowHandle
                    SetHourGlass(True)
                    ClearZaglavlje()
                    LoadZaglavlje()

                    LockBasicWindow(1)
                    isNew = False
                    txtBroj.Focus()
                    txtBroj.Select()
                    SetHourGlass(False)
                    isLoading = False
                End If
            Else
                WarningMessage(LR(2169))
            End If
        Else
            If tajnoKlikanje Then
                ' ShowYesNo leaves its answer in gYesNo, which is read on the next line. Answering
                ' no leaves the grid and card untouched.
                ShowYesNo(LR(3322), "", "lorneTra EDI")
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If
                If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
                    If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                        myFazRowIndex = GVZag.FocusedRowHandle
                        SetHourGlass(True)
                        ClearZaglavlje()
                        LoadZaglavlje()

                        LockBasicWindow(1)
                        isNew = False
                        txtBroj.Focus()
                        txtBroj.Select()
                        SetHourGlass(False)
                        isLoading = False
                    End If
                Else
                    WarningMessage(LR(2169))
                End If
            Else
                If Not GetUser().UserRights(gFirmaGUID).IsAdmin Then
                    WarningMessage(LR(3321))
                    Exit Sub
                End If
                ShowYesNo(LR(3322), "", "lorneTra EDI")
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If
                If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
                    If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                        myFazRowIndex = GVZag.FocusedRowHandle
                        SetHourGlass(True)
                        ClearZaglavlje()
                        LoadZaglavlje()

                        LockBasicWindow(1)
                        isNew = False
                        txtBroj.Focus()
                        txtBroj.Select()
                        SetHourGlass(False)
                        isLoading = False
                    End If
                Else
                    WarningMessage(LR(2169))
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Loads the focused item for editing. Unlike the header, a view other than "Dnevnik" always
    ''' requires admin rights and a confirmation. The item row handle must be 0 or greater, so group
    ''' rows and invalid handles do nothing.
    ''' </summary>
    Private Sub IzmjeniStavku(pritisnutoJeDugme As Boolean)

        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If cboGodina.EditValue = "Dnevnik" Then
            If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
                If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                    zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                    If GVSta.FocusedRowHandle >= 0 Then
                        ClearStavke()
                        LoadStavku()
                        If pritisnutoJeDugme Then
                            SwitchControls(True)
                            LockBasicWindow(2)
                            ' Remembers the edited item's row, but only for a button-started edit.
                            myFasRowIndex = GVSta.FocusedRowHandle
                        End If
                        isNew = False
                        txtSifra.Focus()
                        txtSifra.Select()
                    End If
                End If
            Else
                WarningMessage(LR(2180))
            End If
        Else
            If Not GetUser().UserRights(gFirmaGUID).IsAdmin Then
                WarningMessage(LR(3321))
                Exit Sub
            End If
            ShowYesNo(LR(3322), "", "lorneTra EDI")
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
            If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
                If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                    zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                    If GVSta.FocusedRowHandle >= 0 Then
                        ClearStavke()
                        LoadStavku()
                        If pritisnutoJeDugme Then
                            SwitchControls(True)
                            LockBasicWindow(2)
                            myFasRowIndex = GVSta.FocusedRowHandle
                        End If
                        isNew = False
                        txtSifra.Focus()
                        txtSifra.Select()
                    End If
                End If
            Else
                WarningMessage(LR(2180))
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fills the header card from the database. The id comes from a data row inside the group when
    ''' myFazRowIndex is a group row, and otherwise from the focused row. A new classRMZag(zagid)
    ''' then supplies every field.
    ''' </summary>
    Private Sub LoadZaglavlje()

        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If

        clZag = New LineWin.classRMZag(zagid)

        Dim drObrJedinice As DataRow

        With clZag

            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK

            ' A warehouse of 0 is not written, so the lookup keeps whatever ClearZaglavlje left in
            ' it.
            If .P02_RMZ_SKLADISTE <> 0 Then
                LookUpSkladistaNa.EditValue = .P02_RMZ_SKLADISTE
            End If

            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtNarucilac.Text = .P13_RMZ_PARTNER
            txtServiser.Text = .P15_RMZ_PRIMALAC
            txtBrojIzdatnice.Text = .P24_RMZ_DOKPRATECI
            deDatumIzdatnice.EditValue = .P25_RMZ_DATDOKPRATECI
            txtOznaka.Text = NullToPrazno(.P33_RMZ_POS_SIFRAOSIGURANJA)

            txtObrJed.Text = NullToPrazno(.P08_RMZ_OBRJED)

        End With

        ' The label is assigned only when a unit row is found, so F08 otherwise takes the label's
        ' current text.
        drObrJedinice = classObrJed.GetObrJed(txtObrJed.Text)
        If drObrJedinice IsNot Nothing Then
            lbnObrJed.Text = drObrJedinice("OJ_NAZIV")
        End If
        clZag.F08_OBRJEDNAZIV = lbnObrJed.Text 'Ako nema sifre, kao naziv se prikazuje niz string prazno

        ' The customer's name goes both to the label and to F13_PARTNERNAZIV. The service
        ' technician's name below is shown on the label only and is not stored on clZag.
        If Not String.IsNullOrEmpty(txtNarucilac.Text) Then
            cPartner = New classPartneri(txtNarucilac.Text)
            lbnNarucilac.Text = cPartner.Naziv
            clZag.F13_PARTNERNAZIV = cPartner.Naziv
            ' cPartner is a shared form field that each lookup replaces, so it is disposed right
            ' after its name is read.
            cPartner.Dispose()
        End If

        If Not String.IsNullOrEmpty(txtServiser.Text) Then
            cPartner = New classPartneri(txtServiser.Text)
            lbnServiser.Text = cPartner.Naziv
            cPartner.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Loads the focused item into the item card through classRMSta(staid). The grid is then
    ''' searched for that id from row 0, and the row found is refocused and selected.
    ''' </summary>
    Private Sub LoadStavku()

        staid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New LineWin.classRMSta(staid)
        Dim myNALFoundRowHandle As Integer = GVSta.LocateByValue(0, colRMS_ID, staid)
        If myNALFoundRowHandle <> GridControl.InvalidRowHandle Then
            GVSta.FocusedRowHandle = myNALFoundRowHandle
            GVSta.SelectRow(myNALFoundRowHandle)
        End If

        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            ' The article structure is kept in myArtikalStruktura as well as used for the name
            ' label.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, 0, False)
            lbnNaziv.Text = myArtikalStruktura.NazivZaLablu

            ceKolicina.EditValue = .P05_RMS_IZLAZ
            txtSerBr.Text = .P30_RMS_SERBR
            txtOpis.Text = .P33_RMS_DODATNIOPIS
            ' The value fills LookUpSaSkladista only when it is numeric and not zero. For example,
            ' "12" becomes 12S, while "" or "0" leaves the lookup as cleared.
            If IsNumeric(.P36_RMS_POS_DOKTOR) AndAlso NullToInt32(.P36_RMS_POS_DOKTOR) <> 0 Then
                LookUpSaSkladista.EditValue = CShort(NullToInt32(.P36_RMS_POS_DOKTOR))
            End If
            ' Both checkboxes are set only for the value 1; any other value leaves them as
            ' ClearStavke left them.
            If .P34_RMS_POS_PRINTORDER = 1 Then
                ceCijenaNula.Checked = True
            End If
            If .P37_RMS_STATUS = 1 Then
                ceUgradjeno.Checked = True
            End If
            txtGarancija.Text = .P31_RMS_GARANCIJA
        End With

    End Sub


    ''' <summary>
    ''' Deletes every selected header after a confirmation, first in the database and then from
    ''' dtZag. This works only in the "Dnevnik" view with rights of 4 or more.
    ''' </summary>
    Private Sub BrisiZaglavlje()

        If trenutnoPravo < 4 Then
            WarningMessage(LR(2181))
            Exit Sub
        End If

        Dim myRowhandle As Integer = 0
        Dim sifre As String = ""
        Dim message As String
        Dim cnt1 As Integer = 0

        If cboGodina.EditValue = "Dnevnik" Then

            Dim stanje As Boolean

            For Each myRowhandle In GVZag.GetSelectedRows
                cnt1 = cnt1 + 1
            Next

            ' One selected row shows the focused row's number and date in the question; several
            ' rows show a general message; none exits silently.
            If cnt1 = 1 Then
                message = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
                ShowYesNo(LR(2362), message, LR(21))
            ElseIf cnt1 > 1 Then
                message = LR(1469)
                ShowYesNo(message, "", LR(21))
            Else
                Exit Sub
            End If

            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If

            stanje = False

            ' Builds a comma-separated id list, e.g. selected ids 15 and 17 give "15,17". stanje
            ' becomes True if any selected row has a non-empty RMZ_DDC value, and that flag is
            ' passed to Delete.
            For Each myRowhandle In GVZag.GetSelectedRows
                If sifre = "" Then
                    sifre = GVZag.GetRowCellValue(myRowhandle, colRMZ_ID).ToString
                Else
                    sifre = sifre & "," & GVZag.GetRowCellValue(myRowhandle, colRMZ_ID).ToString
                End If

                If NullToPrazno(GVZag.GetRowCellValue(myRowhandle, colRMZ_DDC)) <> String.Empty Then
                    stanje = True
                End If
            Next

            ' The focused id and handle are captured before the rows disappear, because the focus
            ' fix below relies on the old handle.
            zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            myFazRowIndex = GVZag.FocusedRowHandle

            classRMZag.Delete(sifre, stanje, VrsteDokumenata.RadniNalogServisa)

            'Agregatni select http://www.devexpress.com/Support/Center/p/S217657.aspx

            Dim redoviZaBrisanje As New List(Of DataRow)
            ' DataRows are collected first and removed afterwards, because removing rows while
            ' reading GetSelectedRows would shift the handles. Group rows give Nothing and are
            ' skipped.
            For Each myRowhandle In GVZag.GetSelectedRows
                redoviZaBrisanje.Add(GVZag.GetDataRow(myRowhandle))
            Next
            For Each red As DataRow In redoviZaBrisanje
                If red IsNot Nothing Then dtZag.Rows.Remove(red)
            Next

            ' The grid is refreshed from the edited dtZag instead of being reloaded from the
            ' database.
            GCZag.RefreshDataSource()

            ' Moves focus up when the deleted focused row was the last one. For example, with 5
            ' rows and handle 4 deleted, the count becomes 4, which equals myFazRowIndex, so focus
            ' moves to 3.
            If (Not myFazRowIndex <= 0) Then
                If myFazRowIndex = dtZag.Rows.Count Then
                    GVZag.FocusedRowHandle = myFazRowIndex - 1
                End If
            End If

            ButtonsEnabled()

        Else
            WarningMessage(LR(3321))
        End If

    End Sub


    ''' <summary>
    ''' Same flow as BrisiZaglavlje, applied to the selected items of the focused header. Both a
    ''' header and an item row must be focused with handles of 0 or more.
    ''' </summary>
    Private Sub BrisiStavku()

        If trenutnoPravo < 4 Then
            WarningMessage(LR(2181))
            Exit Sub
        End If

        If cboGodina.EditValue = "Dnevnik" Then

            If GVZag.FocusedRowHandle < 0 OrElse GVSta.FocusedRowHandle < 0 Then Exit Sub

            Dim myRowhandle As Integer = 0
            Dim sifre As String = ""
            Dim message As String
            Dim cnt1 As Integer = 0

            For Each myRowhandle In GVSta.GetSelectedRows
                cnt1 = cnt1 + 1
            Next

            ' For a single item, the question shows the focused item's code and article name.
            If cnt1 = 1 Then
                message = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
                ShowYesNo(LR(2362), message, LR(21))
            ElseIf cnt1 > 1 Then
                message = LR(1469)
                ShowYesNo(message, "", LR(21))
            Else
                Exit Sub
            End If

            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If

            For Each myRowhandle In GVSta.GetSelectedRows
                If sifre = "" Then
                    sifre = GVSta.GetRowCellValue(myRowhandle, colRMS_ID).ToString
                Else
                    sifre = sifre & "," & GVSta.GetRowCellValue(myRowhandle, colRMS_ID).ToString
                End If
            Next

            staid = GVSta.GetFocusedRowCellValue(colRMS_ID)
            myFasRowIndex = GVSta.FocusedRowHandle

            ' The id list is built the same way as for headers, e.g. "8,9,11", and is passed with
            ' a second argument of 0.
            classRMSta.Delete(sifre, 0)

            Dim redoviZaBrisanje As New List(Of DataRow)
            For Each myRowhandle In GVSta.GetSelectedRows
                redoviZaBrisanje.Add(GVSta.GetDataRow(myRowhandle))
            Next
            For Each red As DataRow In redoviZaBrisanje
                If red IsNot Nothing Then dtSta.Rows.Remove(red)
            Next

            GCSta.RefreshDataSource()

            ' Same end-of-list correction as for headers: deleting the last of 3 items at handle 2
            ' leaves a count of 2, so focus moves to handle 1.
            If (Not myFasRowIndex <= 0) Then
                If myFasRowIndex = dtSta.Rows.Count Then
                    GVSta.FocusedRowHandle = myFasRowIndex - 1
                End If
            End If

            ButtonsEnabled()
        Else
            WarningMessage(LR(3321))
        End If

    End Sub


#Region "kontrole kartice"


    ''' <summary>
    ''' Selects the whole quantity on entry so that typing replaces it. Calling SelectAll on an
    ''' Object sender is late-bound, so it depends on Option Strict being Off.
    ''' </summary>
    Private Sub ceKolicine_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus

        sender.SelectAll()

    End Sub


    ''' <summary>
    ''' myOldSifra is shared by the technician, customer and article code editors, so it holds the
    ''' entry value of whichever editor was focused last.
    ''' </summary>
    Private Sub txtServiser_GotFocus(sender As Object, e As EventArgs) Handles txtServiser.GotFocus
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub


    ''' <summary>
    ''' An empty code clears the name label. Otherwise the code is looked up directly, and if no
    ''' name is found the partner picker opens with the typed text. A leading "-" makes the picker
    ''' search by name. e.Cancel is never set, so leaving the field is never blocked.
    ''' </summary>
    Private Sub txtServiser_Validating(sender As Object, e As CancelEventArgs) Handles txtServiser.Validating

        Dim txtEdit As TextEdit = CType(sender, TextEdit)

        If txtEdit.Text <> "" Then
            cPartner = New classPartneri(txtEdit.Text)
            If cPartner.Naziv <> String.Empty Then
                lbnServiser.Text = cPartner.Naziv
            Else
                Dim VF1 = New LineWin.PartneriForm(1)
                If txtEdit.Text.StartsWith("-") Then VF1.VrstaPoziva = VrstaPozivaEnum.Naziv
                ' Must be set before the dialog opens, because PartnerCallBack reads it to choose
                ' which pair of fields receives the chosen partner.
                trenutniPartnerDelegat = "Serviser"
                VF1.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
                VF1.PosiljalacVrijednost = txtEdit.Text
                ' Any result other than OK clears both the code and the label, so no unknown code
                ' survives validation.
                If VF1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtEdit.Text = ""
                    lbnServiser.Text = ""
                End If
                VF1.Close()
                VF1.Dispose()
            End If
            cPartner.Dispose()

        Else
            lbnServiser.Text = ""
        End If

    End Sub


    Private Sub txtNarucilac_GotFocus(sender As Object, e As EventArgs) Handles txtNarucilac.GotFocus
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub


    ''' <summary>
    ''' Same validation as the technician field, routed to the customer fields through the
    ''' "Narucilac" marker.
    ''' </summary>
    Private Sub txtNarucilac_Validating(sender As Object, e As CancelEventArgs) Handles txtNarucilac.Validating

        Dim txtEdit As TextEdit = CType(sender, TextEdit)

        If txtEdit.Text <> "" Then
            cPartner = New classPartneri(txtEdit.Text)
            If cPartner.Naziv <> String.Empty Then
                lbnNarucilac.Text = cPartner.Naziv
            Else
                Dim VF1 = New LineWin.PartneriForm(1)
                If txtEdit.Text.StartsWith("-") Then VF1.VrstaPoziva = VrstaPozivaEnum.Naziv
                trenutniPartnerDelegat = "Narucilac"
                VF1.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
                VF1.PosiljalacVrijednost = txtEdit.Text
                If VF1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtEdit.Text = ""
                    lbnNarucilac.Text = ""
                End If
                VF1.Close()
                VF1.Dispose()
            End If
            cPartner.Dispose()

        Else
            lbnNarucilac.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Any marker value other than "Serviser" writes into the customer fields.
    ''' </summary>
    Private Sub PartnerCallBack(PartnerSifra As String, partnerNaziv As String)
        If trenutniPartnerDelegat = "Serviser" Then
            txtServiser.Text = PartnerSifra
            lbnServiser.Text = partnerNaziv
        Else
            txtNarucilac.Text = PartnerSifra
            lbnNarucilac.Text = partnerNaziv
        End If
    End Sub


    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click


        ' Opens the organisational unit picker in code mode with no starting value. The choice
        ' arrives only through ObrJedCallBack. Close runs inside Using, and Dispose follows when
        ' the block ends.
        Using Forma As New LineWin.ObrJedForm
            'Here We need Callback and pass the code value
            Forma.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            Forma.VrstaPoziva = VrstaPozivaEnum.Sifra
            Forma.PosiljalacVrijednost = ""

            Forma.ShowDialog(Me)
            Forma.Close()
        End Using
    End Sub


    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click

        ' The chosen note arrives through NapomeneCallBack, which adds it to the current text
        ' instead of replacing it.
        Using Forma As New LineWin.NapomeneForm
            Forma.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            Forma.VrstaPoziva = VrstaPozivaEnum.Sifra
            Forma.ShowDialog(Me)
            Forma.Close()
        End Using

    End Sub


    Private Sub NapomeneCallBack(donesenaNapomena As String)

        ' Empty or whitespace-only text is replaced; otherwise the note goes on a new line. For
        ' example, "A" plus "B" gives "A", CRLF, "B".
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text + vbCrLf + donesenaNapomena
        End If

    End Sub


    ''' <summary>
    ''' Changes the field caption only as the first character is typed: "/", "*", "-" and any other
    ''' character each select a different caption. Longer text keeps the current caption, and
    ''' clearing the field restores the default caption and empties the article name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340)
                Case "*"
                    lblSifra.Text = LR(339)
                Case "-"
                    lblSifra.Text = LR(1118)
                Case Else
                    lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnNaziv.Text = String.Empty
        End If

    End Sub


    ''' <summary>
    ''' Records the code held on entry in the shared myOldSifra and selects it so that typing
    ''' replaces it.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub


#End Region


End Class
