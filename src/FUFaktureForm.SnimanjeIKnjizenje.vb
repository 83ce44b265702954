' Saves an invoice line, reconciles the item grid after a save, switches the form between its
' browse, header and item modes, clears editors, prints and posts invoices. SnimiStavku validates
' the item editors and copies them into clSta. Online, it hands clSta to a background save thread.
' Offline, it writes the row into the offline cache and syncs. SnimiStaEnd reconciles a save
' result in the grid by the line's old ID. Printaj builds a SQL sort string through KreirajSort
' and opens a non-modal print form whose callback reaches PostaviBF, while Knjizi opens the
' posting dialog modally for the focused header.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modMain
Imports Microsoft.VisualBasic.ApplicationServices
Imports LineWin.Forms.Magacin
Imports DevExpress.XtraBars
Imports LineWin.modConstants
Imports LineWin.classMagacin
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors

Partial Public Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Features"
    ''' <summary>
    ''' Starts as True and returns False only when validation fails, so True means the save was
    ''' started or cached, not that an online save finished.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        SnimiStavku = True

        'Abort Return Value
        Dim message As String = ""
        Dim controlToFocus As Control = Nothing

        'Validacija
        Dim problemStringBuilder As New System.Text.StringBuilder
        ' All validation messages collect in one builder so the user sees every problem at once.
        If txtSifra.Text = String.Empty Then
            problemStringBuilder.AppendLine(LR(176))
            problemStringBuilder.AppendLine(" - " + lblSifra.Text)
            controlToFocus = Me.txtSifra
        End If
        ' The LR(176) heading is added only if nothing was added yet, so an empty code plus zero
        ' quantity gives one heading followed by both field lines.
        If ceKolicina.EditValue = 0 Then
            If problemStringBuilder.Length = 0 Then
                problemStringBuilder.AppendLine(LR(176))
                controlToFocus = Me.ceKolicina
            End If
            problemStringBuilder.AppendLine(" - " + lblKolicina.Text)
        End If


        ' Checks the looked-up name label rather than the typed code, so a code that found no
        ' article is rejected; focus is moved back to the code field.
        If String.IsNullOrWhiteSpace(lbnSifra.Text) Then
            problemStringBuilder.AppendLine(LR(177))
            problemStringBuilder.AppendLine(" - " + lblSifra.Text)
            controlToFocus = Me.txtSifra
        End If

        'Abort Validation
        message = problemStringBuilder.ToString
        ' controlToFocus is set whenever the builder is non-empty, because every branch that
        ' appends either sets it or follows a branch that did.
        If Not String.IsNullOrWhiteSpace(message) Then
            WarningMessage(message + vbNewLine + LR(352))
            controlToFocus.Focus()
            Return False
        End If

        'Set Row Values
        With clSta
            ' staID is reused for edits; for new lines it is the ID later passed to the save
            ' thread as oldID.
            .P01_RMS_ID = staID 'autoincrement
            .P02_RMZ_ID = zagID 'autoincrement
            .P03_RMS_SIFRA = txtSifra.Text
            .P04_RMS_ULAZ = 0
            .P05_RMS_IZLAZ = ceKolicina.EditValue
            .P06_RMS_UNESENIBARKOD = ""
            .P07_RMS_FC = 0
            .P08_RMS_ZAVISNI_NIV = 0
            .P09_RMS_NC = 0
            .P11_RMS_VPC = ceVPC.EditValue
            .P12_RMS_MPC = ceMPC.EditValue
            .P13_RMS_POPUSTPOS = cePopustPos.EditValue
            ' FormatNumber rounds to two decimals as text, e.g. 3.456 becomes 3.46, before
            ' assignment to the property.
            .P14_RMS_POPUSTV = FormatNumber(CDec(cePopust.EditValue), 2)
            .P15_RMS_POPUSTRACUNICA = cePopustPos.EditValue
            .P16_RMS_POPUSTOPIS = "Osnovni"
            .P17_RMS_TARIFA = LookUpTarifa.EditValue
            .P18_RMS_POREZPOS = txtPorezPos.Text
            .P19_RMS_POREZ = txtPorez.Tag
            .P20_RMS_ULAZNV = 0
            .P21_RMS_ULAZMARZAV = 0
            .P22_RMS_ULAZVPV = 0
            .P23_RMS_ULAZPOREZV = 0
            .P24_RMS_ULAZMPV = 0
            .P25_RMS_IZLAZNV = 0
            ' Both the margin and wholesale output values take the pre-tax amount. P10_RMS_MARZA
            ' is later set to that value divided by quantity, e.g. 100.00 / 4 = 25, and validation
            ' has already excluded a zero quantity.
            .P26_RMS_IZLAZMARZAV = FormatNumber(CDec(ceIznosBez.EditValue), 2)
            .P27_RMS_IZLAZVPV = FormatNumber(CDec(ceIznosBez.EditValue), 2)
            ' The tax amount is read from the editor's accessible description, while P19 takes the
            ' editor's Tag, not its displayed text.
            .P28_RMS_IZLAZPOREZV = FormatNumber(CDec(txtPorez.Properties.AccessibleDescription), 2)
            .P29_RMS_IZLAZMPV = FormatNumber(ceIznos.EditValue, 2)
            .P30_RMS_SERBR = ""
            .P31_RMS_GARANCIJA = ""
            .P32_RMS_ROK = ""
            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P34_RMS_POS_PRINTORDER = 0
            .P35_RMS_POS_UDIOZAVODA = 0
            .P36_RMS_POS_DOKTOR = ""
            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New System.Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            ' Marza/Rabat       
            .P10_RMS_MARZA = FormatNumber(.P27_RMS_IZLAZVPV / .P05_RMS_IZLAZ, 8)

            ''StringColumn Fields
            cArtikal = New classArtikal(txtSifra.Text)
            ' Article descriptive fields are copied from a classArtikal loaded by code, which is
            ' disposed as soon as they are read.
            .F03_ART_PROIZVID = cArtikal.ProizvId
            .F03_AGP_NAZIV = cArtikal.GrupaNaziv
            .F03_ART_JM = cArtikal.JM
            .F03_ART_KATBR = cArtikal.KatBr
            .F03_ART_NAZIV = cArtikal.Naziv
            .F03_ART_PAKOVANJE = cArtikal.Pakovanje
            .F03_ART_POS_PLUKASE = cArtikal.PLU_Kase
            cArtikal.Dispose()

        End With

        ' Only the online path saves asynchronously; the offline path changes the local cache
        ' synchronously.
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' oldID carries the current line ID, so SnimiStaEnd can find the provisional grid row
            ' and replace it with the ID that is returned.
            Dim snimiStaObj As New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)

            snimiStaObj.iTip = 0

            snimiStaObj.pomocniDS = Nothing

            snimiStaObj.oldID = staID

            ' IsBackground lets the application exit without waiting for a save that is still
            ' running.
            SnimiZagThread = New System.Threading.Thread(AddressOf snimiStaObj.SnimiSta)
            SnimiZagThread.Name = "SnimiRMSta"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else

            ' New lines are appended as fresh rows. Edits locate the existing row by primary key
            ' with Rows.Find, which needs the cached table to have a primary key and staID to
            ' match it.
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staID))
            End If

            ' Offline changes are written out through XML_Sync under the "RM" key after each line
            ' is saved.
            XML_Sync("RM")

        End If

        ' Resets the wait cursor here, on the UI thread, even though an online save may still be
        ' running.
        Windows.Forms.Cursor.Current = Cursors.Default

    End Function

    ''' <summary>
    ''' On error the provisional row is deleted. On success its ID is replaced in the data table and
    ''' in both views.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)

        'Locate Row to Update By OldID
        Dim indexRowStaOldID As Integer
        ' LocateByValue yields a negative handle, such as Integer.MinValue, when no row has OldID,
        ' so both branches below skip grid changes in that case.
        indexRowStaOldID = Me.GVSta.LocateByValue(0, colRMS_ID, OldID)

        If Not String.IsNullOrWhiteSpace(sMessage) Then

            'Error
            If indexRowStaOldID <> Integer.MinValue AndAlso indexRowStaOldID >= 0 Then
                Me.GVSta.DeleteRow(indexRowStaOldID)
            End If

            ' A numeric message is treated as a resource index and shown through LR; any other
            ' text is shown as is with a prefix.
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " + sMessage)
            End If

        Else

            'SuccessFull
            If indexRowStaOldID <> Integer.MinValue AndAlso indexRowStaOldID >= 0 Then
                ' The view row handle is turned into a data source index so the underlying dtSta
                ' row is updated, not just the displayed cell.
                Dim ds As Integer = Me.GVSta.GetDataSourceRowIndex(indexRowStaOldID)

                'Update Datasource and current row
                Me.dtSta.Rows(ds)("RMS_ID") = newID
                Me.GVSta.SetRowCellValue(indexRowStaOldID, colRMS_ID, newID)
                ' GVSta2 is written at the handle located in GVSta.
                Me.GVSta2.SetRowCellValue(indexRowStaOldID, colSTAID2, newID)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Mode 0 unlocks the document list, mode 1 shows the header panel and mode 2 shows the item
    ''' panel. Each mode also sets CancelButton, so Escape triggers the matching cancel or exit
    ''' button.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        Select Case iNacin
            Case Is = 0
                'UnLock
                If Me.myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' The title depends on document type: LR(1490) for wholesale invoices and
                    ' LR(1492) otherwise.
                    Me.Text = LR(1490)
                Else
                    Me.Text = LR(1492)
                End If

                'Hide Subordinate Panels
                Me.pnlZag.Visible = False
                Me.pnlSta.Visible = False

                'Activate Document
                Me.SCC.Enabled = True

                'ButtonX.Cancel
                Me.CancelButton = btnIzlaz

            Case Is = 1
                'Lock Row
                Me.SCC.Enabled = False
                Me.pnlZag.BringToFront()
                Me.pnlZag.Visible = True

                'ButtonX.Cancel
                Me.CancelButton = btnOtkaziZag

            Case Is = 2
                'Lock Document       
                If Me.myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' Appends the focused document number and customer, e.g. a title followed by "
                    ' (125 - Customer)".
                    Me.Text = LR(1490) + " (" & Me.GVZag.GetFocusedRowCellValue(colDOK) & " - " & Me.GVZag.GetFocusedRowCellValue(colKUPAC) & ")"
                Else
                    Me.Text = LR(1492) + " (" & Me.GVZag.GetFocusedRowCellValue(colDOK) & " - " & Me.GVZag.GetFocusedRowCellValue(colKUPAC) & ")"
                End If

                'Lock Document
                Me.SCC.Enabled = False
                Me.pnlSta.BringToFront()
                Me.pnlSta.Visible = True

                'ButtonX.Cancel
                Me.CancelButton = btnOtkaziSta

        End Select
    End Sub

    ''' <summary>
    ''' Resets header editors to defaults: domestic currency from GetFirma, normal invoice type,
    ''' price type index 1, and the per-document fields that hold the period, contract, order and
    ''' accompanying document.
    ''' </summary>
    Private Sub ClearZaglavlje()
        Me.txtBroj.Text = String.Empty
        Me.deDatum.EditValue = Nothing
        Me.txtKupac.Text = String.Empty
        Me.lbnKupac.Text = String.Empty
        Me.txtKontoPar.Text = String.Empty
        Me.lbnKontoPar.Text = String.Empty
        Me.txtObrJed.Text = String.Empty
        Me.lbnObrJed.Text = String.Empty
        Me.txtDpoDani.Text = String.Empty
        Me.deDPO.EditValue = Nothing
        Me.LookUpValuta.EditValue = GetFirma.DomVal
        Me.ComboVrstaFakture.SelectedIndex = VrsteFaktureIndex.NormalnaFaktura
        Me.txtBF.Text = String.Empty
        Me.txtBFStornoDokumenta.Text = String.Empty
        Me.txtNapomena.Text = String.Empty
        Me.lblUpozorenje.Text = String.Empty
        Me.lblPoslovnePolitike.Text = String.Empty
        Me.GCNacinPlacanja.DataSource = Nothing

        ' Selects price type index 1 as the default.
        Me.rgVrstaCijena.SelectedIndex = 1

        ceStatVrijednostIzvoza.EditValue = FMDec(0, 2)

        myRealGodina = 0
        myRealMjesec = 0
        myRealUgovorID = 0
        myNarudzba = ""
        myDokPrateci = ""
    End Sub

    ''' <summary>
    ''' Each amount editor is zeroed with its own precision: quantity with myGK decimals, prices
    ''' with gZ, tax with gZ + 1, and totals with 2.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.EditValue = String.Empty
        lbnSifra.Text = String.Empty

        ceKolicina.EditValue = FMDec(0, myGK)
        lblInfoFaktura.Text = String.Empty

        ceVPC.EditValue = FMDec(0, gZ)
        ceVPCPopust.EditValue = FMDec(0, gZ)

        LookUpTarifa.EditValue = Nothing

        ' The tax rate text defaults to "17".
        txtPorezPos.EditValue = "17"

        txtPorez.EditValue = FMDec(0, gZ + 1)

        ceMPC.EditValue = FMDec(0, 2)
        ceMPCPopust.EditValue = FMDec(0, 2)
        cePopustPos.EditValue = FMDec(0, 2)
        cePopust.EditValue = FMDec(0, gZ)

        'STVAR SIGRNO
        ceIznos.EditValue = FMDec(0, 2)

        'STVAR SIGRNO
        ceIznosBez.EditValue = FMDec(0, 2)

        txtDodatniOpis.EditValue = String.Empty
    End Sub

    ''' <summary>
    ''' Maps each grid sort column to a qualified table column. For example, ART_NAZIV descending
    ''' then RMS_IZLAZ ascending gives "dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_IZLAZ ASC",
    ''' and unknown or empty columns become RMS_ID ASC.
    ''' </summary>
    Private Sub Printaj()
        If btnPrint.Enabled Then
            Dim FazID As Integer = 0
            FazID = CType(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colID).ToString, Integer)

            Dim sSort As String = ""
            Dim sort As String = ""
            Dim smjer As String = ""
            If Me.GVSta.SortedColumns.Count > 0 Then
                For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                    sort = GVSta.SortedColumns(i).FieldName
                    Dim _placement As DevExpress.Data.ColumnSortOrder = GVSta.SortedColumns(i).SortOrder
                    smjer = _placement.ToString
                    ' Any sort order other than Ascending is written as DESC.
                    If smjer = "Ascending" Then
                        smjer = "ASC"
                    Else
                        smjer = "DESC"
                    End If

                    Select Case sort
                        Case ""
                            KreirajSort("dbo.tblRMSta.RMS_ID ASC", sSort)
                        Case "RMS_SIFRA"
                            KreirajSort("dbo.tblArtikli.ART_SIFRA " + smjer, sSort)
                        Case "ART_KATBR"
                            KreirajSort("dbo.tblArtikli.ART_KATBR " + smjer, sSort)
                        Case "ART_NAZIV"
                            KreirajSort("dbo.tblArtikli.ART_NAZIV " + smjer, sSort)
                        Case "ART_JM"
                            KreirajSort("dbo.tblArtikli.ART_JM " + smjer, sSort)
                        Case "ART_GRUPA"
                            KreirajSort("dbo.tblArtikli.ART_GRUPA " + smjer, sSort)
                        Case "AGP_NAZIV"
                            KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " + smjer, sSort)
                        Case "RMS_IZLAZ"
                            KreirajSort("dbo.tblRMSta.RMS_IZLAZ " + smjer, sSort)
                        Case "RMS_NC"
                            KreirajSort("dbo.tblRMSta.RMS_NC " + smjer, sSort)
                        Case "RMS_MARZA"
                            KreirajSort("dbo.tblRMSta.RMS_MARZA " + smjer, sSort)
                        Case "RMS_VPC"
                            KreirajSort("dbo.tblRMSta.RMS_VPC " + smjer, sSort)
                        Case "RMS_MPC"
                            KreirajSort("dbo.tblRMSta.RMS_MPC " + smjer, sSort)
                        Case "RMS_POPUSTPOS"
                            KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " + smjer, sSort)
                        Case "RMS_POPUSTV"
                            KreirajSort("dbo.tblRMSta.RMS_POPUSTV " + smjer, sSort)
                        Case "RMS_IZLAZVPV"
                            KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " + smjer, sSort)
                        Case "RMS_IZLAZMPV"
                            KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " + smjer, sSort)
                        Case "ART_ZAMJENSKI"
                            KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " + smjer, sSort)
                        Case "ART_PROIZVID"
                            KreirajSort("dbo.tblArtikli.ART_PROIZVID " + smjer, sSort)
                        Case Else
                            KreirajSort("dbo.tblRMSta.RMS_ID ASC", sSort)
                    End Select
                Next
            Else
                ' With no grid sorting, the lines print in RMS_ID order.
                sSort = "dbo.tblRMSta.RMS_ID ASC"
            End If

            Dim myForm As New FakturePrintForm
            myForm.myFazID = FazID
            myForm.mySklad = 1
            myForm.MySortBy = sSort
            ' Payment method data for the invoice is loaded directly by header ID before the form
            ' opens.
            myForm.myDTNP = classRMZag.Faktura_NP_Direkt(FazID)

            ' A delivery status of 0 prints from retail storage and any other value from wholesale
            ' storage.
            If Me.GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_STATUS) = 0 Then
                myForm.myVS = VrsteSkladista.MaloprodajnoSkladiste
            Else
                myForm.myVS = VrsteSkladista.VeleprodajnoSkladiste
            End If

            myForm.myVD = myVrstaDokumenta
            myForm.myIsFaktureUsluga = True
            myForm.myPodVD = Me.GVZag.GetFocusedRowCellValue(colPODVD)
            myForm.myBrojRacuna = Me.GVZag.GetFocusedRowCellValue(colDOK)
            myForm.myBF = Me.GVZag.GetFocusedRowCellValue(colBF)
            myForm.myRF = Me.GVZag.GetFocusedRowCellValue(colRF)
            myForm.myPartner = Me.GVZag.GetFocusedRowCellValue(colKUPACID)
            ' The print form receives the grid's current data source for the lines, so it prints
            ' what is loaded in GCSta.
            myForm.myDTStavke = Me.GCSta.DataSource
            Dim printZagID As Object = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colID)
            myForm.SetBFCallback = New SetNapomeneDelegat(Sub(BF As String) PostaviBF(printZagID, BF))

            myForm.Owner = Me
            ' The print form is not modal, so the header focus can change while it is open.
            ' The BF value is written to the row of the printed invoice, found by its ID.
            myForm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Appends a sort clause, adding a comma separator only when xSort already has content.
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort += "," + xOvajSort
        End If
    End Sub
    ''' <summary>
    ''' Looks up the header row by ID at call time; if the invoice is no longer in the grid, the
    ''' handle is negative and nothing is written.
    ''' </summary>
    Private Sub PostaviBF(ByVal zagIDValue As Object, ByVal BF As String)
        Dim rowHandle As Integer = GVZag.LocateByValue(0, colID, zagIDValue)
        If rowHandle >= 0 Then
            GVZag.SetRowCellValue(rowHandle, colBF, BF)
        End If
    End Sub

    Private Sub Popis()
    End Sub

    Private Sub Knjizi()
        ' Posting needs the online database, so offline mode stops here with a warning.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746))
            Exit Sub
        End If

        ' Requires at least one header row, a valid focused handle and an enabled posting button.
        If GVZag.RowCount <> 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue AndAlso btnKnjizi.Enabled Then
            Dim listaKnjizi As New List(Of String)
            ' Posting takes an array of IDs; here it holds only the focused invoice.
            listaKnjizi.Add(GVZag.GetFocusedRowCellValue(colID))

            Using myForm As New KnjizenjeGKForm
                myForm.myPosiljalac = 21
                myForm.mySkladiste = 1
                myForm.isFaktureUsluga = True
                myForm.nizKnjizi = listaKnjizi.ToArray
                ' The posting year is proposed from the year of the document date.
                myForm.PrijedlogGodine = Year(GVZag.GetFocusedRowCellValue(colDATDOK))
                ' RepopulateNakonKnjizenja is called back by the posting form after posting.
                myForm.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)
                myForm.ShowDialog(Me)
            End Using

            ' The to-do refresh runs asynchronously after the modal posting dialog closes, and its
            ' completion is not awaited.
            Dim asyncCaller As New ToDoDelegat(AddressOf OsvjeziToDo)
            asyncCaller.BeginInvoke(Nothing, Nothing)
        End If
    End Sub

#End Region

End Class
