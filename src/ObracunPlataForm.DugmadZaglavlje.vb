' Handles the buttons, grid events and account-field focus events of the payroll form.
' Service-panel save buttons call a worker routine and, only when it returns True, play a sound,
' reload the item grid for the focused header and close the panel with LockSERVISWindow(0). Header
' editing swaps pnlZAG and scGlavni through LockBasicWindow: NovoZaglavlje resets the editors with
' ClearZaglavlje, while IzmjeniZaglavlje fills them through LoadZaglavlje and locks the period and
' rate fields. The fields isNew, zagID and myZagRowIndex record which header is open. myDTPosto
' holds the table returned from the btnPosto dialog until a financial order is created.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.SqlClient
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Model
Imports LineWin.modConstants.enumPlatformSegmentType
Imports DevExpress.XtraReports.UI

Partial Public Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds the lookup to the third table (index 2) of the DataSet from
    ''' classPlateSTA.PopulateLookup, using column VM as the stored value and DM as text. Each call
    ''' appends another DM column of width 100 to the dropdown.
    ''' </summary>
    Private Sub PopulateLookUpOsnovica()
        LookUpOsnovice.Properties.DataSource = classPlateSTA.PopulateLookup.Tables(2)
        LookUpOsnovice.Properties.ValueMember = "VM"
        LookUpOsnovice.Properties.DisplayMember = "DM"
        Dim myBazaDisplayInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        LookUpOsnovice.Properties.Columns.Add(myBazaDisplayInfo)
    End Sub

    Private Sub btnOtkaziDatumIspate_Click(sender As Object, e As EventArgs) Handles btnOtkaziDatumIspate.Click
        LockSERVISWindow(0)
    End Sub

    ''' <summary>
    ''' Only a successful save plays the sound and closes the panel; on False the panel stays open
    ''' with the entered date.
    ''' </summary>
    Private Sub btnSnimiDatumIsplate_Click(sender As Object, e As EventArgs) Handles btnSnimiDatumIsplate.Click
        If SnimiDatumIsplate() = True Then
            Sviraj("STAVKA")
            LockSERVISWindow(0)
        End If
    End Sub

    Private Sub btnSnimiNaknade_Click(sender As Object, e As EventArgs) Handles btnSnimiNaknade.Click
        ' The visibility of rgNaknadeVrste chooses between the two routines. Both branches then
        ' reload the items of the focused header by its colPLZ_IDzag value.
        If rgNaknadeVrste.Visible = True Then
            If DodajNaknadeSvimRadnicima() Then
                Sviraj("STAVKA")
                PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag))
                LockSERVISWindow(0)
            End If
        Else
            If PreracunUTekstilnojIndustriji() Then
                Sviraj("STAVKA")
                PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag))
                LockSERVISWindow(0)
            End If
        End If

    End Sub

    Private Sub btnOtkaziNaknade_Click(sender As Object, e As EventArgs) Handles btnOtkaziNaknade.Click
        LockSERVISWindow(0)
    End Sub

    Private Sub btnOtkaziFinNalog_Click(sender As Object, e As EventArgs) Handles btnOtkaziFinNalog.Click
        LockSERVISWindow(0)
    End Sub

    Private Sub btnOtkaziDodavanjeRadnika_Click(sender As Object, e As EventArgs) Handles btnOtkaziDodavanjeRadnika.Click
        LockSERVISWindow(0)
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PRINTAJ()
    End Sub

    Private Sub btnDodajZaposlene_Click(sender As Object, e As EventArgs) Handles btnDodajZaposlene.Click
        If DodajRadnike() Then
            PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag))
            Sviraj("STAVKA")
            LockSERVISWindow(0)
        End If
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        ' After a created order the table from the btnPosto dialog is dropped and the button text
        ' goes back to "%", so the next order starts without it. OsvjeziToDo runs through the
        ' delegate's BeginInvoke on a pool thread; the result is not awaited, so the form stays
        ' responsive.
        If KreirajFinNalog() = True Then
            myDTPosto = Nothing
            btnPosto.Text = "%"
            Sviraj("STAVKA")
            LockSERVISWindow(0)
            Dim d1 As New ToDoDelegat(AddressOf OsvjeziToDo)
            d1.BeginInvoke(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnPosto_Click(sender As Object, e As EventArgs) Handles btnPosto.Click
        ' A negative handle means no data row is focused, so there is no header ID to pass.
        If GVObracuni.FocusedRowHandle < 0 Then Exit Sub
        ' Show the Form, and pass my reference to it
        Dim childForm = New ObracunPlataPostoForm With {
            .Owner = Me,
            .myPLZ_ID = GVObracuni.GetFocusedRowCellValue(colPLZ_ID),
            .myCallBack = AddressOf PostoCallBack
        }
        ' The dialog is modal, so PostoCallBack, handed over as myCallBack, has run by the time
        ' ShowDialog returns.
        childForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' A non-null table is copied with DataTable.Copy, so later changes to the dialog's own table
    ''' do not reach myDTPosto. The button text "OK" shows a table is held; Nothing resets both.
    ''' </summary>
    Private Sub PostoCallBack(DT As DataTable)
        If DT IsNot Nothing Then
            myDTPosto = DT.Copy()
            btnPosto.Text = "OK"
        Else
            myDTPosto = Nothing
            btnPosto.Text = "%"
        End If

    End Sub

    ''' <summary>
    ''' Header editing lives on pnlZAG, so success returns through LockBasicWindow(0) rather than
    ''' LockSERVISWindow.
    ''' </summary>
    Private Sub btnSnimiZaglavlje_Click(sender As Object, e As EventArgs) Handles btnSnimiZaglavlje.Click

        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_ID))
            LockBasicWindow(0)
        End If
    End Sub

    Private Sub btnOtkaziZaglavlje_Click(sender As Object, e As EventArgs) Handles btnOtkaziZaglavlje.Click
        LockBasicWindow(0)
    End Sub

    Private Sub btnOtkaziOsnovice_Click(sender As Object, e As EventArgs) Handles btnOtkaziOsnovice.Click
        LockSERVISWindow(0)
    End Sub

    Private Sub btnSnimiOsnovice_Click(sender As Object, e As EventArgs) Handles btnSnimiOsnovice.Click
        If DodajOsnoviceSvimRadnicima() Then
            Sviraj("STAVKA")
            PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag))
            LockSERVISWindow(0)
        End If
    End Sub

    ''' <summary>
    ''' Resets every header editor to a default set chosen by JeLiFBiH. True shows the PIOF, ZDRF,
    ''' NEZF, POREZN and POREZV fields and hides DJER; False does the reverse. The False branch then
    ''' adjusts rates by year. For both branches the licence check and the firm-text check run last,
    ''' so they override the defaults.
    ''' </summary>
    Private Sub ClearZaglavlje(JeLiFBiH As Boolean)
        lblNoviObracun.Visible = False
        If JeLiFBiH Then
            txtPLZ_GODINA.EditValue = Date.Now.Year
            lookupPLZ_MJESEC.EditValue = Nothing
            cePLZ_DIO.EditValue = 1
            cePLZ_FOND.EditValue = FMDec(184, 2)
            cePLZ_OSNOV.EditValue = FMDec(1, 2)
            cePLZ_ZDRR_POSTO.EditValue = FMDec(12.5, 2)
            cePLZ_ZDRF_POSTO.EditValue = FMDec(4, 2)
            cePLZ_PIOR_POSTO.EditValue = FMDec(17, 2)
            cePLZ_PIOF_POSTO.EditValue = FMDec(6, 2)
            cePLZ_NEZR_POSTO.EditValue = FMDec(1.5, 2)
            cePLZ_NEZF_POSTO.EditValue = FMDec(0.5, 2)
            cePLZ_POREZ_POSTO.EditValue = FMDec(10, 2)
            cePLZ_POREZN_POSTO.EditValue = FMDec(0.5, 2)
            cePLZ_POREZV_POSTO.EditValue = FMDec(0.5, 2)
            cePLZ_LICNI_ODBITAK.EditValue = FMDec(300, 2)
            cePLZ_DJER_POSTO.EditValue = FMDec(0, 2)
            cePLZ_INVAL_IZNOS.EditValue = FMDec(0, 2)
            cePLZ_KOM_IZNOS.EditValue = FMDec(0, 2)
            cePLZ_KOM_IZNOS2.EditValue = FMDec(0, 2)
            cePLZ_DOBIT.EditValue = FMDec(0, 2)
            cePLZ_TURISTICKE.EditValue = FMDec(0, 2)
            cePLZ_SUME.EditValue = FMDec(0, 2)
            txtPLZ_DATUMISPLATE.Text = Nothing
            cboVrstaIsplate.SelectedIndex = 0

            lblPLZ_DJER_POSTO.Visible = False
            cePLZ_DJER_POSTO.Visible = False

            cePLZ_PIOF_POSTO.Visible = True
            cePLZ_ZDRF_POSTO.Visible = True
            cePLZ_NEZF_POSTO.Visible = True
            lblPLZ_POREZN_POSTO.Visible = True
            lblPLZ_POREZV_POSTO.Visible = True
            cePLZ_POREZN_POSTO.Visible = True
            cePLZ_POREZV_POSTO.Visible = True
        Else
            txtPLZ_GODINA.EditValue = Date.Now.Year
            lookupPLZ_MJESEC.EditValue = Nothing
            cePLZ_DIO.EditValue = 1
            cePLZ_FOND.EditValue = FMDec(184, 2)
            cePLZ_OSNOV.EditValue = FMDec(1, 2)
            cePLZ_ZDRR_POSTO.EditValue = FMDec(12, 2)
            cePLZ_ZDRF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_PIOR_POSTO.EditValue = FMDec(18.5, 2)
            cePLZ_PIOF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_NEZR_POSTO.EditValue = FMDec(1, 2)
            cePLZ_NEZF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_POREZ_POSTO.EditValue = FMDec(10, 2)
            cePLZ_POREZN_POSTO.EditValue = FMDec(0, 2)
            cePLZ_POREZV_POSTO.EditValue = FMDec(0, 2)
            cePLZ_LICNI_ODBITAK.EditValue = FMDec(1, 2)
            cePLZ_DJER_POSTO.EditValue = FMDec(1.5, 2)
            cePLZ_INVAL_IZNOS.EditValue = FMDec(0, 2)
            cePLZ_KOM_IZNOS.EditValue = FMDec(0, 2)
            cePLZ_KOM_IZNOS2.EditValue = FMDec(0, 2)
            cePLZ_DOBIT.EditValue = FMDec(0, 2)
            cePLZ_TURISTICKE.EditValue = FMDec(0, 2)
            cePLZ_SUME.EditValue = FMDec(0, 2)
            txtPLZ_DATUMISPLATE.Text = Nothing
            cboVrstaIsplate.SelectedIndex = 0

            lblPLZ_DJER_POSTO.Visible = True
            cePLZ_DJER_POSTO.Visible = True

            cePLZ_PIOF_POSTO.Visible = False
            cePLZ_ZDRF_POSTO.Visible = False
            cePLZ_NEZF_POSTO.Visible = False
            lblPLZ_POREZN_POSTO.Visible = False
            lblPLZ_POREZV_POSTO.Visible = False
            cePLZ_POREZN_POSTO.Visible = False
            cePLZ_POREZV_POSTO.Visible = False

            ' The year tested is Date.Now.Year, set a few lines above. For example, 2019 gives
            ' NEZR 0.8; 2021 falls to Case Else with NEZR 0.6; 2023 gives ZDRR 10.2, POREZ 8 and
            ' NEZR 0.6. Every case sets DJER to 1.7, so the 1.5 assigned earlier never survives.
            Select Case CInt(txtPLZ_GODINA.EditValue)
                Case Is < 2020
                    cePLZ_NEZR_POSTO.EditValue = FMDec(0.8, 2)
                    cePLZ_DJER_POSTO.EditValue = FMDec(1.7, 2)
                Case Is >= 2022
                    cePLZ_ZDRR_POSTO.EditValue = FMDec(10.2, 2)
                    cePLZ_POREZ_POSTO.EditValue = FMDec(8, 2)
                    cePLZ_NEZR_POSTO.EditValue = FMDec(0.6, 2)
                    cePLZ_DJER_POSTO.EditValue = FMDec(1.7, 2)
                Case Else
                    cePLZ_NEZR_POSTO.EditValue = FMDec(0.6, 2)
                    cePLZ_DJER_POSTO.EditValue = FMDec(1.7, 2)
            End Select
        End If
        chkSnimiSamoZaglavlje.Checked = False
        chkBezObustava.Checked = False
        ' Placed after both branches, so it replaces the OSNOV default of 1 for either entity.
        If ImaLicencuPelriTec() Then
            cePLZ_OSNOV.EditValue = FMDec(841.74, 2)
        End If

        ' NullToPrazno turns a null RTF into text before Trim. When the firm text contains
        ' "NEREZIDENT", these five rates are zeroed after all defaults have been applied.
        If NullToPrazno(GetFirma.RTF).Trim.Contains("NEREZIDENT") Then
            cePLZ_PIOF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_ZDRF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_NEZF_POSTO.EditValue = FMDec(0, 2)
            cePLZ_POREZN_POSTO.EditValue = FMDec(0, 2)
            cePLZ_POREZV_POSTO.EditValue = FMDec(0, 2)
        End If

    End Sub

    ''' <summary>
    ''' Mode 0 shows scGlavni filled and maps Esc to btnIzlaz. Mode 1 shows pnlZAG filled, brings it
    ''' to the front and maps Esc to its cancel button. Any other value changes nothing. Only one of
    ''' the two containers is visible and docked Fill at a time.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Short)
        Select Case iNacin
            Case 0
                ' pnlBasic
                pnlZAG.Dock = DockStyle.None
                pnlZAG.Visible = False
                ' scGlavni
                scGlavni.Dock = DockStyle.Fill
                scGlavni.Visible = True
                ' cancel button za Basic window
                Me.CancelButton = btnIzlaz
            Case 1
                ' scGlavni
                scGlavni.Dock = DockStyle.None
                scGlavni.Visible = False
                '  pnlBasic
                pnlZAG.Dock = DockStyle.Fill
                pnlZAG.Visible = True
                pnlZAG.BringToFront()
                ' cancel button za Basic Window
                Me.CancelButton = btnOtkaziZaglavlje
        End Select
    End Sub

    Private Sub NovoZaglavlje()
        ' At index 1 only the radio group's selection is changed here, with no direct call to
        ' ClearZaglavlje. At index 0 the fields are reset with the True defaults.
        If rgEntiteti.SelectedIndex = 1 Then rgEntiteti.SelectedIndex = 0 Else ClearZaglavlje(True)
        ' isNew True with zagID 0 and row index 0 marks the header as not yet stored.
        isNew = True
        zagID = 0
        myZagRowIndex = 0

        ' Unlike IzmjeniZaglavlje, a new header enables the period, fund, base and all rate
        ' editors.
        LockBasicWindow(1)
        txtPLZ_GODINA.Enabled = True
        cePLZ_DIO.Enabled = True
        lookupPLZ_MJESEC.Enabled = True
        cePLZ_FOND.Enabled = True
        cePLZ_OSNOV.Enabled = True
        cePLZ_LICNI_ODBITAK.Enabled = True
        cePLZ_PIOF_POSTO.Enabled = True
        cePLZ_PIOR_POSTO.Enabled = True
        cePLZ_ZDRF_POSTO.Enabled = True
        cePLZ_ZDRR_POSTO.Enabled = True
        cePLZ_NEZF_POSTO.Enabled = True
        cePLZ_NEZR_POSTO.Enabled = True
        cePLZ_DJER_POSTO.Enabled = True
        cePLZ_POREZ_POSTO.Enabled = True
        cePLZ_POREZN_POSTO.Enabled = True
        cePLZ_POREZV_POSTO.Enabled = True
        cboVrstaIsplate.Enabled = True

        ' Overwrites the calendar year set by ClearZaglavlje with the user's working year. The
        ' rate defaults were already chosen by Date.Now.Year, so the two years can differ.
        txtPLZ_GODINA.Text = CStr(GetUser.UserGodina)
        txtPLZ_GODINA.Focus()
        txtPLZ_GODINA.Select()
        ' These two options are offered only for a new header; IzmjeniZaglavlje hides them.
        chkSnimiSamoZaglavlje.Visible = True
        chkBezObustava.Visible = True
    End Sub

    Private Sub IzmjeniZaglavlje()
        ' Double-click and Enter also call this, so a disabled button blocks those paths too.
        If Not btnIzmjeniZaglavlje.Enabled Then Exit Sub
        If GVObracuni.FocusedRowHandle < 0 Then Exit Sub
        chkSnimiSamoZaglavlje.Visible = False
        chkBezObustava.Visible = False
        ' The editors are filled before the prompt below. Answering No leaves them filled but
        ' keeps the grid view and the previous isNew.
        LoadZaglavlje()
        ' A non-blank payment date asks for confirmation; ShowYesNo reports the answer through the
        ' shared gYesNo.
        If Not String.IsNullOrWhiteSpace(txtPLZ_DATUMISPLATE.Text) Then
            ShowYesNo(LR(928), "", "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If
        myZagRowIndex = GVObracuni.FocusedRowHandle
        LockBasicWindow(1)
        isNew = False

        ' When editing, period, fund, base, deduction, rates and payment type are locked. Editors
        ' not listed, such as cePLZ_INVAL_IZNOS, cePLZ_SUME and txtPLZ_DATUMISPLATE, keep their
        ' current Enabled state.
        txtPLZ_GODINA.Enabled = False
        cePLZ_DIO.Enabled = False
        lookupPLZ_MJESEC.Enabled = False
        cePLZ_FOND.Enabled = False
        cePLZ_OSNOV.Enabled = False
        cePLZ_LICNI_ODBITAK.Enabled = False

        cePLZ_PIOF_POSTO.Enabled = False
        cePLZ_PIOR_POSTO.Enabled = False
        cePLZ_ZDRF_POSTO.Enabled = False
        cePLZ_ZDRR_POSTO.Enabled = False
        cePLZ_NEZF_POSTO.Enabled = False
        cePLZ_NEZR_POSTO.Enabled = False
        cePLZ_DJER_POSTO.Enabled = False
        cePLZ_POREZ_POSTO.Enabled = False
        cePLZ_POREZN_POSTO.Enabled = False
        cePLZ_POREZV_POSTO.Enabled = False
        cboVrstaIsplate.Enabled = False
        cePLZ_FOND.Focus()
        cePLZ_FOND.Select()
    End Sub

    ''' <summary>
    ''' Same guard as IzmjeniZaglavlje, so key and mouse paths respect the disabled button.
    ''' </summary>
    Private Sub IzmjeniStavku()
        If Not btnIzmjeniStavku.Enabled Then Exit Sub
        If GVSta.FocusedRowHandle < 0 Then Exit Sub
        ' The payment date is read from the focused header's grid cell; nothing is loaded from
        ' storage here.
        If Not String.IsNullOrWhiteSpace(NullToPrazno(GVObracuni.GetFocusedRowCellValue(colPLZ_DATUMISPLATE))) Then
            ShowYesNo(LR(928), "", "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If

        staID = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colPLS_ID)
        myStaRowIndex = GVSta.FocusedRowHandle
        ' The new DataSet is replaced at once by the Drow_DS result built from the focused header
        ' row.
        Dim xDS As New DataSet("tblPlaZag")
        xDS = Drow_DS(GVObracuni.GetDataRow(GVObracuni.FocusedRowHandle))

        ' The child receives the item ID, its grid row, the header as a DataSet, the entity value,
        ' the year and UpdateStavkeCallBack. Show is non-modal and attaches it to this form's MDI
        ' parent, so the method returns immediately.
        Dim childForm = New ObracunPlataSingleForm With
                {.StaID = staID,
                 .IndexGrida = myStaRowIndex,
                 .xDS = xDS,
                .MdiParent = Me.MdiParent,
                .PopulatePlateStavkaCallBack = New PopulatePlateStavkaDelegat(AddressOf UpdateStavkeCallBack),
                .FederalniObracun = GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_ENTITET),
                .myGodina = CInt(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_GODINA))}
        childForm.Show()
    End Sub

    ''' <summary>
    ''' Reads the header by its colPLZ_IDzag value into classPlateZAG. ClearZaglavlje runs first to
    ''' set field visibility for the stored entity; the stored values then overwrite its defaults,
    ''' including the licence and NEREZIDENT overrides.
    ''' </summary>
    Private Sub LoadZaglavlje()
        zagID = GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag)
        clZag = New classPlateZAG(zagID)
        With clZag
            rgEntiteti.EditValue = .P17PLZ_ENTITET
            ' Entity value 0 selects the True defaults and layout; any other value selects False.
            If rgEntiteti.EditValue = 0 Then ClearZaglavlje(True) Else ClearZaglavlje(False)
            lookupPLZ_MJESEC.EditValue = .P02PLZ_MJESEC
            txtPLZ_GODINA.EditValue = .P03PLZ_GODINA

            cePLZ_DIO.EditValue = .P04PLZ_DIO
            cePLZ_FOND.EditValue = .P05PLZ_FOND
            cePLZ_OSNOV.EditValue = .P06PLZ_OSNOV
            cePLZ_ZDRR_POSTO.EditValue = .P07PLZ_ZDRR_POSTO
            cePLZ_ZDRF_POSTO.EditValue = .P08PLZ_ZDRF_POSTO
            cePLZ_PIOR_POSTO.EditValue = .P09PLZ_PIOR_POSTO
            cePLZ_PIOF_POSTO.EditValue = .P10PLZ_PIOF_POSTO
            cePLZ_NEZR_POSTO.EditValue = .P11PLZ_NEZR_POSTO
            cePLZ_NEZF_POSTO.EditValue = .P12PLZ_NEZF_POSTO
            cePLZ_POREZ_POSTO.EditValue = .P13PLZ_POREZ_POSTO
            cePLZ_POREZN_POSTO.EditValue = .P14PLZ_POREZN_POSTO
            cePLZ_POREZV_POSTO.EditValue = .P15PLZ_POREZV_POSTO
            cePLZ_LICNI_ODBITAK.EditValue = .P16PLZ_LICNI_ODBITAK
            cePLZ_DJER_POSTO.EditValue = .P18LZ_DJER_POSTO

            cePLZ_INVAL_IZNOS.EditValue = .P29LZ_INVAL_IZNOS
            cePLZ_KOM_IZNOS.EditValue = .P30LZ_KOM_IZNOS
            cePLZ_KOM_IZNOS2.EditValue = .P31LZ_KOM_IZNOS
            cePLZ_DOBIT.EditValue = .P32LZ_DOBIT
            cePLZ_TURISTICKE.EditValue = .P33LZ_TURISTICKE
            cePLZ_SUME.EditValue = .P34LZ_SUME

            ' The stored date passes through MinDatumToNothing before display; the prompt in
            ' IzmjeniZaglavlje depends on the resulting text being blank.
            txtPLZ_DATUMISPLATE.EditValue = MinDatumToNothing(.P19PLZ_DATUMISPLATE)

            ' The stored payment type counts from 1 and the combo index from 0, so a stored 2
            ' selects index 1.
            cboVrstaIsplate.SelectedIndex = .P20PLZ_VrstaIsplate - 1

            ' Properties.Tag keeps a copy of each loaded value for these eight editors, separate
            ' from the EditValue the user changes.
            cePLZ_FOND.Properties.Tag = cePLZ_FOND.EditValue
            cePLZ_OSNOV.Properties.Tag = cePLZ_OSNOV.EditValue
            cePLZ_ZDRR_POSTO.Properties.Tag = cePLZ_ZDRR_POSTO.EditValue
            cePLZ_PIOR_POSTO.Properties.Tag = cePLZ_PIOR_POSTO.EditValue
            cePLZ_NEZR_POSTO.Properties.Tag = cePLZ_NEZR_POSTO.EditValue
            cePLZ_POREZ_POSTO.Properties.Tag = cePLZ_POREZ_POSTO.EditValue
            cePLZ_DJER_POSTO.Properties.Tag = cePLZ_DJER_POSTO.EditValue
            cePLZ_LICNI_ODBITAK.Properties.Tag = cePLZ_LICNI_ODBITAK.EditValue
        End With
        ' Disposed only after every value has been copied into the editors.
        clZag.Dispose()
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles txtObavezaDJE.GotFocus, txtObavezaInvalidi.GotFocus, txtObavezaKomore.GotFocus, txtObavezaKomore2.GotFocus,
            txtObavezaNEPOG.GotFocus, txtObavezaNETO.GotFocus, txtObavezaNEZ.GotFocus, txtObavezaOBUST.GotFocus,
            txtObavezaPIO.GotFocus, txtObavezaPOREZ.GotFocus, txtObavezaVODA.GotFocus, txtObavezaZDR.GotFocus,
            txtPLZ_GODINA.GotFocus, txtTrosakDJE.GotFocus, txtTrosakInvalidi.GotFocus, txtTrosakKomore.GotFocus,
            txtTrosakKomore2.GotFocus, txtTrosakNEPOG.GotFocus, txtTrosakNETO.GotFocus, txtTrosakNEZF.GotFocus,
            txtTrosakNEZR.GotFocus, txtTrosakPIOF.GotFocus, txtTrosakPIOR.GotFocus, txtTrosakPOREZ.GotFocus,
            txtTrosakVODA.GotFocus, txtTrosakZDRF.GotFocus, txtTrosakZDRR.GotFocus
        ' sender is typed Object, so SelectAll is bound at run time on whichever editor raised the
        ' event.
        sender.SelectAll()
    End Sub

    Private Sub txtKonta_LostFocus(sender As Object, e As EventArgs) _
        Handles txtObavezaDJE.LostFocus, txtObavezaInvalidi.LostFocus, txtObavezaKomore.LostFocus, txtObavezaKomore2.LostFocus,
            txtObavezaNEPOG.LostFocus, txtObavezaNETO.LostFocus, txtObavezaNEZ.LostFocus, txtObavezaOBUST.LostFocus,
            txtObavezaPIO.LostFocus, txtObavezaPOREZ.LostFocus, txtObavezaVODA.LostFocus, txtObavezaZDR.LostFocus,
            txtTrosakDJE.LostFocus, txtTrosakInvalidi.LostFocus, txtTrosakKomore.LostFocus, txtTrosakKomore2.LostFocus,
            txtTrosakNEPOG.LostFocus, txtTrosakNETO.LostFocus, txtTrosakNEZF.LostFocus, txtTrosakNEZR.LostFocus,
            txtTrosakPIOF.LostFocus, txtTrosakPIOR.LostFocus, txtTrosakPOREZ.LostFocus, txtTrosakVODA.LostFocus,
            txtTrosakZDRF.LostFocus, txtTrosakZDRR.LostFocus
        ' Every handled control is a TextEdit, so the direct cast holds.
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' An empty field clears any previous account-name tooltip and skips the lookup.
        If txt.Text = "" Then
            txt.ToolTip = String.Empty
            Exit Sub
        End If
        cKonto = New classKonta(txt.Text)
        ' An empty name means the account was not found, so the chart of accounts opens with the typed
        ' text; KontoCallback fills the field held in trenutniTXT.
        If cKonto.NazivKonta <> "" Then
            txt.ToolTip = cKonto.NazivKonta
        Else
            Dim f As New KontniPlanForm()
            trenutniTXT = txt
            f.SetKontaCallBack = AddressOf KontoCallback
            ' Text starting with "-" makes the chart open in name mode; anything else opens in
            ' code mode.
            If txt.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = txt.Text
            ' On any result other than OK, the text and tooltip are cleared, so an unresolved
            ' account is not left in the field. On OK, KontoCallback has already written the
            ' chosen code.
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txt.Text = ""
                txt.ToolTip = String.Empty
            End If
            f.Close()
        End If
        ' Reached from both branches, so the lookup object is disposed whether or not the chart
        ' was opened.
        cKonto.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the chosen code and name into the editor stored in trenutniTXT by the LostFocus
    ''' handler. naziv2 and tipKonta are not used.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        trenutniTXT.Text = konto
        trenutniTXT.ToolTip = naziv
    End Sub

    Private Sub gcObracuni_DoubleClick(sender As Object, e As EventArgs) Handles gcObracuni.DoubleClick
        IzmjeniZaglavlje()
    End Sub

    ''' <summary>
    ''' Enter opens header editing, the same as a double-click.
    ''' </summary>
    Private Sub GVObracuni_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVObracuni.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniZaglavlje()
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        IzmjeniStavku()
    End Sub

    ''' <summary>
    ''' Enter opens item editing, the same as a double-click on the item grid.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniStavku()
    End Sub

    Private Sub cm_print_Click(sender As Object, e As EventArgs) Handles cm_print.Click
        PRINTAJ()
    End Sub

    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        ' The invalid row handle is shaded red; data rows show their number.
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            ' Alpha 100 gives a translucent red fill over the default painting done just above.
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using
            ' Shrinking by one pixel keeps the red border inside the cell bounds.
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
        If e.RowHandle >= 0 Then
            ' Row handles start at 0, so handle 0 shows "1". Negative handles other than the
            ' invalid one keep their default text.
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    Private Sub GVObracuni_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVObracuni.FocusedRowChanged
        ' The items follow the focused payroll header.
        If GVObracuni.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVObracuni.GetRowCellValue(GVObracuni.FocusedRowHandle, colPLZ_IDzag))
        Else
            ' With no data row focused, the item grid is emptied rather than left showing the
            ' previous header's items.
            GCSta.DataSource = Nothing
        End If
    End Sub

    Private Sub btnotkaziImportXML_Click(sender As Object, e As EventArgs) Handles btnotkaziImportXML.Click
        ' Like the screen's other service panels, cancelling closes the panel.
        LockSERVISWindow(0)
    End Sub
End Class
