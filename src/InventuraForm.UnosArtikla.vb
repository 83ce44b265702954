' Handles one inventory line on the form: resolving an article code, filling its price, tax and
' margin fields, loading its book stock on a background thread, reloading the grids when the view
' selector changes, exporting and importing differences as CSV, and saving or deleting the user's
' layout settings. When the code field gains focus, OLDSifra records its value. Validating then
' resolves the text into myArtikalStruktura, opening the price list form or a duplicate prompt
' when needed. Validated uses OLDSifra, isNew and staId to decide whether to refill prices, start
' the stock lookup and recalculate the line.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Threading
Imports System.ComponentModel

Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes both grid layouts to their XML paths, then stores four settings under keys of the
    ''' form "UserID|FormName|SettingName". StartUp is always stored as 0,0, and SplitterPosition
    ''' uses only Value1.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)
        Dim myUserSettings As New classUserSettings(GetUser().UserID, MyBase.Name.ToString)
        myUserSettings.SettingName = "Size"
        myUserSettings.Value1 = MyBase.ClientSize.Width
        myUserSettings.Value2 = MyBase.ClientSize.Height
        GetUser().UserSettings.Save(myUserSettings, GetUser().UserID & "|" & MyBase.Name.ToString & "|" & "Size")
        myUserSettings = New classUserSettings(GetUser().UserID, MyBase.Name.ToString)
        myUserSettings.SettingName = "Location"
        myUserSettings.Value1 = MyBase.Location.X
        myUserSettings.Value2 = MyBase.Location.Y
        GetUser().UserSettings.Save(myUserSettings, GetUser().UserID & "|" & MyBase.Name.ToString & "|" & "Location")
        myUserSettings = New classUserSettings(GetUser().UserID, MyBase.Name.ToString)
        myUserSettings.SettingName = "StartUp"
        myUserSettings.Value1 = 0
        myUserSettings.Value2 = 0
        GetUser().UserSettings.Save(myUserSettings, GetUser().UserID & "|" & MyBase.Name.ToString & "|" & "StartUp")
        myUserSettings = New classUserSettings(GetUser().UserID, MyBase.Name.ToString)
        myUserSettings.SettingName = "SplitterPosition"
        myUserSettings.Value1 = SCC.SplitterPosition
        myUserSettings.Value2 = 0
        GetUser().UserSettings.Save(myUserSettings, GetUser().UserID & "|" & MyBase.Name.ToString & "|" & "SplitterPosition")
    End Sub
    ''' <summary>
    ''' Deletes only the two grid layout files, skipping any that are absent, and then closes the
    ''' form. The stored size, location and splitter settings are left in place.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXMLFaz) Then
            System.IO.File.Delete(putDoXMLFaz)
        End If
        If System.IO.File.Exists(putDoXMLFas) Then
            System.IO.File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the notes picker modally. Any note chosen there comes back through NapomenaCalledBack,
    ''' so several notes can be added in one session.
    ''' </summary>
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Dim tmpNp As New NapomeneForm
        tmpNp.SetNapomeneCallBack = AddressOf NapomenaCalledBack
        tmpNp.VrstaPoziva = VrstaPozivaEnum.Naziv
        tmpNp.ShowDialog(Me)
        tmpNp.Close()
        tmpNp.Dispose()
    End Sub
    ''' <summary>
    ''' Appends the chosen note instead of replacing the text. An existing "A" plus a chosen "B"
    ''' gives "A", a line break, then "B".
    ''' </summary>
    Private Sub NapomenaCalledBack(Napomena As String)
        If txtNapomena.Text = "" Then
            txtNapomena.Text = Napomena
        Else
            txtNapomena.Text = txtNapomena.Text & vbNewLine & Napomena
        End If
    End Sub
    ''' <summary>
    ''' sender is late-bound, so SelectAll is resolved at runtime. Every control wired to this
    ''' handler must expose SelectAll, or focusing it fails.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles _
        deDatum.GotFocus, txtBroj.GotFocus, txtNapomena.GotFocus, txtVPC.GotFocus, ceInvStanje.GotFocus, ceMPC.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Recalculates the line whenever any of the three value editors validates, so derived figures
    ''' stay in step with the edited value.
    ''' </summary>
    Private Sub ceInvStanje_Validating(sender As Object, e As CancelEventArgs) Handles txtVPC.Validating, ceInvStanje.Validating, ceMPC.Validating
        PreracunStavki()
    End Sub
    ''' <summary>
    ''' Only the first character decides the label, using the same prefixes that choose the search
    ''' mode in txtSifra_Validating. Longer text leaves the label unchanged. Clearing the field
    ''' resets the label and blanks the article name.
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
            lbnSifra.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Records the code held on entry so that Validating and Validated can tell whether the user
    ''' changed it.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        OLDSifra = txtSifra.Text
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Runs only after Validating accepts the value. A new line always reloads its prices. An
    ''' existing line reloads them only when the code differs from the one on entry. Stock lookup
    ''' and recalculation run only on a changed code.
    ''' </summary>
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        Dim txt As TextEdit = sender
        If txt.EditValue <> String.Empty Then
            If isNew Then
                PostaviStvariZaArtikal(txt.EditValue, True)
            Else
                PostaviStvariZaArtikal(txt.EditValue, OLDSifra <> txt.EditValue)
            End If
            If OLDSifra <> txt.EditValue Then
                PopulateStanjaSaldoArtiklaPoSkladistima(txt.EditValue)
                PreracunStavki()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works only when the text differs from the code on entry. GetArtikalNameEx resolves the text,
    ''' and an empty label name means there is no direct match, so the price list form opens.
    ''' Otherwise the item grid is searched for the same article before the code is accepted.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating
        Dim txt As TextEdit = sender

        If txt.Text <> "" Then
            If OLDSifra <> txt.EditValue Then
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txt.Text, _Konto, True)
                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    Dim tmpCJ As New CjenovnikForm
                    tmpCJ.FilterSkladista = _Konto
                    tmpCJ.VrstaSkladista = _vrstaSkladista
                    tmpCJ.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
                    tmpCJ.SifraAkoJeIma = myArtikalStruktura.Sifra
                    tmpCJ.PosiljalacVrijednost = txt.Text

                    ' The search mode follows the first character. For example, "*123" searches by
                    ' bar code, "/X" by catalogue number, "-X" by name, and plain "ABC" by code.
                    Select Case txt.Text.Substring(0, 1)
                        Case "/"
                            tmpCJ.VrstaPoziva = VrstaPozivaEnum.KatBr
                        Case "*"
                            tmpCJ.VrstaPoziva = VrstaPozivaEnum.BarKod
                        Case "-"
                            tmpCJ.VrstaPoziva = VrstaPozivaEnum.Naziv
                        Case Else
                            tmpCJ.VrstaPoziva = VrstaPozivaEnum.Sifra
                    End Select
                    tmpCJ.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
                    ' Any result other than OK clears the code and name and cancels validation, so
                    ' focus stays in the field. On OK the chosen article arrives through
                    ' ArtikalPuniCallBack.
                    If tmpCJ.ShowDialog <> DialogResult.OK Then
                        txtSifra.Text = String.Empty
                        lblSifra.Text = LR(181)
                        lbnSifra.Text = String.Empty
                        e.Cancel = True
                    End If
                    tmpCJ.Close()
                    tmpCJ.Dispose()
                Else
                    Dim GrilaJeJednaka As Boolean = False
                    Dim tmpStaId As Integer = 0
                    ' Updates on the focused view are suspended while RMS_SIFRA is searched. A
                    ' not-found result (Integer.MinValue) is turned into -1, and exceptions during
                    ' the search are swallowed.
                    Dim VC = CType(GCSta.FocusedView, ColumnView)
                    VC.BeginUpdate()
                    Dim tmpRow As Integer = -1
                    Dim SifraColumn As GridColumn = VC.Columns.Item("RMS_SIFRA")
                    Try
                        tmpRow = VC.LocateByValue(tmpRow, SifraColumn, myArtikalStruktura.Sifra)
                        If tmpRow = Integer.MinValue Then
                            tmpRow = -1
                        Else
                            tmpStaId = VC.GetRowCellValue(tmpRow, colRMS_ID)
                        End If
                    Catch ex As Exception

                    End Try
                    VC.EndUpdate()

                    ' A match counts as a duplicate on a new line. On an edited line it counts
                    ' only when the matched row has a different RMS id from staId, so finding the
                    ' line being edited raises no prompt.
                    If tmpRow <> -1 Then
                        If isNew Then
                            GrilaJeJednaka = True
                        Else
                            If staId <> tmpStaId Then GrilaJeJednaka = True
                        End If

                        If GrilaJeJednaka Then
                            ' Answering No clears the code and name and cancels validation.
                            ' Answering Yes lets the duplicate through.
                            ShowYesNo(LR(1502), LR(1503), LR(21))
                            If gYesNo = ENUM_YES_NO.NO Then
                                txt.EditValue = String.Empty
                                lbnSifra.Text = String.Empty
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Replaces the typed text, including any prefix, with the resolved Sifra and
                    ' shows its name.
                    lblSifra.Text = LR(181)
                    txt.EditValue = myArtikalStruktura.Sifra
                    lbnSifra.Text = myArtikalStruktura.NazivZaLablu
                End If
            End If
        Else
            lbnSifra.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Called by the price list form. After setting the code, it looks the article up again so
    ''' myArtikalStruktura and the label match the picked code rather than the name passed in.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Int16, NazivZaLablu As String, LokacijaOpis As String)
        lbnSifra.Text = NazivZaLablu
        Me.txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub

    ''' <summary>
    ''' Takes the user's company-wide Inventure right and lowers it to the warehouse's right from
    ''' the tree when that right is below 2. User right 3 with warehouse right 1 gives 1, while
    ''' warehouse right 2 leaves 3. A warehouse missing from the tree counts as 0, which caps the
    ''' right at 0.
    ''' </summary>
    Private Sub PostaviPravo(ByVal Skladiste As Int16)
        Dim nd = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim sia As Int16 = 0
        If Not nd Is Nothing Then sia = nd.GetValue(tlvVrstaPrava)

        trenutnoPravo = GetUser.UserRights.Item(gFirmaGUID).Inventure

        If sia < 2 Then
            If trenutnoPravo > sia Then trenutnoPravo = sia 'uzme se manja sia (3 je veca od 2, a tako ima i manjih)
        End If
    End Sub
    ''' <summary>
    ''' Reads the price list row for the code and the current warehouse. With no row, every value
    ''' stays zero or empty, including the tax code. The fields are filled only when bKompletIzmjene
    ''' is True, so unchanged edits keep the values already shown.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        Dim MID As String = String.Empty
        Dim M2 As String = String.Empty
        Dim GRID As Int32 = 0
        Dim RangID As String = String.Empty
        Dim NC As Decimal = 0
        Dim Tarifa As String = String.Empty
        Dim ZC As Decimal = 0
        Dim VPC As Decimal = 0
        Dim ZC_POSNO As Decimal = 0
        Dim Garancija As String = String.Empty
        Dim PID2 As String = String.Empty

        Dim dr As DataRow

        dr = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)
        If Not dr Is Nothing Then
            NullToNula(dr.Item("ART_TROSARINA"))
            GRID = Convert.ToInt32(NullToNula(dr.Item("ART_GRUPA")))
            PID2 = NullToPrazno(dr.Item("ART_PROIZVID"))
            Garancija = NullToPrazno(dr.Item("ART_GARANCIJA"))
            M2 = NullToPrazno(dr.Item("ART_NAZIV2"))
            MID = NullToPrazno(dr.Item("ART_MARKA"))
            RangID = NullToPrazno(dr.Item("ART_RANG"))
            ' A null tax code becomes "E".
            Tarifa = NullToNesto(dr.Item("ART_TARIFA"), "E")
            NC = dr.Item("SKC_NC")
            ZC = dr.Item("SKC_CIJENABEZ")
            VPC = dr.Item("SKC_CIJENASA")
            ZC_POSNO = NullToNula(dr.Item("TAR_POSTO"))
        End If
        dr = Nothing

        If bKompletIzmjene Then
            ' ceMPC receives SKC_CIJENASA and txtVPC receives SKC_CIJENABEZ, so the margin is
            ' SKC_CIJENABEZ minus SKC_NC.
            ceMPC.EditValue = FormatNumber(VPC, 2)
            txtNC.Text = FormatNumber(NC, gNC)
            txtTarifa.Text = Tarifa
            txtPorezPos.Text = FormatNumber(ZC_POSNO, 2)
            txtVPC.Text = FormatNumber(ZC, gZ)
            txtMarza.Text = FormatNumber(ZC - NC, gZ)

            ' For a retail warehouse without SkladVPC, tax is extracted from the gross price, so
            ' 117 at 17 gives 117*17/117 = 17. Otherwise tax is added to the net price, so 100 at
            ' 17 gives 17. Tag keeps ten decimals and the text shows two.
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And SkladVPC = 0 Then
                txtPorez.Tag = FormatNumber((CDec(ceMPC.EditValue) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 10)
            Else
                txtPorez.Tag = FormatNumber((CDec(txtVPC.Text) * CDec(txtPorezPos.Text)) / 100, 10)
            End If
            txtPorez.Text = FormatNumber(txtPorez.Tag, 2)

            ' The margin percentage is taken on the purchase price: NC 80 and margin 20 give 25. A
            ' zero NC shows 100, which avoids dividing by zero.
            If NC <> 0 Then
                txtMarzaPos.Text = FormatNumber(CDec(txtMarza.Text) / NC * 100, gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does nothing when offline. For an article whose Vrsta is "347", the stock is set to zero and
    ''' no query runs. DoEvents lets the progress indicator paint before the lookup starts on a
    ''' background thread, which will not keep the process alive on exit.
    ''' </summary>
    Private Sub PopulateStanjaSaldoArtiklaPoSkladistima(ByVal ZaSifru As String)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If myArtikalStruktura.Vrsta = "347" Then
                txtKnjigStanje.Text = FMDec(0, gK)
                Exit Sub
            End If
            ProgressStanja.Visible = True
            Application.DoEvents()

            Dim isp As New classRMSta(Me, "StanjaPoSkladistima", MyBase.Name)
            isp.P01_RMS_ID = staId
            isp.P03_RMS_SIFRA = ZaSifru
            ' The stock date is taken from the focused header's document date.
            isp.P40_RMS_DATUM_VRIJEME = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)

            stanjeArtiklaThread = New Thread(AddressOf isp.PopulateStanjaSaldoArtiklaPoSkladistima)
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "StanjeArtikla"
            stanjeArtiklaThread.Start()
        End If
    End Sub
    ''' <summary>
    ''' Zeroes all three fields first, so a failed or empty result never leaves the previous
    ''' article's figures behind. A non-empty msg means failure. Otherwise only the first row is
    ''' used. The method updates controls directly, so it must run on the UI thread.
    ''' </summary>
    Friend Sub PopulateSaldoStanjaArtiklaCallBack(ByVal xDT As DataTable, ByVal msg As String)
        txtKnjigStanje.Text = FormatNumber(0, gK)
        txtKnjigSaldo.Text = FormatNumber(0, 2)
        If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And SkladVPC = 0 Then
            txtKnjigCijena.Text = FormatNumber(0, 2)
        Else
            txtKnjigCijena.Text = FormatNumber(0, gNC)
        End If
        If Not String.IsNullOrEmpty(msg) Then
            ProgressStanja.Visible = False
            WarningMessage(msg)
            Exit Sub
        Else
            For Each dr As DataRow In xDT.Rows
                txtKnjigStanje.Text = FormatNumber(dr.Item("STANJE"), gK)
                txtKnjigSaldo.Text = FormatNumber(dr.Item("SALDO"), 2)
                ' The price uses two decimals for a retail warehouse without SkladVPC, and gNC
                ' decimals otherwise, matching how prices are shown elsewhere.
                If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And SkladVPC = 0 Then
                    txtKnjigCijena.Text = FormatNumber(dr.Item("CIJENA"), 2)
                Else
                    txtKnjigCijena.Text = FormatNumber(dr.Item("CIJENA"), gNC)
                End If
                Exit For
            Next
        End If
        ProgressStanja.Visible = False
    End Sub
    ''' <summary>
    ''' isLoading blocks re-entry while the grids reload. "Dnevnik" sets myPRIKAZ to 0 with the
    ''' default background. Any other value sets 1 and tints the tree. With no header rows the item
    ''' grid is emptied and the buttons refreshed.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Exit Sub
        isLoading = True

        If cboGodina.EditValue = "Dnevnik" Then
            TLV.Appearance.Empty.BackColor = _DefBGColor
            TLV.Appearance.Row.BackColor = _DefBGColor
            myPRIKAZ = 0
        Else
            TLV.Appearance.Empty.BackColor = Color.LemonChiffon
            TLV.Appearance.Row.BackColor = Color.LemonChiffon
            myPRIKAZ = 1
        End If
        PopulateGridZaglavlja()
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If
        isLoading = False
    End Sub

    Private Sub btnExportRazlikeCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportRazlikeCSV.ItemClick
        ' Exits when no real header row is focused, including on the auto-filter row, or when
        ' there are no items.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        ' The date parts are not padded, so day 5 of month 3 gives "5_3_" followed by the year.
        Dim DTE(4) As String
        DTE(0) = DateAndTime.Day(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)).ToString 'izmjena to_string
        DTE(1) = "_"
        DTE(2) = Month(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)).ToString 'izmjena to_string
        DTE(3) = "_"
        DTE(4) = Year(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)).ToString 'izmjena to_string
        Dim DAT As String = DTE(0) & DTE(1) & DTE(2) & DTE(3) & DTE(4)
        Dim DT As DataTable = New DataTable
        DT = CType(GVSta.DataSource, DataView).ToTable().Copy
        ' Removing columns from the last index down keeps the remaining indexes valid. Only
        ' RMS_SIFRA, RMS_SERBR and RMS_GARANCIJA survive.
        For i As Integer = DT.Columns.Count - 1 To 0 Step -1
            If DT.Columns(i).ColumnName = "RMS_SIFRA" Or DT.Columns(i).ColumnName = "RMS_SERBR" Or DT.Columns(i).ColumnName = "RMS_GARANCIJA" Then Continue For
            DT.Columns.RemoveAt(i)
        Next
        DT.AcceptChanges()
        ' RMS_SERBR is overwritten with RMS_GARANCIJA minus RMS_SERBR, so values 12 and 10 give 2.
        ' It is then renamed RAZLIKA once RMS_GARANCIJA is dropped.
        For i As Integer = 0 To DT.Rows.Count - 1 Step 1
            DT.Rows(i).Item("RMS_SERBR") = FMDec(CDec(DT.Rows(i).Item("RMS_GARANCIJA")) - CDec(DT.Rows(i).Item("RMS_SERBR")), gK)
        Next
        DT.Columns.Remove("RMS_GARANCIJA")
        DT.AcceptChanges()
        DT.Columns("RMS_SIFRA").ColumnName = "SIFRA"
        DT.Columns("RMS_SERBR").ColumnName = "RAZLIKA"
        Export_DT_CSV(DT, "InvRazlike_Skl_" & _Konto & "_na_" & DAT)
    End Sub
    ''' <summary>
    ''' Uses the same header focus check as the export. The import runs only when a CSV file is
    ''' confirmed in the dialog.
    ''' </summary>
    Private Sub btnImportRazlikeCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportRazlikeCSV.ItemClick
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        OFD.Multiselect = False
        OFD.Title = "Import Inventurne Razlike"
        OFD.FilterIndex = 0
        OFD.DefaultExt = "csv"
        OFD.Filter = "CSV Files (*.csv)|*.csv"
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ImportCSV(OFD.FileName)
        Else
            Exit Sub
        End If
    End Sub
End Class
