' Collects article lines for one document and sends them to a cloud web service, then previews a
' report for the saved document. The constructor's mode value picks one of two variants: 0 prices
' lines at NC and checks NC and MPC, while any other value prices at MPC and checks MPC only. The
' user picks a warehouse (loaded asynchronously), a partner and an article code, and validating a
' non-zero quantity adds or merges a row in the in-memory table dtSta that backs the grid. The
' warehouse choice sets _Konto and myVS, which article lookups, price recalculation and the saved
' document all read. Printaj copies and trims dtSta, saves it through Zaduge_Snimi, shows the
' report for the returned number and resets the form for the next document.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraReports.UI

Public Class ZadrugeForm
    ''' <summary>
    ''' Mode set only by the constructor: 0 gives the NC price column format, the 2137 title,
    ''' SifraKep prefix 6 and vrstaPrometa True; any other value gives the 2138 title, prefix 2 and
    ''' False.
    ''' </summary>
    Private myVrsta As Int16
    ''' <summary>
    ''' Article last resolved by txtSifra_Validating or ArtikalPuniCallBack; its prices are checked
    ''' in ceKolicina_Validated and copied by DodajStavku, which resets it to Nothing after each
    ''' add.
    ''' </summary>
    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Id of the selected warehouse; it stays 0 until LookUpSkladista changes, and every article
    ''' lookup is filtered by it.
    ''' </summary>
    Private _Konto As Int16
    ''' <summary>
    ''' Grid rows; created once in InicijalizacijaDTZaGrid, copied by Printaj for sending and
    ''' emptied after a successful save.
    ''' </summary>
    Private dtSta As DataTable
    Private clS As classRMSta
    ''' <summary>
    ''' Warehouse kind read from the cached warehouse row; used in PreracunFaktSta, CjenovnikForm
    ''' and the SifraKep code.
    ''' </summary>
    Private myVS As VrsteSkladista
    Private cPartner As classPartneri
    ''' <summary>
    ''' Code held when txtSifra gained focus; validation skips the article lookup when the text is
    ''' unchanged, so tabbing through does not reopen the search dialog.
    ''' </summary>
    Private myOLDSifra As String = ""
    ''' <summary>
    ''' DataDelegat carries the warehouse table from the worker thread to the UI thread;
    ''' ComboDelegat is the asynchronously invoked loader.
    ''' </summary>
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)
    Private Delegate Sub ComboDelegat()

    Private Sub ZadrugeForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
    End Sub

    ''' <summary>
    ''' Ctrl+P saves and prints just like the print button, but without the Sviraj sound.
    ''' </summary>
    Private Sub ZadrugeForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.P Then
            Printaj()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: captions first, then the warehouse load starts in the background, focus goes
    ''' to the warehouse lookup, and the grid gets its table last.
    ''' </summary>
    Private Sub ZadrugeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        lbnKupac.Text = String.Empty
        lbnSifra.Text = String.Empty
        ' Quantity is reset with gK decimals, the same precision the constructor gives the
        ' quantity column.
        ceKolicina.EditValue = FMDec(0, gK)
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Resursi()
        PopulateComboBoxova()
        LookUpSkladista.Focus()
        LookUpSkladista.Select()
        InicijalizacijaDTZaGrid()
    End Sub

    ''' <summary>
    ''' Formats are set after InitializeComponent, once the designer columns exist; in mode 1 the
    ''' price column keeps its designer format.
    ''' </summary>
    Public Sub New(ByVal _MyVrsta As Int16)
        InitializeComponent()
        myVrsta = _MyVrsta
        colKOLICINA.DisplayFormat.FormatString = "n" & gK
        If myVrsta = 0 Then
            colCIJENA.DisplayFormat.FormatString = "n" & gNC
        End If
    End Sub

    ''' <summary>
    ''' LR returns localized text by number; only the title suffix and the partner caption differ
    ''' between the two modes.
    ''' </summary>
    Private Sub Resursi()
        If myVrsta = 0 Then
            Me.Text = LR(2835, -1) & " - " & LR(2137, -1)
            lblKupac.Text = LR(497, -1) 'Kupac
        Else
            Me.Text = LR(2835, -1) & " - " & LR(2138, -1)
            lblKupac.Text = LR(495, -1) 'Dobavljac
        End If
        lblDatum.Text = LR(261, -1) 'Datum
        lblSkladiste.Text = LR(1040, -1) 'Skladiste
        lblNapomena.Text = LR(290, -1) 'Napomena

        lblSifra.Text = LR(181, -1) 'Sifra
        lblKolicina.Text = LR(929, -1)

        btnIzlaz.Text = LR(56, 0)
        btnPrintaj.Text = LR(160, 0)

        colRMS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(336, -1)
        colART_JM.Caption = LR(338, -1)
        colKOLICINA.Caption = LR(929, -1)
        colCIJENA.Caption = LR(922, -1)
        colIZNOS.Caption = LR(709, -1)
    End Sub

    ''' <summary>
    ''' Clears the entry and header fields but keeps the warehouse, the date and the grid rows;
    ''' Printaj empties dtSta itself.
    ''' </summary>
    Private Sub ClearSta()
        txtSifra.Text = String.Empty
        lbnSifra.Text = String.Empty
        ceKolicina.EditValue = FMDec(0, gK)

        txtKupacDobavljac.Text = String.Empty
        lbnKupac.Text = String.Empty
        txtNapomena.Text = String.Empty
    End Sub

    Private Sub PopulateComboBoxova()
        ' PopulateInicijalnoSviCombo runs on a thread-pool thread through BeginInvoke, so the
        ' warehouse list loads without blocking Load. The callback collects the result and reports
        ' a failure on the UI thread.
        Dim delegatTestComboBoxa As New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        delegatTestComboBoxa.BeginInvoke(AddressOf HandleCallBackComboi, delegatTestComboBoxa)
    End Sub
    Private Sub PopulateInicijalnoSviCombo()
        PopulateLookupSkladista()
    End Sub
    ''' <summary>
    ''' EndInvoke rethrows anything the worker threw; the message is marshalled to the UI thread
    ''' only while the handle exists and the form is not disposed, so closing the form during the
    ''' load does not raise a second error.
    ''' </summary>
    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Try
            DirectCast(rezult.AsyncState, ComboDelegat).EndInvoke(rezult)
        Catch ex As Exception
            If IsHandleCreated AndAlso Not IsDisposed Then Me.BeginInvoke(New Action(Sub() GlobalServiceMessage("ZadrugeForm-PopulateComboBoxova", ex.ToString)))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through Invoke; each call adds another SKL_NAZIV column, and Load
    ''' calls it once.
    ''' </summary>
    Private Sub DisplayDataDelegatComboSkladista(ByVal myDT As DataTable)
        LookUpSkladista.Properties.DataSource = myDT
        LookUpSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSkladista.Properties.DisplayMember = "SKL_NAZIV"
        Dim col As New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladista.Properties.Columns.Add(col)
        myDT.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on the thread-pool thread; Invoke blocks this thread until the UI thread has bound the
    ''' table.
    ''' </summary>
    Private Sub PopulateLookupSkladista()
        Dim myDT As DataTable = classSklad.PopulateLookupSklad(0, -1)
        Dim delegateDT As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        Me.Invoke(delegateDT, myDT)
    End Sub

    ''' <summary>
    ''' SelectAll is called late-bound on sender, so every handled control must expose that method.
    ''' </summary>
    Private Sub txtKontrole_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNapomena.GotFocus, deDatum.GotFocus, txtKupacDobavljac.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A non-empty entry is looked up as a partner code; if no name comes back, PartneriForm opens
    ''' pre-filled with the text (a leading "-" makes it search by name), and cancelling clears both
    ''' the code and the shown name.
    ''' </summary>
    Private Sub txtKupacDobavljac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKupacDobavljac.Validating
        Dim myTE As TextEdit = DirectCast(sender, TextEdit)

        If myTE.Text <> "" Then
            cPartner = New classPartneri(myTE.Text)
            If cPartner.Naziv <> "" Then
                lbnKupac.Text = cPartner.Naziv
            Else
                Dim myPartneriForm As New PartneriForm(1)
                If myTE.Text.StartsWith("-") Then
                    myPartneriForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                myPartneriForm.SetPartnerCallBack = AddressOf PartnerCallBack
                myPartneriForm.PosiljalacVrijednost = myTE.Text
                If myPartneriForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    myTE.Text = ""
                    lbnKupac.Text = ""
                End If
                myPartneriForm.Close()
                myPartneriForm.Dispose()
            End If
            cPartner.Dispose()
        Else
            lbnKupac.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Called by PartneriForm when a partner is picked; it writes the code and the name straight
    ''' into the fields.
    ''' </summary>
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
        txtKupacDobavljac.Text = PartnerSifra
        lbnKupac.Text = partnerNaziv
    End Sub

    Private Sub txtSifra_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.GotFocus
        myOLDSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A one-character prefix switches the caption to the search mode that validation will use: "/"
    ''' 340, "*" 339, "-" 1118. Longer text keeps the current caption, and empty text restores 181
    ''' and clears the article name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1)
                Case "*"
                    lblSifra.Text = LR(339, -1)
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    lblSifra.Text = LR(181, -1)
            End Select
        Else
            If txtSifra.Text.Length = 0 Then
                lblSifra.Text = LR(181, -1)
                lbnSifra.Text = String.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' An unchanged code does nothing; otherwise the article is looked up in warehouse _Konto, and
    ''' if no label name is found CjenovnikForm opens instead.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim myTE As TextEdit = DirectCast(sender, TextEdit)
        If myTE.Text <> "" Then
            If Not myOLDSifra = myTE.EditValue Then
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(myTE.Text, _Konto, True)
                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    Dim myCF As New CjenovnikForm
                    myCF.FilterSkladista = _Konto
                    myCF.VrstaSkladista = myVS
                    myCF.SifraAkoJeIma = myArtikalStruktura.Sifra
                    myCF.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
                    myCF.PosiljalacVrijednost = myTE.Text

                    ' The first character picks the search mode, e.g. "*385" searches by barcode
                    ' and "-abc" by name; the dialog's callback fills the field, so the method
                    ' exits after the dialog.
                    Select Case myTE.Text.Substring(0, 1)
                        Case "/"
                            myCF.VrstaPoziva = VrstaPozivaEnum.KatBr
                        Case "*"
                            myCF.VrstaPoziva = VrstaPozivaEnum.BarKod
                        Case "-"
                            myCF.VrstaPoziva = VrstaPozivaEnum.Naziv
                        Case Else
                            myCF.VrstaPoziva = VrstaPozivaEnum.Sifra
                    End Select

                    myCF.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
                    If myCF.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                        txtSifra.Text = String.Empty
                        lblSifra.Text = LR(181, -1)
                        lbnSifra.Text = String.Empty
                    End If
                    myCF.Close()
                    myCF.Dispose()
                    Exit Sub
                End If
                ' Articles whose Vrsta is "347" are refused: the code is blanked and the refusal
                ' text shown. Any other article has its typed text replaced by the canonical
                ' Sifra, e.g. a barcode becomes the article code.
                If myArtikalStruktura.Vrsta = "347" Then
                    lblSifra.Text = LR(181, -1)
                    myTE.EditValue = String.Empty
                    lbnSifra.Text = "Ne možete ovdje unositi usluge!"
                Else
                    lblSifra.Text = LR(181, -1)
                    myTE.EditValue = myArtikalStruktura.Sifra
                    lbnSifra.Text = myArtikalStruktura.NazivZaLablu
                End If
            End If
        Else
            lbnSifra.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The row picked in CjenovnikForm is re-read by code so that myArtikalStruktura carries
    ''' prices; only Sifra is used from the arguments, and the same "347" refusal applies.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Int16, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        If myArtikalStruktura.Vrsta = "347" Then
            lbnSifra.Text = "Ne možete ovdje unositi usluge!"
            txtSifra.Text = String.Empty
        Else
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        End If
    End Sub
    ''' <summary>
    ''' Rows.Find uses the primary key of the cached warehouse table; rows already in the grid are
    ''' not repriced when the warehouse changes.
    ''' </summary>
    Private Sub LookUpSkladista_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpSkladista.EditValueChanged
        _Konto = LookUpSkladista.EditValue
        myVS = classSklad.cacheSklad.Rows.Find(_Konto)("SKL_VRSTA_SKLADISTA")
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
        Sviraj("STAVKA")
    End Sub
    ''' <summary>
    ''' Saves the grid lines as one document and, only if the service reports no error, previews the
    ''' report and resets the form.
    ''' </summary>
    Private Sub Printaj()
        If GVSta.RowCount = 0 Then Exit Sub

        SetHourGlass(True)
        Dim dtzSta As New DataTable("Slanje")
        ' Copy gives a separate table, so removing columns leaves the grid intact; the sent table
        ' keeps RMS_SIFRA (as SIFRA), ART_NAZIV, KOLICINA (as KOL) and RMS_TARIFA.
        dtzSta = dtSta.Copy
        dtzSta.Columns.Remove("CIJENA")
        dtzSta.Columns.Remove("IZNOS")
        dtzSta.Columns.Remove("ART_JM")
        dtzSta.Columns.Remove("RMS_ID")

        dtzSta.Columns("RMS_SIFRA").ColumnName = "SIFRA"
        dtzSta.Columns("KOLICINA").ColumnName = "KOL"

        Dim dsRM As New DataSet("Set")
        dsRM.Tables.Add(dtzSta)

        Dim x As Integer = 0
        Dim sErr As String = ""
        Dim IsOKSnimljeno As Boolean = False
        Dim SifraKep As String
        Dim myVrstaPrometa As Boolean

        ' SifraKep joins the prefix digit to myVS, e.g. mode 0 with a warehouse kind of 3 gives
        ' "63" and mode 1 gives "23".
        If myVrsta = 0 Then
            SifraKep = 6 & myVS
            myVrstaPrometa = True
        Else
            SifraKep = 2 & myVS
            myVrstaPrometa = False
        End If

        ' Document total is the grid footer sum of IZNOS, passed through FMDec with 2 decimals.
        Dim IznosDok As Decimal = FMDec(CDec(colIZNOS.SummaryItem.SummaryValue.ToString), 2)

        '************************************************************************************************************888
        Dim myRM_WS As New CloudRMServisi.CloudRMServisiClient
        myRM_WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myRM_WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        myRM_WS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Try
            ' Returns the number the report is built from; sErr carries a service-side error
            ' message.
            x = myRM_WS.Zaduge_Snimi(gFirmaGUID,
                                CDate(deDatum.EditValue),
                                    IznosDok,
                                    LookUpSkladista.EditValue,
                                    SifraKep,
                                    myVS,
                                    txtKupacDobavljac.Text,
                                    txtNapomena.Text,
                                    myVrstaPrometa,
                                    dsRM,
                                    sErr)
            '****************************************** EXCEPTION ************************************************************************
            '*****************************************************************************************************************************
            If Not String.IsNullOrWhiteSpace(sErr) Then WarningMessage(sErr) : SetHourGlass(False) : Exit Sub
            '********************************************************************
            ' NE DIRAJ U OVOJ RUTINI OVE POSLJEDNJE TRI ZAPOVIJESTI
            '********************************************************************
            myRM_WS.Close()
            ' Set only after a clean Close; Finally aborts the channel on every other exit,
            ' including the early Exit Sub when sErr is filled.
            IsOKSnimljeno = True
        Catch ex As System.Net.WebException
            ' Network failures get the generic web-service message rather than the exception text.
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("ZadrugeForm-Printaj_Snimi", ex.ToString)
            SetHourGlass(False)
            Exit Sub
        Finally
            If Not IsOKSnimljeno Then myRM_WS.Abort()
        End Try
        '************************************************************************************************************888
        Dim IzlazRMF As New RMZadrugeReport(x, myVrstaPrometa)
        Dim printTool As ReportPrintTool = New ReportPrintTool(IzlazRMF, False)
        '******************************************
        printTool.ShowRibbonPreview()
        '******************************************
        ClearSta()
        pnlPrvi.Focus()
        txtKupacDobavljac.Focus()
        txtKupacDobavljac.Select()
        dtSta.Rows.Clear()
        btnPrintaj.Enabled = False
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' A line is added only with a non-zero quantity, an article code, a partner and a warehouse;
    ''' mode 0 also needs non-zero NC and MPC, and mode 1 needs non-zero MPC.
    ''' </summary>
    Private Sub ceKolicina_Validated(sender As Object, e As EventArgs) Handles ceKolicina.Validated
        If DirectCast(sender, CalcEdit).EditValue <> 0D AndAlso txtSifra.Text <> "" AndAlso txtKupacDobavljac.Text <> "" AndAlso LookUpSkladista.EditValue <> Nothing Then
            If myVrsta = 0 Then
                If myArtikalStruktura.NC = 0 OrElse myArtikalStruktura.MPC = 0 Then
                    WarningMessage("Artikal mora imati zadanu nabavnu i prodajnu cijenu!")
                    Exit Sub
                Else
                    DodajStavku()
                    txtSifra.Focus()
                    txtSifra.Select()
                End If
            Else
                If myArtikalStruktura.MPC = 0 Then
                    WarningMessage("Artikal mora imati zadanu prodajnu cijenu!")
                    Exit Sub
                Else
                    DodajStavku()
                    txtSifra.Focus()
                    txtSifra.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds one line for myArtikalStruktura or merges it into an existing row with the same code.
    ''' Values are computed by classRMSta.PreracunFaktSta from the quantity and prices: mode 0 uses
    ''' NC and P25, mode 1 uses MPC and P29.
    ''' </summary>
    Private Sub DodajStavku()
        Dim view As ColumnView = GCSta.FocusedView
        view.BeginUpdate()
        Dim findRowHandle As Integer = -1
        Dim findIDHandle As Integer
        Dim col As GridColumn = view.Columns("RMS_SIFRA")
        Try
            ' LocateByValue returns Int32.MinValue when no row has this code; then a new RMS_ID
            ' comes from NewInt, otherwise the found row's id is kept.
            findRowHandle = view.LocateByValue(findRowHandle, col, myArtikalStruktura.Sifra)
            If findRowHandle = Int32.MinValue Then
                findRowHandle = -1
                findIDHandle = NewInt()
            Else
                findIDHandle = view.GetRowCellValue(findRowHandle, colRMS_ID)
            End If
        Catch
        End Try
        view.EndUpdate()

        clS = New classRMSta

        With clS
            .P05_RMS_IZLAZ = CDec(ceKolicina.EditValue)
            .P09_RMS_NC = myArtikalStruktura.NC
            .F10_RMS_MARZAPOS = 0
            .P10_RMS_MARZA = 0
            .P11_RMS_VPC = myArtikalStruktura.VPC
            .P12_RMS_MPC = myArtikalStruktura.MPC
            .P13_RMS_POPUSTPOS = 0
            .P14_RMS_POPUSTV = 0
            .P18_RMS_POREZPOS = myArtikalStruktura.PorezPos
            .PreracunFaktSta("ceMPC", myVS, 0D, 0D)
        End With

        If findRowHandle = -1 Then
            Dim newRow As DataRow = DirectCast(GCSta.DataSource, DataTable).NewRow
            newRow("RMS_ID") = findIDHandle
            newRow("RMS_SIFRA") = myArtikalStruktura.Sifra
            newRow("ART_NAZIV") = myArtikalStruktura.Naziv
            newRow("ART_JM") = myArtikalStruktura.JM
            newRow("KOLICINA") = ceKolicina.EditValue
            If myVrsta = 0 Then
                newRow("CIJENA") = clS.P09_RMS_NC
                newRow("IZNOS") = clS.P25_RMS_IZLAZNV
            Else
                newRow("CIJENA") = clS.P12_RMS_MPC
                newRow("IZNOS") = clS.P29_RMS_IZLAZMPV
            End If
            DirectCast(GCSta.DataSource, DataTable).Rows.Add(newRow)
        Else
            ' Merging adds to quantity and amount but keeps the price, e.g. a row with 2 and 10.00
            ' plus 3 and 15.00 becomes 5 and 25.00.
            view.SetRowCellValue(findRowHandle, colKOLICINA, ceKolicina.EditValue + view.GetRowCellValue(findRowHandle, colKOLICINA))
            If myVrsta = 0 Then
                view.SetRowCellValue(findRowHandle, colIZNOS, clS.P25_RMS_IZLAZNV + view.GetRowCellValue(findRowHandle, colIZNOS))
            Else
                view.SetRowCellValue(findRowHandle, colIZNOS, clS.P29_RMS_IZLAZMPV + view.GetRowCellValue(findRowHandle, colIZNOS))
            End If
        End If
        clS.Dispose()
        ' AcceptChanges leaves every row marked unchanged; the data is sent only by Printaj.
        DirectCast(GCSta.DataSource, DataTable).AcceptChanges()
        GCSta.RefreshDataSource()

        txtSifra.Text = String.Empty
        lbnSifra.Text = String.Empty
        ceKolicina.EditValue = FMDec(0, gK)
        ' Clearing the article forces a new code lookup before the next quantity can add a line.
        myArtikalStruktura = Nothing

        ' Focus goes to the merged row, or to the last row for a new one.
        If findRowHandle <> -1 Then
            view.FocusedRowHandle = findRowHandle
            view.SelectRow(findRowHandle)
        Else
            view.FocusedRowHandle = view.RowCount - 1
            view.SelectRow(view.RowCount - 1)
        End If

        If DirectCast(GCSta.DataSource, DataTable).Rows.Count > 0 Then btnPrintaj.Enabled = True
    End Sub

    ''' <summary>
    ''' Column names must match those DodajStavku writes and those Printaj removes or renames.
    ''' </summary>
    Private Sub InicijalizacijaDTZaGrid()
        If dtSta Is Nothing Then
            dtSta = New DataTable("Stavke")
            dtSta.Columns.Add("RMS_ID", GetType(Integer))
            dtSta.Columns.Add("RMS_SIFRA", GetType(String))
            dtSta.Columns.Add("ART_NAZIV", GetType(String))
            dtSta.Columns.Add("ART_JM", GetType(String))
            dtSta.Columns.Add("KOLICINA", GetType(Decimal))
            dtSta.Columns.Add("CIJENA", GetType(Decimal))
            dtSta.Columns.Add("IZNOS", GetType(Decimal))
            dtSta.Columns.Add("RMS_TARIFA", GetType(String))
        End If
        GCSta.DataSource = dtSta
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub
    ''' <summary>
    ''' Deletes the selected grid rows after a confirmation; ShowYesNo records the answer in gYesNo.
    ''' </summary>
    Private Sub BrisiStavku()
        ' Focus on a special non-data row handle deletes nothing.
        If GVSta.FocusedRowHandle = Int32.MinValue Or GVSta.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim x As Integer = 0
        Dim YesNoMsg As String
        Dim brSelektovanih As Integer = 0

        Dim selectedRowHandles As Integer() = GVSta.GetSelectedRows()
        For Each rowHandle As Integer In selectedRowHandles
            x = CInt(rowHandle)
            brSelektovanih = brSelektovanih + 1
        Next

        ' A single row is confirmed by its code and name, several rows with the generic text 1469,
        ' and an empty selection ends the method.
        If brSelektovanih = 1 Then
            YesNoMsg = String.Format("{0} - {1}", GVSta.GetFocusedRowCellValue(colRMS_SIFRA), GVSta.GetFocusedRowCellValue(colART_NAZIV))
            ShowYesNo(LR(2362, -1), YesNoMsg, LR(21, -1), False) 'Brišete stavku? 
        ElseIf brSelektovanih > 1 Then
            YesNoMsg = LR(1469, -1)
            ShowYesNo(YesNoMsg, "", LR(21, -1), False) 'Brišete više stavki ?
        Else
            Exit Sub
        End If

        If gYesNo <> ENUM_YES_NO.NO Then
            selectedRowHandles = GVSta.GetSelectedRows()
            ' Handles are turned into DataRows before any removal, because deleting rows shifts
            ' the handles of the remaining ones.
            For Each red As DataRow In Array.ConvertAll(selectedRowHandles, Function(h As Integer) GVSta.GetDataRow(h))
                dtSta.Rows.Remove(red)
            Next

            GCSta.RefreshDataSource()

            txtSifra.Focus()
            txtSifra.Select()
        Else
            Exit Sub
        End If
    End Sub
End Class
