' Runs the create and edit workflow for document headers and their items on this form. Each entry
' point checks its button's enabled state and the user's right level in trenutnoPravo. It then
' reads the IDs of the focused header row in GVZag, resets or loads the input fields, and calls
' LockBasicWindow to replace the main view with the header or item panel. The methods share the
' form state zagid, otacZagID, staid, otacStaID, clZag, clSta, myFazRowIndex and myFasRowIndex.
' isNew is set to True when a record is started and False when one is loaded.
Imports DevExpress.XtraGrid

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ' sprema trenutnu selektovanog skladiste glavnog prozora

#Region "Ciscenje stavke"

    ''' <summary>
    ''' Resets every item field so that a new or reloaded item starts from zero. Numeric boxes get
    ''' zero formatted to the precision of their column, so the layout matches filled-in values.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnSifra.Text = String.Empty
        txtSoba.Text = String.Empty

        txtDodatniOpis.Text = String.Empty
        ' Quantity uses gK decimals, the same precision as the stock labels below.
        ceKolicina.EditValue = FMDec(Decimal.Zero, gK)
        chkKolicina.Checked = False
        txtNC1.Text = FMDec(Decimal.Zero, gNC)
        txtMarza1.Text = FMDec(Decimal.Zero, gZ)
        txtVPC1.Text = FMDec(Decimal.Zero, gZ)
        ' Tax fields get gZ + 3 decimals, so with gZ = 2 zero shows with 5 decimals.
        txtPorez1.Text = FMDec(Decimal.Zero, gZ + 3)
        ' Price and value totals are always shown with 2 decimals.
        txtMPC1.Text = FMDec(Decimal.Zero, 2)
        txtNV1.Text = FMDec(Decimal.Zero, 2)
        txtMV1.Text = FMDec(Decimal.Zero, 2)
        txtVPV1.Text = FMDec(Decimal.Zero, 2)
        txtPorV1.Text = FMDec(Decimal.Zero, 2)
        txtMPV1.Text = FMDec(Decimal.Zero, 2)

        ' The second column of price and value fields mirrors the first, with the same precisions.
        txtNC2.Text = FMDec(Decimal.Zero, gNC)
        txtMarza2.Text = FMDec(Decimal.Zero, gZ)
        txtVPC2.Text = FMDec(Decimal.Zero, gZ)
        txtPorez2.Text = FMDec(Decimal.Zero, gZ + 3)
        txtMPC2.Text = FMDec(Decimal.Zero, 2)
        txtNV2.Text = FMDec(Decimal.Zero, 2)
        txtMV2.Text = FMDec(Decimal.Zero, 2)
        txtVPV2.Text = FMDec(Decimal.Zero, 2)
        txtPorV2.Text = FMDec(Decimal.Zero, 2)
        txtMPV2.Text = FMDec(Decimal.Zero, 2)

        txtTarifa.Text = String.Empty
        txtPorezPos.Text = String.Empty

        lbnKnjigStanje1.Text = FormatNumber(0, gK)
        lbnTekuceStanje1.Text = FormatNumber(0, gK)
        lbnKnjigStanje2.Text = FormatNumber(0, gK)
        lbnTekuceStanje2.Text = FormatNumber(0, gK)

        ' Clears the room ID and the unit so the next item does not inherit them.
        MySobaID = Nothing
        MyJM = ""

        lblInfoVracanje.Visible = False

        ' Both EditValue and Text are cleared on the date editor.
        deRokTrajanja.EditValue = Nothing
        deRokTrajanja.Text = ""
    End Sub

#End Region

#Region "Pomocne"

    ''' <summary>
    ''' Modes 1 and 2 move their panel to the form origin, bring it to front and make Esc press that
    ''' panel's cancel button. Any mode other than 0 hides the main-view controls and removes GCSta
    ''' from the tab order. Mode 0 restores them.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Int16)
        ' iNacin  0 - panel Zaglavlja neaktivan  (od njega drugo skriveno) ; 1 - panel za izmjenu/unos zaglavlja je aktivan ; 2 - panel za izmjenu/unos stavki je aktivan

        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                ' In the main view Esc triggers the exit button.
                Me.CancelButton = btnIzlaz

                Me.Text = NaslovForme

            Case 1

                pnlZag.Location = New System.Drawing.Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag

            Case 2

                pnlSta.Location = New System.Drawing.Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta

                ' When the focused header's PodVD is 1, the FC and dependent-cost fields are shown
                ' and lblNa moves 19 pixels above txtFC2. Otherwise those fields are hidden and
                ' lblNa lines up with lblSa.
                If GVZag.GetFocusedRowCellValue(colRMZ_PodVD) = 1 Then
                    txtFC2.Visible = True
                    txtFV2.Visible = True
                    txtZavisni2.Visible = True
                    txtZavisniV2.Visible = True
                    lblFC.Visible = True
                    lblZavisni.Visible = True
                    lblNa.Top = txtFC2.Top - 19

                Else
                    txtFC2.Visible = False
                    txtFV2.Visible = False
                    txtZavisni2.Visible = False
                    txtZavisniV2.Visible = False
                    lblFC.Visible = False
                    lblZavisni.Visible = False
                    lblNa.Top = lblSa.Top
                End If

        End Select

        ' Done after the Select so the main controls are toggled for every mode, including values
        ' outside 0 to 2.
        If iNacin = 0 Then
            TLV.Visible = True
            SCC.Visible = True
            GroupControl2.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnKnjizi.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True

        Else
            TLV.Visible = False
            SCC.Visible = False
            GroupControl2.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnKnjizi.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If

    End Sub

#End Region

#Region "Novo Zaglavlje"

    ''' <summary>
    ''' Starts a new header. It needs a right level of at least 2 and a selected warehouse in
    ''' _Konto, because the document number is generated for it.
    ''' </summary>
    Private Sub NovoZagljavlje()
        If Not (btnNovoZaglavlje.Enabled) Then
            Exit Sub
        End If

        If trenutnoPravo < 2 Then '!gASEKnjiziti 
            WarningMessage(LR(2180, -1)) '  "Nemate pravo unositii zaglavlje dokumenta, ako ne možete istog i knjižiti. Konsultirajte nadređenog !")
            Exit Sub
        End If

        If Not (btnNovoZaglavlje.Enabled) Then
            WarningMessage(LR(2169, -1)) ' Opcija 'Novo zaglavlje' dokumenta trenutno nije aktivna, jer možete raditi jednu stvar u trenutku !"));
            Exit Sub
        End If

        ' With no warehouse selected nothing happens and no message is shown.
        If _Konto = Nothing Then Exit Sub

        ClearZaglavlje()
        isNew = True
        clZag = New classRMZag()

        ' The next document number comes from classRMZag for this warehouse, the current year and
        ' _vrstaDokumenta.
        txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, Year(Now), _vrstaDokumenta)
        ' Both the header ID and its parent ID get fresh values from NewInt before anything is
        ' saved.
        zagid = NewInt()
        otacZagID = NewInt()

        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        ' Resets the remembered header row and the grid filter before the header panel opens.
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()

        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()
    End Sub

#End Region

#Region "Novo stavka"

    ''' <summary>
    ''' When pritisnutoJeDugme is True, the item panel is also set up and the button's enabled state
    ''' is enforced. When False, only the fields and IDs are reset, leaving the panel as it is.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not btnNovaStavka.Enabled Then Exit Sub
        End If

        If trenutnoPravo < 2 Then '!gASEKnjiziti 
            WarningMessage(LR(2180, -1)) '  "Nemate pravo unositii zaglavlje dokumenta, ako ne možete istog i knjižiti. Konsultirajte nadređenog !")
            Exit Sub
        End If

        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        ' A non-zero colX on the focused header blocks adding items and shows message 1060.
        If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
            WarningMessage(LR(1060, -1)) ' "Morate otkazati izmjenu trenutnog zaglavlja prije dodavanja nove stavke !")
            Exit Sub
        End If

        ' The new item is tied to the focused header through zagid and otacZagID.
        zagid = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))

        otacZagID = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID))

        ClearStavke()


        If pritisnutoJeDugme Then
            Me.GVSta.ClearColumnsFilter()
            SwitchControls(True)
            lblNaSklad.Text = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2) & "-" & GVZag.GetFocusedRowCellValue(colSkladisteNaziv2)
            ' The source warehouse name is taken from the TLV node whose SKL_ID equals _Konto. The
            ' target warehouse is read from the header row.
            Dim tmpNode As DevExpress.XtraTreeList.Nodes.TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", _Konto)
            lblSaSklad.Text = tmpNode.GetValue(tlvSKL_NAZIV)
            LockBasicWindow(2)
            myFasRowIndex = 0
            Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        End If

        isNew = True
        clSta = New classRMSta()

        ' Item IDs are generated fresh, like the header IDs in NovoZagljavlje.
        staid = NewInt()
        otacStaID = NewInt()
        txtSifra.Focus()

    End Sub

#End Region

#Region "Izmjeni stavku"

    ''' <summary>
    ''' Loads the focused item for editing. It needs right level 3 or 5 and a focused header and
    ''' item; with no focused item nothing happens.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not btnIzmjeniStavku.Enabled Then Exit Sub
        End If
        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then  'gASEIzmijeniti  + gASEBrisanje
            If GVZag.FocusedRowHandle >= 0 Then
                zagid = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                otacZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))

                If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
                    WarningMessage(LR(1060, -1)) ' "Morate otkazati izmjenu trenutnog zaglavlja prije izmjene trenutne stavke/zaglavlja !")
                    Exit Sub
                End If

                If GVSta.FocusedRowHandle >= 0 Then
                    ClearStavke()
                    LoadStavku()
                    If pritisnutoJeDugme Then
                        Me.GVSta.ClearColumnsFilter()
                        SwitchControls(True)
                        LockBasicWindow(2)
                        ' Stock per warehouse is refreshed for the loaded item code in both
                        ' branches. Only the button path also opens the panel.
                        PopulateStanjaArtiklaPoSkladistima(CStr(txtSifra.EditValue))
                        myFasRowIndex = GVSta.FocusedRowHandle
                        Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
                    Else
                        PopulateStanjaArtiklaPoSkladistima(CStr(txtSifra.EditValue))
                    End If

                    ' Set after loading so a later save treats the item as an update.
                    isNew = False
                    txtSifra.Focus()
                    txtSifra.Select()
                End If
            End If
        Else
            WarningMessage(LR(2180, -1)) ' "Nemate pravo izmijeniti zaglavlje dokumenta, ako ne možete istog i knjižiti. Konsultirajte nadređenog !")
        End If
    End Sub
#End Region

#Region "Izmjeni zaglavlje"

    ''' <summary>
    ''' Opens the focused header for editing with right level 3 or 5. The invalid row and the
    ''' auto-filter row are excluded because neither holds a header.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled Then Exit Sub

        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then ' gASEIzmijeniti+gASEBrisanje
            If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

            ' LoadZaglavlje reads from this stored handle, so it must be set before the load.
            myFazRowIndex = GVZag.FocusedRowHandle
            If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
                WarningMessage(LR(1060, -1)) ' "Morate otkazati izmjenu trenutnog zaglavlja prije izmjene trenutne stavke/zaglavlja !")
                Exit Sub
            End If

            ' The hourglass covers the clear, load and panel switch.
            SetHourGlass(True)
            ClearZaglavlje()
            LoadZaglavlje()
            LockBasicWindow(1)
            isNew = False
            txtBroj.Focus()
            txtBroj.Select()
            SetHourGlass(False)

        Else
            WarningMessage(LR(2169, -1))
        End If

    End Sub
#End Region

#Region "UcitajZaglavlje"

    ''' <summary>
    ''' Resolves the header IDs from myFazRowIndex. For a group row the IDs come from that group's
    ''' data row; otherwise they come from the focused row. The header is then reloaded through
    ''' classRMZag by its parent ID.
    ''' </summary>
    Private Sub LoadZaglavlje()

        If GVZag.IsGroupRow(myFazRowIndex) Then
            otacZagID = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_OTAC_ID)
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            otacZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
            zagid = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If

        clZag = New classRMZag(otacZagID)

        With clZag
            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK

            ' Isključivanje eventa da se ne zove Grid zavisnih na promjene Combo-a
            isLoading = True
            rgVrstaUnosa.EditValue = .P10_RMZ_PodVD
            isLoading = False
            cboKonto2.EditValue = .P02_RMZ_SKLADISTE

            txtNapomena.Text = .P12_RMZ_NAPOMENA

            rgVrstaCijena.SelectedIndex = .P42_RMZ_ISPORUKA_NACIN
            ' The selected index is set again from PodVD converted to Short, after the guarded
            ' EditValue assignment.
            rgVrstaUnosa.SelectedIndex = CShort(.P10_RMZ_PodVD)

            ' TKM is read from the grid row rather than from clZag.
            txtTKM.Text = NullToPrazno(GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_TKM))
            txtOznaka.Text = NullToPrazno(.P33_RMZ_POS_SIFRAOSIGURANJA)
            txtPrevoznik.Text = NullToPrazno(.P47_RMZ_VOZAC)

        End With

        ' Only headers with PodVD 1 load the dependent grid, matching the fields LockBasicWindow
        ' shows for that case.
        If rgVrstaUnosa.EditValue = 1 Then
            PopulateGridZavisnihAsync(otacZagID)
        End If

        ' The carrier's name is looked up as a partner only when the field has text. An empty name
        ' leaves lbnPrevoznik unchanged, and the partner object is disposed afterwards.
        If Not String.IsNullOrWhiteSpace(txtPrevoznik.Text) Then
            Dim clPR = New classPartneri(txtPrevoznik.Text)
            If Not String.IsNullOrWhiteSpace(clPR.Naziv) Then
                lbnPrevoznik.Text = clPR.Naziv
            End If
            clPR.Dispose()
        End If

    End Sub

#End Region

End Class
