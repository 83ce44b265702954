' Turns one cash-desk entry on the form into general-ledger rows and validates and looks up the
' form's fields. Knjizenje checks the fields first and collects every problem into one warning,
' which moves focus to the first bad field. If all checks pass, it adds balanced rows to the
' DataTable behind fGKDnevni.GCC and saves each one through fGKDnevni. The Validating handlers
' fill the name labels (lbn*) from the code boxes, or open a picker dialog when a code is unknown.
' Knjizenje later reads an empty label next to a filled code box as an unknown code.
' btnSnimi_Click calls Knjizenje and counts the saved entries in _BrojStavki.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports Application = System.Windows.Forms.Application

Partial Public Class GKSingleBLForm
    Inherits XtraForm

    ''' <summary>
    ''' Returns True only after every row has been added and handed to fGKDnevni for saving. Any
    ''' failed check, a locked year or a refused date change returns False before a row is built,
    ''' and the form's fields stay as they were.
    ''' </summary>
    Private Function Knjizenje() As Boolean
        Dim lPoruka As String = ""
        Dim lPorukaNesto As String = ""
        Dim getoFokus As Control = Nothing
        Dim lOK As Boolean = True
        Dim gradID As Integer

        ' An empty organisational unit is filled with a default from classObrJed before lookup, so
        ' the unit check further down never sees an empty box.
        If txtObrJed.Text = "" Then txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        ' Rows.Find needs a primary key on cacheObrJed. The city ID found here is written only to
        ' the partner debit row in the expense branch; all other rows get GKM_GRADID = 0.
        Dim ojRow As DataRow = classObrJed.cacheObrJed.Rows.Find(txtObrJed.Text)
        If ojRow IsNot Nothing Then gradID = ojRow.Item("OJ_GRADID")
        ' An unknown unit, or one whose city ID is zero or negative, falls back to the firm's city
        ' ID.
        If gradID <= 0 Then gradID = GetFirma().GradID

        ' Empty amount boxes are set to 0 so that the CDec comparisons and the subtractions below
        ' always work on a number.
        If ceOsnovicaIzlaz.Text = "" Then ceOsnovicaIzlaz.EditValue = 0D
        If ceOsnovicaUlaz.Text = "" Then ceOsnovicaUlaz.EditValue = 0D
        If cePDVIznos.Text = "" Then cePDVIznos.EditValue = 0D

        'provjeravamo PDV knjigu
        If CDec(cePDVIznos.EditValue) <> 0 And CDec(ceOsnovicaUlaz.EditValue) <> 0 And LookUpPDVKnjiga.EditValue Is Nothing Then
            If _isKifRad Then
                LookUpPDVKnjiga.EditValue = 2008S
            Else
                LookUpPDVKnjiga.EditValue = 2009S
            End If
        End If
        'provjeravamo VN
        If LookUpVN.EditValue Is Nothing Then
            ' VN is the first check, so it assigns the message instead of appending to it and
            ' always sets the focus target.
            lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
            lPoruka &= " - " & Me.lblVN.Text & vbNewLine
            getoFokus = Me.LookUpVN
        End If

        'provjeravamo broj
        If txtBrojNaloga.Text = "" Then
            ' Each empty-field check that follows uses the same pattern. The first failure writes
            ' the LR(176) heading and takes focus, and every failure adds a " - label" line.
            ' Example: if the number and the description are both empty, you get one heading, two
            ' lines, and focus on txtBrojNaloga.
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtBrojNaloga
            End If
            lPoruka &= " - " & Me.lblBrojNaloga.Text & vbNewLine
        End If

        'datum naloga
        If deDatumNaloga.EditValue Is Nothing Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.deDatumNaloga
            End If
            lPoruka &= " - " & Me.lblDatumNaloga.Text & vbNewLine
        End If

        'protukonto
        If txtKontoTroska.Text = "" Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtKontoTroska
            End If
            lPoruka &= " - " & Me.lblKontoTroska.Text & vbNewLine
        End If
        'konto blagajne
        If txtKontoBlagajne.Text = "" Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtKontoBlagajne
            End If
            lPoruka &= " - " & Me.lblKontoBlagajne.Text & vbNewLine
        End If
        'dokument
        If txtDokument.Text = "" Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtDokument
            End If
            lPoruka &= " - " & Me.lblDok.Text & vbNewLine
        End If

        'datum dokumenta
        If deDatumDok.EditValue Is Nothing Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.deDatumDok
            End If
            lPoruka &= " - " & Me.lblDatumDok.Text & vbNewLine
        End If

        'opis
        If txtOpisKnjizenja.Text = "" Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtOpisKnjizenja
            End If
            lPoruka &= " - " & Me.lblOpisKnjizenja.Text & vbNewLine
        End If

        'partner
        If (_TipKonta = "152" Or _TipKonta = "153" Or _TipKonta = "154") And txtPartner.Text = "" Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = Me.txtPartner
            End If
            lPoruka &= " - " & LR(446, -1) & vbNewLine 'Obvezno polje (potrebno za stavke koje ulaze/izlaze u/iz blagajne)
        End If
        'ako PDV knjiga nije odabrana dok postoji PDV iznos
        If (_TipKonta = "152" Or _TipKonta = "153") And CDec(cePDVIznos.Text) <> 0 And LookUpPDVKnjiga.EditValue Is Nothing Then
            If lPoruka = "" Then
                lPoruka = LR(176, -1) & vbNewLine 'Prazno polje: 
                getoFokus = LookUpPDVKnjiga
            End If
            lPoruka &= " - " & LR(1980, -1) & vbNewLine ' Potrebno je odabrati PDV knjigu!
        End If

        'dodajemo i provjeru da li je uneseni konto i partner prazno
        'konto
        If lbnKonto.Text = "" And txtKontoTroska.Text <> "" Then
            lPorukaNesto = LR(177, -1) & vbNewLine ' Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta!
            lPoruka &= lPorukaNesto
            lPoruka &= " - " & lblKontoTroska.Text & vbNewLine 'Polje: 
            If getoFokus Is Nothing Then getoFokus = Me.txtKontoTroska
        End If
        'partner
        If lbnPartner.Text = "" And txtPartner.Text <> "" Then
            ' lPorukaNesto works as a flag. Only the first unknown code among account, partner and
            ' unit adds the LR(177) heading, and the others add only their field line.
            If lPorukaNesto = "" Then
                lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
                lPoruka &= lPorukaNesto
            End If

            lPoruka &= " - " & lblPartner.Text & vbNewLine 'Polje: 
            If getoFokus Is Nothing Then getoFokus = Me.txtPartner
        End If
        'obrac jed
        If lbnObrJed.Text = "" And txtObrJed.Text <> "" Then
            If lPorukaNesto = "" Then
                lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
                lPoruka &= lPorukaNesto
            End If
            lPoruka &= " - " & lblObrJed.Text & vbNewLine 'Polje: 
            If getoFokus Is Nothing Then getoFokus = Me.txtObrJed
        End If

        If (cbKUF.Checked) Then
            If (LookUpEditShema.EditValue Is Nothing) Then
                ' This sets lPorukaNesto to the scheme message. Because it is no longer empty, the
                ' two base-amount checks below will not add the LR(177) heading themselves.
                lPorukaNesto = LR(1680, -1) & " " & lblShemaKnjizenja.Text & vbNewLine 'Prazno polje:
                ' The scheme message is appended to any messages collected earlier, while focus
                ' stays on the first field found earlier.
                lPoruka &= lPorukaNesto
                If getoFokus Is Nothing Then getoFokus = Me.LookUpEditShema
            End If
        End If

        'konto blagajne
        If lbnKontoBlagajne.Text = "" And txtKontoBlagajne.Text <> "" Then
            lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
            lPoruka &= lPorukaNesto
            lPoruka &= " - " & lblKontoBlagajne.Text & vbNewLine 'Polje: 
            If getoFokus Is Nothing Then getoFokus = Me.txtKontoBlagajne
        End If
        'konto blagajne - novo 07112011
        If _TipKontaBlagajne <> "151" Then
            lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
            lPoruka &= lPorukaNesto
            lPoruka &= " - " & lblKontoBlagajne.Text & vbNewLine 'Polje: 
            lPoruka &= LR(553, -1) & vbNewLine 'Konto mora biti sintetički knjigovodstveni!
            If getoFokus Is Nothing Then getoFokus = Me.txtKontoBlagajne
        End If

        ' For type "152" with non-zero PDV and debit, the absolute output base may not exceed the
        ' absolute debit. Example: debit 100 and output base 120 gives an error; an output base of
        ' 80 passes.
        If (_TipKonta = "152" And CDec(cePDVIznos.EditValue) <> 0 And CDec(ceDuguje.EditValue) <> 0) AndAlso System.Math.Abs(CDec(ceOsnovicaIzlaz.EditValue)) > System.Math.Abs(CDec(ceDuguje.EditValue)) Then
            If lPorukaNesto = "" Then
                lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
                lPoruka &= lPorukaNesto
            End If
            lPoruka &= " - " & LR(1984, -1) & vbNewLine 'Osnovica izlaza ne smije biti veća od ukupnog izlaza iz blagajne.
            If getoFokus Is Nothing Then getoFokus = Me.ceOsnovicaIzlaz
        End If
        ' For type "153", the input base plus PDV, both taken as absolute values, may not exceed
        ' the credit. Example: credit 100, base 90 and PDV 20 gives 110 > 100, so this is an
        ' error; a base of 80 gives 100 and passes.
        If (_TipKonta = "153" And CDec(cePDVIznos.EditValue) <> 0 And CDec(cePotrazuje.EditValue) <> 0) AndAlso (System.Math.Abs(CDec(ceOsnovicaUlaz.EditValue)) + System.Math.Abs(CDec(cePDVIznos.EditValue))) > System.Math.Abs(CDec(cePotrazuje.EditValue)) Then
            If lPorukaNesto = "" Then
                lPorukaNesto = LR(177, -1) & vbNewLine 'Uneseni konto, vezni konto, partner, objekt ili šifra proračunske klasifikacije ne postoje u šifrarniku konta
                lPoruka &= lPorukaNesto
            End If
            lPoruka &= " - " & LR(1994, -1) & vbNewLine 'Osnovica ulaza ne smije biti veća od ukupnog ulaza u blagajnu.
            If getoFokus Is Nothing Then getoFokus = Me.ceOsnovicaUlaz
        End If

        ' Every branch that appends to lPoruka also sets getoFokus when it is still empty, so
        ' getoFokus is set whenever lPoruka is not empty.
        If lPoruka <> "" Then
            ' A failure while the counter is 0 marks it as -1. A later successful save, through
            ' btnSnimi_Click, brings it back to 0.
            If _BrojStavki = 0 Then _BrojStavki = -1
            WarningMessage(lPoruka & vbNewLine & LR(352, -1))
            getoFokus.Focus()
            lOK = False
            Return lOK
        Else
            ' The year of the order date decides whether posting is blocked by the firm's locked
            ' years; the document date is not checked here.
            If GetFirma.FirmaGodine.IsZakljucana(Year(deDatumNaloga.EditValue)) Then
                ErrorMessage(LR(3380, -1))
                Return False
            End If

            ' If ProvjeraDatumaNaloga returns True, the user must either set one date for the
            ' matching orders through PromjeniDatumNaloga or go back and change the date.
            ' Answering No returns False and nothing is posted.
            If classGKSingle.ProvjeraDatumaNaloga(Me.LookUpVN.EditValue, Me.txtBrojNaloga.Text, Year(Me.deDatumNaloga.EditValue), Me.deDatumNaloga.EditValue) Then
                ShowYesNo(LR(448, -1), LR(449, -1), LR(21, -1), False) 'Naloga za GK postoje u više mjeseci.;Postavi datum svih naloga na proizvoljan datum?
                If gYesNo = ENUM_YES_NO.NO Then
                    Me.deDatumNaloga.Focus()
                    lOK = False
                    Return lOK
                Else
                    'ovdje treba iterirati naloge
                    classGKSingle.PromjeniDatumNaloga(Me.LookUpVN.EditValue, Me.txtBrojNaloga.Text, Year(Me.deDatumNaloga.EditValue), Me.deDatumNaloga.EditValue)
                End If
            End If


            ' The hourglass stays on while rows are built and saved, and is switched off again
            ' only at the end of the posting path.
            SetHourGlass(True)

            ' The first row always posts the cash account with the form's own debit and credit.
            ' Rows.Find below requires the grid's DataTable to have a primary key on GKM_ID.
            Dim row As DataRow = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()
            row("GKM_ID") = _mojID
            row("GKM_KONTO") = txtKontoBlagajne.Text.Trim
            row("GKM_PARTNER") = txtPartner.Text.Trim
            row("GKM_VN") = LookUpVN.EditValue
            row("GKM_NALOG") = txtBrojNaloga.Text
            row("GKM_DATNALOG") = deDatumNaloga.EditValue
            row("GKM_DOK") = txtDokument.Text
            row("GKM_DATDOK") = deDatumDok.EditValue
            row("GKM_DUGUJE") = ceDuguje.EditValue
            row("GKM_POTRAZUJE") = cePotrazuje.EditValue
            row("GKM_OPIS") = txtOpisKnjizenja.Text
            row("GKM_DPO") = deDatumDok.EditValue
            row("GKM_OBRJED") = txtObrJed.Text
            row("GKM_PROTUKONTO") = txtKontoTroska.Text.Trim
            row("GKM_Knjizeno") = 0
            row("GKM_VRSTAUNOSA") = CByte(1)
            row("GKM_GRADID") = 0
            row("K_OPISKONTA") = lbnKontoBlagajne.Text
            row("ObrJedNaziv") = lbnObrJed.Text
            row("PARTNER") = lbnPartner.Text
            row("PROTUKONTO") = lbnKonto.Text
            row("K_TIPKONTA") = _TipKontaBlagajne
            row("GKM_PDVOsnovicaIzlaz") = 0D
            row("GKM_PDVOsnovicaUlaz") = 0D
            row("GKM_PDVIznos") = 0D
            row("GKM_PDVKnjiga") = 0D
            ' Only one side is expected to be non-zero. The balance is the debit when the debit is
            ' non-zero, otherwise minus the credit. Example: credit 50 with debit 0 gives a
            ' balance of -50.
            If ceDuguje.EditValue <> 0D Then
                row("GKM_SALDO") = ceDuguje.EditValue
            Else
                row("GKM_SALDO") = -cePotrazuje.EditValue
            End If
            row("GKM_VEZNIID") = 0
            ' If _mojID is already in the table, a new ID from NewIntExt replaces it. The
            ' replacement is stored back into _mojID, so the field always holds the cash row's
            ' actual ID.
            If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID) IsNot Nothing Then
                _mojID = NewIntExt(fGKDnevni.GCC.DataSource)
                row("GKM_ID") = _mojID
            End If
            ' The row joins the grid's table before it is saved, so the grid shows it at once. The
            ' return value of SnimiStavkuThreadStart is not used, unlike SnimiStavkuSync below.
            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
            fGKDnevni.SnimiStavkuThreadStart(True, row)

            row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()

            ' Without cbKUF, a single mirror row is posted to the cost or contra account, with
            ' debit and credit swapped and the cash account as its contra account.
            If Not cbKUF.Checked Then
                row("GKM_ID") = NewInt()
                row("GKM_KONTO") = txtKontoTroska.Text.Trim
                row("GKM_PARTNER") = txtPartner.Text.Trim
                row("GKM_VN") = LookUpVN.EditValue
                row("GKM_NALOG") = txtBrojNaloga.Text
                row("GKM_DATNALOG") = deDatumNaloga.EditValue
                row("GKM_DOK") = txtDokument.Text
                row("GKM_DATDOK") = deDatumDok.EditValue
                row("GKM_DUGUJE") = cePotrazuje.EditValue
                row("GKM_POTRAZUJE") = ceDuguje.EditValue

                row("GKM_OPIS") = txtOpisKnjizenja.Text
                row("GKM_DPO") = deDatumDok.EditValue
                row("GKM_OBRJED") = txtObrJed.Text.Trim
                row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                row("GKM_Knjizeno") = 0
                row("GKM_VRSTAUNOSA") = CByte(1)
                row("GKM_GRADID") = 0
                row("K_OPISKONTA") = lbnKonto.Text
                row("ObrJedNaziv") = lbnObrJed.Text
                row("PARTNER") = lbnPartner.Text
                row("PROTUKONTO") = lbnKontoBlagajne.Text
                row("K_TIPKONTA") = _TipKonta
                row("GKM_PDVOsnovicaIzlaz") = 0D
                row("GKM_PDVOsnovicaUlaz") = 0D
                row("GKM_PDVIznos") = 0D
                row("GKM_PDVKnjiga") = 0D
                ' The balance is the negative of the cash row's, so the pair nets to zero.
                ' Example: debit 125 gives cash +125 and mirror -125.
                If ceDuguje.EditValue <> 0D Then
                    row("GKM_SALDO") = -ceDuguje.EditValue
                Else
                    row("GKM_SALDO") = cePotrazuje.EditValue
                End If
                row("GKM_VEZNIID") = 0
                If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                    row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                End If

                CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                fGKDnevni.SnimiStavkuThreadStart(True, row)

                'ne ulazimo u razvrstavanje
            Else
                ' With cbKUF, a non-zero debit selects the expense layout. Example with debit 125
                ' and PDV 25: cash +125, expense -100, PDV -25, partner +125, partner -125, which
                ' sums to 0.
                If ceDuguje.EditValue <> 0D Then 'RASHOD
                    ' The expense row takes the debit minus PDV. With PDV 0 it takes the full
                    ' debit and no PDV row is added.
                    Dim iznosRash As Decimal = CDec(ceDuguje.EditValue - cePDVIznos.EditValue)

                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = txtKontoTroska.Text.Trim
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = 0D
                    row("GKM_POTRAZUJE") = iznosRash

                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = 0
                    row("K_OPISKONTA") = lbnKonto.Text
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _TipKonta
                    row("GKM_PDVOsnovicaIzlaz") = 0D
                    row("GKM_PDVOsnovicaUlaz") = 0D
                    row("GKM_PDVIznos") = 0D
                    row("GKM_PDVKnjiga") = 0D
                    row("GKM_SALDO") = -iznosRash
                    row("GKM_VEZNIID") = 0
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    fGKDnevni.SnimiStavkuThreadStart(True, row)

                    'PDV
                    If CDec(cePDVIznos.EditValue) <> 0 Then
                        row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()

                        row("GKM_ID") = NewInt()
                        row("GKM_KONTO") = _Konto3SchemaPDV
                        row("GKM_PARTNER") = String.Empty
                        row("GKM_VN") = LookUpVN.EditValue
                        row("GKM_NALOG") = txtBrojNaloga.Text
                        row("GKM_DATNALOG") = deDatumNaloga.EditValue
                        row("GKM_DOK") = txtDokument.Text
                        row("GKM_DATDOK") = deDatumDok.EditValue
                        row("GKM_DUGUJE") = 0D
                        row("GKM_POTRAZUJE") = cePDVIznos.EditValue

                        row("GKM_OPIS") = txtOpisKnjizenja.Text
                        row("GKM_DPO") = deDatumDok.EditValue
                        row("GKM_OBRJED") = txtObrJed.Text.Trim
                        row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                        row("GKM_Knjizeno") = 0
                        row("GKM_VRSTAUNOSA") = CByte(1)
                        row("GKM_GRADID") = 0
                        row("K_OPISKONTA") = _Konto3SchemaOpis
                        row("ObrJedNaziv") = lbnObrJed.Text
                        row("PARTNER") = String.Empty
                        row("PROTUKONTO") = lbnKontoBlagajne.Text
                        row("K_TIPKONTA") = _Konto3SchemaTip
                        row("GKM_PDVOsnovicaIzlaz") = 0D
                        row("GKM_PDVOsnovicaUlaz") = 0D
                        row("GKM_PDVIznos") = 0D
                        row("GKM_PDVKnjiga") = 0D
                        row("GKM_SALDO") = -cePDVIznos.EditValue
                        row("GKM_VEZNIID") = 0
                        If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                            row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                        End If

                        CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                        fGKDnevni.SnimiStavkuThreadStart(True, row)

                    End If
                    ' The partner debit row carries the PDV data for the entry: output base, PDV
                    ' amount, PDV book and the city ID worked out at the start. The offsetting row
                    ' carries none of these.
                    row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()

                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = _Konto1SchemaPartner
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = ceDuguje.EditValue
                    row("GKM_POTRAZUJE") = 0D
                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = gradID
                    row("K_OPISKONTA") = _Konto1SchemaOpis
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _Konto1SchemaTip
                    row("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
                    row("GKM_PDVOsnovicaUlaz") = 0D
                    row("GKM_PDVIznos") = cePDVIznos.EditValue
                    row("GKM_PDVKnjiga") = LookUpPDVKnjiga.EditValue
                    row("GKM_SALDO") = ceDuguje.EditValue
                    row("GKM_VEZNIID") = 0
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    Dim mojlokalnivezni As Integer = 0
                    ' This row is saved synchronously because the integer returned is needed for
                    ' the offsetting row's GKM_VEZNIID. That link can only be set after the call
                    ' returns.
                    mojlokalnivezni = fGKDnevni.SnimiStavkuSync(True, row)


                    ' The offsetting partner row reverses the debit row on the same scheme
                    ' account, so the partner balance for this entry nets to zero.
                    row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()
                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = _Konto1SchemaPartner
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = 0D
                    row("GKM_POTRAZUJE") = ceDuguje.EditValue
                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = 0
                    row("K_OPISKONTA") = _Konto1SchemaOpis
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _Konto1SchemaTip
                    row("GKM_PDVOsnovicaIzlaz") = 0D
                    row("GKM_PDVOsnovicaUlaz") = 0D
                    row("GKM_PDVIznos") = 0D
                    row("GKM_PDVKnjiga") = 0D
                    row("GKM_SALDO") = -ceDuguje.EditValue
                    ' This links the row to the partner debit row through the value returned by
                    ' SnimiStavkuSync.
                    row("GKM_VEZNIID") = mojlokalnivezni
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    fGKDnevni.SnimiStavkuThreadStart(True, row)
                Else 'PRIHOD
                    ' A zero debit selects the income layout. Example with credit 125 and PDV 25:
                    ' cash -125, account +100, PDV +25, partner -125, partner +125, which sums to
                    ' 0.
                    Dim iznosPrih As Decimal = CDec(cePotrazuje.EditValue - cePDVIznos.EditValue)

                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = txtKontoTroska.Text.Trim
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = iznosPrih
                    row("GKM_POTRAZUJE") = 0D
                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = 0
                    row("K_OPISKONTA") = lbnKonto.Text
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _TipKonta
                    row("GKM_PDVOsnovicaIzlaz") = 0D
                    row("GKM_PDVOsnovicaUlaz") = 0D
                    row("GKM_PDVIznos") = 0D
                    row("GKM_PDVKnjiga") = 0D
                    row("GKM_SALDO") = iznosPrih
                    row("GKM_VEZNIID") = 0
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    fGKDnevni.SnimiStavkuThreadStart(True, row)

                    'PDV - Utrošeni PDV
                    If CDec(cePDVIznos.EditValue) <> 0 Then
                        row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()

                        row("GKM_ID") = NewInt()
                        row("GKM_KONTO") = _Konto3SchemaPDV
                        row("GKM_PARTNER") = String.Empty
                        row("GKM_VN") = LookUpVN.EditValue
                        row("GKM_NALOG") = txtBrojNaloga.Text
                        row("GKM_DATNALOG") = deDatumNaloga.EditValue
                        row("GKM_DOK") = txtDokument.Text
                        row("GKM_DATDOK") = deDatumDok.EditValue
                        row("GKM_DUGUJE") = cePDVIznos.EditValue
                        row("GKM_POTRAZUJE") = 0D

                        row("GKM_OPIS") = txtOpisKnjizenja.Text
                        row("GKM_DPO") = deDatumDok.EditValue
                        row("GKM_OBRJED") = txtObrJed.Text.Trim
                        row("GKM_PROTUKONTO") = txtKontoBlagajne.Text
                        row("GKM_Knjizeno") = 0
                        row("GKM_VRSTAUNOSA") = CByte(1)
                        row("GKM_GRADID") = 0
                        row("K_OPISKONTA") = _Konto3SchemaOpis
                        row("ObrJedNaziv") = lbnObrJed.Text
                        row("PARTNER") = String.Empty
                        row("PROTUKONTO") = lbnKontoBlagajne.Text
                        row("K_TIPKONTA") = _Konto3SchemaTip
                        row("GKM_PDVOsnovicaIzlaz") = 0D
                        row("GKM_PDVOsnovicaUlaz") = 0D
                        row("GKM_PDVIznos") = 0D
                        row("GKM_PDVKnjiga") = 0D
                        row("GKM_SALDO") = cePDVIznos.EditValue
                        row("GKM_VEZNIID") = 0
                        If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                            row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                        End If

                        CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                        fGKDnevni.SnimiStavkuThreadStart(True, row)

                    End If

                    ' On the income side, the partner credit row carries both PDV bases, the PDV
                    ' amount and the book. Its city ID stays 0 here, unlike the expense branch.
                    row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()

                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = _Konto1SchemaPartner
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = 0D
                    row("GKM_POTRAZUJE") = cePotrazuje.EditValue
                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = 0
                    row("K_OPISKONTA") = _Konto1SchemaOpis
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _Konto1SchemaTip
                    row("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
                    row("GKM_PDVOsnovicaUlaz") = ceOsnovicaUlaz.EditValue
                    row("GKM_PDVIznos") = cePDVIznos.EditValue
                    row("GKM_PDVKnjiga") = LookUpPDVKnjiga.EditValue
                    row("GKM_SALDO") = -cePotrazuje.EditValue
                    row("GKM_VEZNIID") = 0
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    Dim mojlokalnivezni As Integer = 0
                    ' As in the expense branch, this synchronous save supplies the link ID for the
                    ' reversing partner row.
                    mojlokalnivezni = fGKDnevni.SnimiStavkuSync(True, row)

                    row = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()
                    row("GKM_ID") = NewInt()
                    row("GKM_KONTO") = _Konto1SchemaPartner
                    row("GKM_PARTNER") = txtPartner.Text.Trim
                    row("GKM_VN") = LookUpVN.EditValue
                    row("GKM_NALOG") = txtBrojNaloga.Text
                    row("GKM_DATNALOG") = deDatumNaloga.EditValue
                    row("GKM_DOK") = txtDokument.Text
                    row("GKM_DATDOK") = deDatumDok.EditValue
                    row("GKM_DUGUJE") = cePotrazuje.EditValue
                    row("GKM_POTRAZUJE") = 0D
                    row("GKM_OPIS") = txtOpisKnjizenja.Text
                    row("GKM_DPO") = deDatumDok.EditValue
                    row("GKM_OBRJED") = txtObrJed.Text.Trim
                    row("GKM_PROTUKONTO") = txtKontoBlagajne.Text.Trim
                    row("GKM_Knjizeno") = 0
                    row("GKM_VRSTAUNOSA") = CByte(1)
                    row("GKM_GRADID") = 0
                    row("K_OPISKONTA") = _Konto1SchemaOpis
                    row("ObrJedNaziv") = lbnObrJed.Text
                    row("PARTNER") = lbnPartner.Text
                    row("PROTUKONTO") = lbnKontoBlagajne.Text
                    row("K_TIPKONTA") = _Konto1SchemaTip
                    row("GKM_PDVOsnovicaIzlaz") = 0D
                    row("GKM_PDVOsnovicaUlaz") = 0D
                    row("GKM_PDVIznos") = 0D
                    row("GKM_PDVKnjiga") = 0D
                    row("GKM_SALDO") = cePotrazuje.EditValue
                    ' The reversing partner debit row points back to the credit row saved just
                    ' above.
                    row("GKM_VEZNIID") = mojlokalnivezni
                    If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(row("GKM_ID")) IsNot Nothing Then
                        row("GKM_ID") = NewIntExt(fGKDnevni.GCC.DataSource)
                    End If

                    CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(row)
                    fGKDnevni.SnimiStavkuThreadStart(True, row)
                End If
            End If


            ' The hourglass is turned off only on this path. The early returns above exit before
            ' it is turned on.
            SetHourGlass(False)

            ' lOK is still True at this point, so the closing steps in KnjizenjeZavrsneStvari run
            ' after every successful posting.
            If lOK Then KnjizenjeZavrsneStvari()
            Return lOK

        End If

    End Function

    ''' <summary>
    ''' SelectAll is late-bound on sender, so each control in the Handles list must provide a
    ''' SelectAll method.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles LookUpPDVKnjiga.GotFocus, ceOsnovicaIzlaz.GotFocus, ceOsnovicaUlaz.GotFocus, cePDVIznos.GotFocus,
            deDatumDok.GotFocus, deDatumNaloga.GotFocus, txtBrojNaloga.GotFocus, txtDokument.GotFocus, txtKontoTroska.GotFocus,
            txtObrJed.GotFocus, txtOpisKnjizenja.GotFocus, txtPartner.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub ceDuguje_GotFocus(sender As Object, e As EventArgs) Handles ceDuguje.GotFocus
        ' The debit value held when the field gets focus is kept in _oldValue before the text is
        ' selected; the credit handler does the same.
        _oldValue = ceDuguje.EditValue
        sender.SelectAll()
    End Sub

    Private Sub cePotrazuje_GotFocus(sender As Object, e As EventArgs) Handles cePotrazuje.GotFocus
        _oldValue = cePotrazuje.EditValue
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Sviraj is called with "OTKAZ", then the form closes without posting anything.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")

        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' With GL_PRO = 0 while online, the user must confirm working on the archive database, and
        ' answering No skips posting.
        If GL_PRO = 0 AndAlso gOnlineOffLine = OnlineOffLine.OnLine Then
            ShowYesNo("Ovo je ARHIVSKA verzija baze.", "Da li ste sigurni da želite nastaviti?", "lorneTra EDI", True)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If

        ' Only a successful posting increments the counter. A failure may set it to -1 inside
        ' Knjizenje.
        If Knjizenje() Then _BrojStavki += 1
    End Sub

    ''' <summary>
    ''' The order date is looked up only when both the order number and VN are filled, using the
    ''' user's working year, gUserGodina.
    ''' </summary>
    Private Sub txtBrojNaloga_LostFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.LostFocus
        If txtBrojNaloga.Text = "" OrElse LookUpVN.EditValue Is Nothing Then
            Return
        End If
        deDatumNaloga.Text = classGKSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #12/31/1904#)
    End Sub

    ''' <summary>
    ''' Whether lbnKontoBlagajne is empty or filled here decides the unknown-code check in
    ''' Knjizenje, so the label must be cleared whenever the code is not resolved.
    ''' </summary>
    Private Sub txtKontoBlagajne_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoBlagajne.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            Dim cKonta As New classKonta(txt.Text)
            ' An empty name means the account was not found, so the chart of accounts opens with the typed text.
            If cKonta.NazivKonta <> "" Then
                lbnKontoBlagajne.Text = cKonta.NazivKonta
            Else
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoBlagajneCallback
                ' Text starting with "-" opens the chart of accounts searching by name; any other
                ' text opens it searching by code.
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                ' If the dialog is not closed with OK, the code and label are cleared and e.Cancel
                ' keeps focus in the box. With OK, KontoBlagajneCallback has already filled both.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    lbnKontoBlagajne.Text = ""
                    e.Cancel = True
                End If
                f.Close()
                f.Dispose()
            End If
            cKonta.Dispose()
        Else
            lbnKontoBlagajne.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Called by KontniPlanForm when an account is chosen. It overwrites the typed text with the
    ''' chosen code and ignores naziv2 and tipKonta.
    ''' </summary>
    Private Sub KontoBlagajneCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        txtKontoBlagajne.Text = konto
        lbnKontoBlagajne.Text = naziv
    End Sub

    ''' <summary>
    ''' Same lookup as the cash account, but for the cost or contra account, filling lbnKonto, which
    ''' Knjizenje tests for unknown codes.
    ''' </summary>
    Private Sub txtKontoTroska_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoTroska.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            Dim cKonta As New classKonta(txt.Text)
            ' An empty name means the account was not found, so the chart of accounts opens with the typed text.
            If cKonta.NazivKonta <> "" Then
                lbnKonto.Text = cKonta.NazivKonta
            Else
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoTroskaCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    lbnKonto.Text = ""
                    e.Cancel = True
                End If
                f.Close()
                f.Dispose()
            End If
            cKonta.Dispose()
        Else
            lbnKonto.Text = ""
        End If
    End Sub

    Private Sub KontoTroskaCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        txtKontoTroska.Text = konto
        lbnKonto.Text = naziv
    End Sub

    ''' <summary>
    ''' The unit's name comes from the row returned by classObrJed.GetObrJed, and an empty OJ_NAZIV
    ''' opens ObrJedForm.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        Dim DT As DataRow
        If Not ctl.Text = "" Then
            DT = classObrJed.GetObrJed(ctl.Text)
            If DT("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = DT("OJ_NAZIV")
            Else
                Dim cObrJed = New ObrJedForm
                cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
                If ctl.Text.StartsWith("-") Then
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                cObrJed.PosiljalacVrijednost = ctl.Text
                ' A dialog closed without OK clears the unit and its name and cancels validation.
                ' With OK, ObrJedCallBack has already set both.
                If cObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                    e.Cancel = True
                End If
                cObrJed.Close()
                cObrJed.Dispose()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' The partner is looked up into the form field cPartner, which is replaced on each validation
    ''' and disposed at the end.
    ''' </summary>
    Private Sub txtPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnPartner.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnPartner.Text = Me.cPartner.Naziv
            Else
                ' Only the "-" prefix sets a search mode. Otherwise PartneriForm keeps the
                ' VrstaPoziva value it was built with, using the constructor argument 1.
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnPartner.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
                fPar.Dispose()
            End If
            ' cPartner is disposed on both paths, the found name and the dialog, after its name
            ' has been read.
            Me.cPartner.Dispose()
        End If
    End Sub

    Private Sub PartnerCallback(ByVal sifra As String, ByVal Naziv As String)
        txtPartner.Text = sifra
        lbnPartner.Text = Naziv
    End Sub

    ''' <summary>
    ''' Cancelling the event stops the form's default handling of the title-bar help button.
    ''' </summary>
    Private Sub GKSingleBLForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Both date editors share this handler. ProvjeriTekucuGodinu runs only when the editor has a
    ''' value, so clearing a date skips the check.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As EventArgs) Handles deDatumDok.Validated, deDatumNaloga.Validated
        Dim D As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If D.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(D.EditValue)
        End If
    End Sub
End Class
