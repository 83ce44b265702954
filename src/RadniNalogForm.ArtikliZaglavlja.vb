' Manages the list of articles attached to a work-order header, the stock levels for the selected
' article, and the cost and scrap fields on the calculation tabs. Header articles live in the
' in-memory table dtZagArtikal, which is keyed on RMS_ID and bound to GCArtikli. They are added or
' edited through a modal RadniNalogArtikalForm that hands the row back through
' ArtikalSaZaglavljaCallBack. Stock levels are fetched on a background thread and reported through
' PopulateStanjaArtiklaCallBack. Further sections check for sub-orders through a cloud service and
' write the origin percentage returned by a service into the header grid.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Text
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "PRIVATNE VARIJABLE I KONSTANTE"

    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(myDT As DataTable)
    Protected Delegate Sub OsvjeziGridDelegat()
    Private Delegate Sub ProizvodiZaStavkeDelegat(zaOtacID As Integer)
    Public Delegate Sub ToDoDelegat()

#End Region

#Region "KRETANJE REDOM PO NARUDŽBENICAMA ARTIKALA"

    Private Sub GVArtikli_KeyDown(sender As Object, e As KeyEventArgs) Handles GVArtikli.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniArtikalNaZaglavlju()
            Case Keys.Delete
                BrisiArtikalZaglavlja()
                Return
        End Select
    End Sub

    Private Sub GVArtikli_RowClick(sender As Object, e As RowClickEventArgs) Handles GVArtikli.RowClick
        If CType(e, MouseEventArgs).Button = MouseButtons.Left And CType(e, MouseEventArgs).Clicks >= 2 Then
            If e.RowHandle < 0 Then
                Return
            Else
                IzmjeniArtikalNaZaglavlju()
            End If
        End If
    End Sub

    Private Sub IzmjeniArtikalNaZaglavlju()
        If GVArtikli.RowCount = 0 Then
            Return
        End If
        If GVArtikli.FocusedRowHandle < 0 Then
            Return
        End If

        Dim _tip = LookUpSkladistaNa.GetColumnValue("SKL_VRSTA_SKLADISTA")

        Using fArt As New RadniNalogArtikalForm
            fArt.isNew = False
            fArt.StaID = CInt(GVArtikli.GetFocusedRowCellValue(colRMS_ID2))
            fArt.Konto = CType(LookUpSkladistaNa.EditValue, Short)
            fArt.VrstaSkladista = CType(_tip, VrsteSkladista)

            ' The dialog returns the edited row through this callback. The row passed in is the
            ' existing table row, so edits land in dtZagArtikal directly.
            fArt.SetProizvodniCallBack = AddressOf ArtikalSaZaglavljaCallBack
            ' Rows.Find depends on the RMS_ID primary key that KreirajDTArtikalZaglavlje sets. It
            ' returns Nothing if no row has the focused key.
            fArt.drR = dtZagArtikal.Rows.Find(GVArtikli.GetFocusedRowCellValue(colRMS_ID2))
            fArt.ShowDialog()
        End Using
    End Sub

    Private Sub BrisiArtikalZaglavlja()
        If GVArtikli.FocusedRowHandle < 0 Then
            Return
        End If


        ' The question shows the code and the name of the focused article, joined as "code -
        ' name".
        ShowYesNo(LR(2362),
                  GVArtikli.GetRowCellValue(GVArtikli.FocusedRowHandle, colRMS_SIFRA2) & " - " &
                  GVArtikli.GetRowCellValue(GVArtikli.FocusedRowHandle, colART_NAZIV2))
        ' Any answer other than NO goes ahead with the delete.
        If gYesNo <> ENUM_YES_NO.NO Then
            ' brisi artikl
            GVArtikli.DeleteRow(GVArtikli.FocusedRowHandle)
            ' AcceptChanges removes the deleted row from the table entirely instead of leaving it
            ' in the Deleted state. bBrisanArtikal then records that a removal took place.
            CType(GCArtikli.DataSource, DataTable).AcceptChanges()
            bBrisanArtikal = True
        End If
    End Sub

    Private Sub btnNoviArtikal_Click(sender As Object, e As EventArgs) Handles btnNoviArtikal.Click
        ' A storage location must be chosen first, because its EditValue and storage type are
        ' passed to the dialog.
        If LookUpSkladistaNa.EditValue Is Nothing Then
            WarningMessage("Odaberite skladište!")
            Return
        End If

        Dim _tip = LookUpSkladistaNa.GetColumnValue("SKL_VRSTA_SKLADISTA")

        Using nArt As New RadniNalogArtikalForm
            nArt.isNew = True
            nArt.StaID = NewInt()
            nArt.Konto = CType(LookUpSkladistaNa.EditValue, Short)
            nArt.VrstaSkladista = CType(_tip, VrsteSkladista)

            nArt.SetProizvodniCallBack = AddressOf ArtikalSaZaglavljaCallBack
            ' NewRow creates a detached row with the table's schema. It joins dtZagArtikal only
            ' when the callback reports it as new.
            nArt.drR = dtZagArtikal.NewRow
            nArt.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' New rows are added to the table. Edited rows already belong to it, so they are only marked
    ''' unchanged. Reassigning DataSource rebinds the grid to the updated table.
    ''' </summary>
    Friend Sub ArtikalSaZaglavljaCallBack(dRow As DataRow, iID As Integer, jeNovi As Boolean)
        If jeNovi = True Then
            dtZagArtikal.Rows.Add(dRow)
        Else
            dRow.AcceptChanges()
        End If

        GCArtikli.DataSource = dtZagArtikal
    End Sub

    ''' <summary>
    ''' The column names must match the grid columns and what the article dialog reads and writes.
    ''' The primary key on RMS_ID is what both Rows.Find and the duplicate check in Rows.Add rely
    ''' on.
    ''' </summary>
    Private Sub KreirajDTArtikalZaglavlje()
        dtZagArtikal = New DataTable
        dtZagArtikal.Columns.Add("RMS_ID", GetType(Integer))
        dtZagArtikal.Columns.Add("RMS_SIFRA", GetType(String))
        dtZagArtikal.Columns.Add("ART_NAZIV", GetType(String))
        dtZagArtikal.Columns.Add("RMS_ULAZ", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_NC", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_MARZA", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_VPC", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_MPC", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_TARIFA", GetType(String))
        dtZagArtikal.Columns.Add("RMS_POREZPOS", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_POREZ", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_POS_UDIOZAVODA", GetType(Decimal))
        dtZagArtikal.Columns.Add("RMS_ROK", GetType(String))
        dtZagArtikal.PrimaryKey = New DataColumn() {dtZagArtikal.Columns("RMS_ID")}
    End Sub

    Private Sub PopulateStanjaArtiklaPoSkladistima(ZaSifru As String)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' When Vrsta equals "347", the labels show "-" and no query is started.
            If myArtikalStruktura.Vrsta = "347" Then
                lbnKnjigStanje.Text = "-"
                lbnTekuceStanje.Text = "-"
                Return
            End If

            ' DoEvents lets the progress indicator paint before the thread starts.
            ProgressStanja.Visible = True
            Application.DoEvents()

            Dim mySta = New classRMSta(Me, "StanjaPoSkladistima", Me.Name)

            ' The lambda body runs on the new thread, so _Konto and staId are read when that thread
            ' starts; the focused row's date is read here, before the thread is created.
            Dim zaDatum = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
            stanjeArtiklaThread = New Thread(Sub() mySta.StanjeArtiklaPoSkladistimaAsync(
                                             _Konto, ZaSifru, zaDatum, staId))
            ' As a background thread, it does not keep the process alive if the form closes while
            ' the query is still running.
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "StanjeArtikla"
            stanjeArtiklaThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' Both labels are reset to zero first, so an empty table leaves them at zero. A non-empty msg
    ''' shows a warning instead of any data. Only the first row's STANJE and RASPOLOZIVO are
    ''' displayed. The progress indicator is hidden on every path.
    ''' </summary>
    Friend Sub PopulateStanjaArtiklaCallBack(xDT As DataTable, msg As String)
        lbnKnjigStanje.Text = FormatNumber(0, gK)
        lbnTekuceStanje.Text = FormatNumber(0, gK)

        If Not String.IsNullOrEmpty(msg) Then
            ProgressStanja.Visible = False
            WarningMessage(msg)
            Return
        Else
            For Each r As DataRow In xDT.Rows
                lbnKnjigStanje.Text = FormatNumber(r.Item("STANJE"), gK)
                lbnTekuceStanje.Text = FormatNumber(r.Item("RASPOLOZIVO"), gK)
                Exit For
            Next
        End If

        ProgressStanja.Visible = False
    End Sub

    ''' <summary>
    ''' The signature matches DaLiPostojePodNalozi, so that method can be invoked through this
    ''' delegate.
    ''' </summary>
    Protected Delegate Sub PodNaloziDelegat(zagID As Integer, SkladID As Integer, Partner As String, UgovorID As Integer,
                                        PrateciDok As String, Vezni As String, KrajnjiDatumOsnovnog As Date)

#End Region

#Region "OVERRIDE DOCUMENT POJEDNINÈNE KONTROLE"

#Region "DEDATUM -- EVENTI -- SETUP TENDERA"

    Private Sub deDatum_Validating(sender As Object, e As CancelEventArgs) Handles deDatum.Validating
        Dim xD = CType(sender, DateEdit)

        ' An empty date skips the year check.
        If xD.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(CDate(xD.EditValue))
        End If
    End Sub

    Private Sub PopulateLookupTenderi(naDan As DateTime, zaPartnera As String)
        ' The old source and columns are cleared before the new table is loaded, so stale
        ' contracts never show while it loads.
        LookUpUgovori.Properties.DataSource = Nothing
        LookUpUgovori.Properties.Columns.Clear()

        Dim dt As New DataTable("Tenderi")

        Dim xd As New classRMZag
        dt = xd.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 1)

        LookUpUgovori.Properties.DataSource = dt
        LookUpUgovori.Properties.ValueMember = "VM"
        LookUpUgovori.Properties.DisplayMember = "DM"

        ' The display column "DM", 200 pixels wide, is added only while dodaoKolonuZaLokkupUgovora
        ' is false.
        If Not dodaoKolonuZaLokkupUgovora Then
            Dim c As New LookUpColumnInfo("DM", "DM", 200)
            LookUpUgovori.Properties.Columns.Add(c)
        End If

        ' A missing or empty table takes the lookup out of the tab order, so keyboard navigation
        ' skips a lookup with nothing to choose.
        If Not dt Is Nothing Then
            If dt.Rows.Count = 0 Then
                LookUpUgovori.TabStop = False
            Else
                LookUpUgovori.TabStop = True
            End If
        Else
            LookUpUgovori.TabStop = False
        End If

        xd.Dispose()
    End Sub

#End Region

#Region "EVENTI NA KONTROLAMA KOLIÈINA/CIJENA"

#Region "TAB KOMISIONIRANJE OTPADA"

    Private Sub lblSkladKomOtpada_Click(sender As Object, e As EventArgs) Handles lblSkladKomOtpada.Click
        LookUpKomSkladiste.EditValue = Nothing
    End Sub

#End Region

#Region "TAB KALKULACIJA CBC"

    Private Sub ceKomOtpadKOM_Leave(sender As Object, e As EventArgs) Handles ceKomOtpadKOM.Leave
        ' The scrap percentage is pieces divided by quantity, rounded to 2 places. For example, 5
        ' of 200 gives 2.50. A zero quantity gives 0 instead of dividing.
        If ceKolicina.EditValue <> 0 Then
            ceKomOtpadPosto.EditValue = FMDec(CDec(ceKomOtpadKOM.EditValue / ceKolicina.EditValue * 100), 2)
        Else
            ceKomOtpadPosto.EditValue = FMDec(0, 2)
        End If
    End Sub

    Private Sub ceKomOtpadPosto_Leave(sender As Object, e As EventArgs) Handles ceKomOtpadPosto.Leave
        ' This is the inverse of ceKomOtpadKOM_Leave, rounded to gK decimals. For example, 200 ×
        ' 2.5 / 100 gives 5.
        ceKomOtpadKOM.EditValue = FMDec(CDec(ceKolicina.EditValue * ceKomOtpadPosto.EditValue / 100), gK)
    End Sub

    Private Sub ceKolicina_Validating(sender As Object, e As CancelEventArgs) Handles ceKolicina.Validating
        ' Net value is quantity times unit cost, rounded to 2 places. For example, 3 × 12.50 gives
        ' 37.50.
        Dim nvKolicinaKalkNA = FMDec(CDec(ceKolicina.EditValue * ceNC.EditValue), 2)
        ceNV.EditValue = nvKolicinaKalkNA
    End Sub

    Private Sub cePostotakUdjela_Validating(sender As Object, e As CancelEventArgs) Handles cePostotakUdjela.Validating
        ' A zero share leaves quantity and cost untouched. A non-zero share fixes quantity at 1
        ' and prices the item from its parent's components.
        If cePostotakUdjela.EditValue <> 0D Then
            ceKolicina.EditValue = 1D
            Dim n = 0D
            ' This sums RMS_IZLAZNV over the GVSta rows whose RMS_OTACID equals the item selected
            ' in LookUpZaSifru.
            For i = 0 To GVSta.RowCount - 1
                If CInt((GVSta.GetRowCellValue(i, colRMS_OTACID))) = CInt((LookUpZaSifru.EditValue)) Then
                    n += GVSta.GetRowCellValue(i, colRMS_IZLAZNV)
                End If
            Next

            ' For example, component values of 100 and 50 with a 20% share give 30, rounded to gNC
            ' decimals. Because quantity is 1, NV equals NC.
            n = n * cePostotakUdjela.EditValue / 100

            ceNC.EditValue = FMDec(n, gNC)
            ceNV.EditValue = ceNC.EditValue
        End If
    End Sub


#End Region

#End Region

#End Region

#Region "PROVJERA PODNALOGA -- PROVJERA PORIJEKLA"

    Private Sub DaLiPostojePodNalozi(zagID As Integer, SkladID As Integer, Partner As String, UgovorID As Integer,
                                     PrateciDok As String, Vezni As String, KrajnjiDatumOsnovnog As Date)
        ' The check runs only online, and the proxy authenticates with the auto-login credentials.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myCloudProxy As New CloudRMServisi3.CloudRMServisi3Client()
            Dim msg = ""

            myCloudProxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myCloudProxy.ClientCredentials.UserName.Password = gAutoLoginPassword
            myCloudProxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
            Try
                msg = myCloudProxy.RadniNalozi_PostojeLiPodNalozi(gFirmaGUID, zagID)
                ' The proxy is closed as soon as the reply arrives, before any dialog is shown.
                myCloudProxy.Close()
                ' An empty reply means nothing further happens. A reply starting with "ERROR:" is
                ' shown without its 6-character prefix. Any other reply asks the user whether the
                ' sub-orders should be created.
                If Not String.IsNullOrEmpty(msg) Then
                    If msg.StartsWith("ERROR:") Then
                        WarningMessage(msg.Substring(6))
                    Else
                        ShowYesNo(LR(3038), LR(3039))
                        If gYesNo = ENUM_YES_NO.NO Then
                            Return
                        Else
                            msg = ""
                            msg = classServisiRM.RadniNalozi_KreirajPodNalogeSestrinske(
                                zagID, SkladID, Partner, UgovorID, PrateciDok, Vezni, KrajnjiDatumOsnovnog)

                            If Not String.IsNullOrEmpty(msg) Then
                                WarningMessage(msg)
                            Else
                                '	poslozi ponovo radn nalog u gridu
                                Dim osRAZ = New OsvjeziGridDelegat(AddressOf PopulateGridZaglavljaSinhrono)
                                ' Invoke runs the grid refresh on the thread that owns the form's
                                ' handle, which the grid requires.
                                Me.Invoke(osRAZ)
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because the channel may be faulted after an
                ' exception.
                myCloudProxy.Abort()
                GlobalServiceMessage("RadniNaloziForm-DaLiPostojePodNalozi", ex.ToString)
            End Try
        End If
    End Sub

    Private Sub ProvjeraPorijeklaMaterijala_8_Posto()
        Dim i, k As Integer
        Dim s As New StringBuilder
        Dim myError = String.Empty
        ' Only rows with RMZ_ISPORUKA_NACIN = 0 are sent to the check, as a comma-separated ID
        ' list. For example, IDs 10 and 12 give "10,12". Every other row sets the warning text
        ' instead.
        For i = 0 To GVZag.RowCount - 1
            If GVZag.GetRowCellValue(i, colRMZ_ISPORUKA_NACIN) = 0 Then
                If s.Length = 0 Then
                    s.Append(GVZag.GetRowCellValue(i, colRMZ_ID))
                Else
                    s.Append("," & GVZag.GetRowCellValue(i, colRMZ_ID))
                End If
            Else
                ' za sve ostale ispuni poruku o grešci
                myError = "Za radne naloge na kojima je već obračunat škart više nije moguće provjeriti porijeklo zbog umanjenih količina!"
            End If
        Next

        Dim sNalozi = s.ToString
        If sNalozi.EndsWith(",") Then
            sNalozi = sNalozi.Substring(0, sNalozi.Length - 1)
        End If

        ' When no row qualifies, the service is not called and no warning is shown.
        If Not String.IsNullOrWhiteSpace(sNalozi) Then
            Dim hasData As Boolean = True
            Dim myDT As New DataTable("Postoci")

            ' vraca podatke o radnom nalogu u koji je ugraden materijal obradjivac i postotku
            myDT = classServisiRM.RadniNalozi_ProvjeraPorijekla_8_Posto(sNalozi)

            If myDT IsNot Nothing Then
                If myDT.Rows.Count > 0 Then
                    hasData = False
                    For i = 0 To myDT.Rows.Count - 1
                        For k = 0 To GVZag.RowCount - 1
                            If myDT.Rows(i)("RMZ_ID") = GVZag.GetRowCellValue(k, colRMZ_ID) Then
                                ' Each returned POSTO is written both to the grid cell and to
                                ' dtZag. ViewRowHandleToDataSourceIndex maps the view handle to
                                ' the table index because sorting or filtering can make them
                                ' differ. AcceptChanges keeps the row marked unchanged.
                                GVZag.SetRowCellValue(k, colRMZ_FAKPOPUST, myDT.Rows(i)("POSTO"))

                                dtZag.Rows(GVZag.ViewRowHandleToDataSourceIndex(k)).Item("RMZ_FAKPOPUST") = myDT.Rows(i)("POSTO")
                                dtZag.AcceptChanges()
                                Exit For
                            End If
                        Next
                    Next
                End If
            End If

            ' The grid is reloaded, and the warning is shown, only when the service returned at
            ' least one row.
            If Not hasData Then
                PopulateGridZaglavljaSinhrono()
                If Not String.IsNullOrWhiteSpace(myError) Then
                    WarningMessage(myError)
                End If
            End If
        End If
    End Sub

#End Region

End Class
