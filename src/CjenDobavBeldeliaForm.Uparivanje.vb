' Links supplier price-list rows to our own articles and moves the user between the form's grids
' for that work. A double-click and PregledKodDobavljaca both switch to the supplier tab (index 1)
' and narrow gvCjeneDobavljaca through its auto-filter row, setting the supplier combo to "%" when
' it is not already on it. Matching runs from the button for each checked grid row, or from
' UparivanjeArtikala1u1 for a single DataRow. Both paths write our article code into the supplier
' row, apply the discount policy and the group margin, and save through
' classCjenovnik.CD_AzurirajSamoJedanArtikalCjenovnika. The inactive-article tab loads on first
' view, and reactivating an article moves its row between the two grid tables and refreshes the
' price cache from the cloud service.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraTab
Imports DevExpress.Spreadsheet


Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "MyRegiion: Deklaracija varijabli, enum, Delegata, Strukturni Tipovi"
    Public Delegate Sub UpdateUIDelegat(ByVal dv As DataView)
    Public Delegate Sub SnimiPromjeneDelegat(ByVal iNacin As Int16, ByVal Kljuc As String)
    Public Delegate Sub ExecuteDelegat(ByVal zaSifru As String)  'Veza na spoljnu Formu  


    Private Enum FirmeOznake
        Peldetix_Web
        CT_Web
        Avtera_Web
        Asbis_Web
    End Enum

#End Region

#Region "Phase X. OKVIR ZA POZIV SPOLJASNJE FORME: PregledKodDobavljaca "
    ''' <summary>
    ''' Shows every supplier row carrying the given original number, for any supplier; an empty or
    ''' null number does nothing.
    ''' </summary>
    Private Sub PregledKodDobavljaca(ByVal OriginalBroj As String)
        'prilikom poziva ove opcije dobavljac je vec upisan, s tim da cijene prikazuje za bilo kojeg
        If String.IsNullOrEmpty(OriginalBroj) = True Then Exit Sub

        modSelektiranO = True
        xTC.SelectedTabPageIndex = 1
        ProgressStanja.Visible = True
        ' Sorting ascending by original number keeps rows with the same number together once the
        ' filter applies.
        gvCjeneDobavljaca.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colCD_ORGBROJ, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' ClearColumnsFilter drops earlier criteria so only the original number narrows the grid,
        ' and BeginUpdate/EndUpdate makes the view refresh once for both changes.
        gvCjeneDobavljaca.BeginUpdate()
        gvCjeneDobavljaca.ClearColumnsFilter()
        gvCjeneDobavljaca.SetRowCellValue(GridControl.AutoFilterRowHandle, colCD_ORGBROJ, OriginalBroj)
        gvCjeneDobavljaca.EndUpdate()
        ' When "%" is already selected only the progress display and row count need updating;
        ' otherwise the flag is cleared first, so whatever reacts to the combo change sees it as
        ' False.
        If cboIzborDobavljaca.EditValue = "%" Then
            SetHourGlass(False)
            ProgressStanja.Visible = False
            lblCount.Text = CType(GControl.DataSource, DataTable).Rows.Count
        Else
            brisiFilterNaCjenovniku = False
            cboIzborDobavljaca.EditValue = "%"
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Double-clicking a row of the secondary supplier grid does one of two things: it copies that
    ''' supplier's prices into the article-setting panel when the panel is visible, or it opens the
    ''' supplier tab filtered to that row.
    ''' </summary>
    Private Sub GCCjenDobav2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCCjenDobav2.DoubleClick
        ' MousePosition is in screen coordinates, so it is converted to the grid's client
        ' coordinates before the hit test; negative handles (group, filter and new-item rows) are
        ' ignored.
        Dim ghi As GridHitInfo = gvCjenDobav2.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))
        If ghi.RowHandle >= 0 Then

            Dim DR As DataRow = gvCjenDobav2.GetDataRow(ghi.RowHandle)
            If DR Is Nothing Then Exit Sub

            If gcSetovanjeArtiklaCjen.Visible = True Then
                'Menja se cisto {Wrapper oko Unosa/Izmejne Nabav/prodajne cijene Artikla}
                'bez azuriranja cjenovnika prodaje 

                If chkDogovorenaCijenaCjen.Checked = False Then
                    ' A checked agreed-price box protects our purchase price; otherwise the
                    ' supplier's net price fills both the gross and the net editors and the
                    ' discount is zeroed, so the two agree.
                    ceNCCjen.EditValue = FMDec(CType(gvCjenDobav2.GetFocusedRowCellValue(colCD_NCNETO2), Decimal), gNC)
                    cePopustPosCjen.EditValue = 0D
                    ceNCNetoCjen.EditValue = FMDec(CType(gvCjenDobav2.GetFocusedRowCellValue(colCD_NCNETO2), Decimal), gNC)
                End If
                If chkProdajnaCijenaFiksiranaCjen.Checked = False Then
                    ' Margin keeps one decimal more than gZ; the selling prices are read from the
                    ' focused row of gvCjenDobav2, while DR comes from the hit row.
                    ceMarzaPosCjen.EditValue = FMDec(CType(gvCjenDobav2.GetFocusedRowCellValue(colCD_MARZAPOS2), Decimal), gZ + 1)
                    ceVPCCjen.EditValue = FMDec(CType(gvCjenDobav2.GetFocusedRowCellValue(colCD_CIJENABEZ2), Decimal), 2)
                    ceMPCCjen.EditValue = FMDec(CType(gvCjenDobav2.GetFocusedRowCellValue(colCD_CIJENASA2), Decimal), 2)

                    'Prijeracunavanje sada mora biti vidljivo - SamoRef             
                    lbnVPCCjen.Text = FormatNumber(gvCijene.GetFocusedRowCellValue(colSKC_CIJENABEZ), gZ)
                    lbnMPCCjen.Text = FormatNumber(gvCijene.GetFocusedRowCellValue(colSKC_CIJENASA), 2)
                End If

                ' Recalculating from the retail-price editor makes the copied values consistent
                ' with each other before the user confirms.
                PreracunStavkeNasCjenovnik(ceMPCCjen)
                Me.chkReferentnaCijenaCjen.Text = LR(3099) & " " & DR("Dobavljac")
                ' The supplier row's ID and grid handle are kept in labels so that later steps
                ' know which row served as the reference price.
                lblReferentniID.Text = DR("CD_ID")
                lblRowHandleCjenDobav2.Text = CType(ghi.RowHandle, String)
            Else
                ' Here the supplier grid is filtered by both catalog number and supplier name, so
                ' only that supplier's row for the item remains.
                xTC.SelectedTabPageIndex = 1
                'Citav Menadzment Uparivanja vrsi se tu. Tako sef ima mogucnost i da unese podatke i na strani Dobavljaca
                gvCjeneDobavljaca.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colCD_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})
                gvCjeneDobavljaca.BeginUpdate()
                gvCjeneDobavljaca.ClearColumnsFilter()
                gvCjeneDobavljaca.SetRowCellValue(GridControl.AutoFilterRowHandle, colCD_KATBR, DR("CD_KATBR"))
                gvCjeneDobavljaca.SetRowCellValue(GridControl.AutoFilterRowHandle, colDobavljac, DR("Dobavljac"))
                gvCjeneDobavljaca.EndUpdate()
                If cboIzborDobavljaca.EditValue = "%" Then
                    SetHourGlass(False)
                    ProgressStanja.Visible = False
                    lblCount.Text = CType(GControl.DataSource, DataTable).Rows.Count
                Else
                    brisiFilterNaCjenovniku = False
                    cboIzborDobavljaca.EditValue = "%"
                End If
            End If

        End If
    End Sub


    ''' <summary>
    ''' Links every checked supplier row to the article focused in gvCijene, recalculates its prices
    ''' and saves each row separately.
    ''' </summary>
    Private Sub btnUparivanje_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnUparivanje.Click
        ' At least one checked row is required; with none, a warning is shown and nothing changes.
        Dim br As Integer = selektiranO.SelectedCount
        If br = 0 Then
            WarningMessage(LR(175))
            Exit Sub
        End If

        Dim SifraLineWin As String = gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)
        Dim NazivLineWin_ As String = gvCijene.GetFocusedRowCellValue(colART_NAZIV)
        ' ShowYesNo leaves the answer in gYesNo; declining leaves the grid untouched.
        ShowYesNo(String.Format("{0} {1} {2}", LR(3101), SifraLineWin, NazivLineWin_), LR(1811), "lorneTra EDI", False)
        If gYesNo Then
            'Insert or Update Alt Art cjen
            'Provjera za Update , Insert PopulateARtCjen
            'Copovanje cijena nabavne i prodajne u cjenovnik Dobavljaca
            'Azuriranje Alt_Sklad_Art_Cjen
            Dim iSklad As Int16
            ' The warehouse type is looked up once, before the loop, because the discount policy
            ' needs it for every row.
            Dim T As New classSklad(CShort(SkladisteCijena))
            iSklad = T.VrstaSkladista
            T.Dispose()
            ' RowCount covers only the rows the current filter leaves visible, so checked rows
            ' that are filtered out are not processed.
            For i As Integer = 0 To gvCjeneDobavljaca.RowCount - 1

                Dim DR As DataRow = gvCjeneDobavljaca.GetDataRow(i)
                ' CheckMarkSelection is the selection column; Nothing or False means the row is
                ' skipped.
                Dim selektiran As Object = gvCjeneDobavljaca.GetRowCellValue(i, "CheckMarkSelection")
                If selektiran IsNot Nothing Then
                    If CType(selektiran, Boolean) = True Then
                        'Prenos
                        '1. Postavi Dobavljacev Sif na LineWin
                        gvCjeneDobavljaca.SetRowCellValue(i, colCD_SIFRA, SifraLineWin)
                        '2. Nabavna prenos
                        Dim NovaCijenaBezNC As Decimal
                        Dim pMarzaPosGrupa As Decimal
                        Dim pVPC As Decimal
                        Dim pMPC As Decimal

                        Dim A As New classArtikal(SifraLineWin)
                        Dim zaGrupu As String = ""
                        Dim pCijenaUlaz As Decimal = CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_NCNETO), Decimal)
                        zaGrupu = A.Grupa
                        ' The discount is worked out per row from the supplier, our article's
                        ' producer, brand, group and rank, quantity 1, the warehouse and the
                        ' supplier's net price.
                        Dim G As New classPolitike.classPopust(gvCjeneDobavljaca.GetRowCellValue(i, colCD_DOBAVLJAC), SifraLineWin, Now, "", A.ProizvId, A.Marka, A.Grupa, A.Rang, 1, iSklad, SkladisteCijena, pCijenaUlaz, 0, 0)
                        If G.PopustUkupno > 0 Then
                            ' Example: input 100 with a 10 percent total discount gives 100 - 10 =
                            ' 90, rounded to gNC decimals.
                            NovaCijenaBezNC = FMDec(pCijenaUlaz - ((pCijenaUlaz * G.PopustUkupno) / 100), gNC)
                        Else
                            NovaCijenaBezNC = FMDec(pCijenaUlaz, gNC)
                        End If
                        'Dobij Marzu posto grupe
                        If String.IsNullOrEmpty(zaGrupu) = False Then
                            ' The margin comes from the cached article-group table; with no group
                            ' on the article it stays 0.
                            pMarzaPosGrupa = CType(classArtikliKategorije.cacheGrupeArtikala.Rows.Find(zaGrupu)("AGP_MARZA"), Decimal)
                        End If

                        'Update u PC
                        If gvCjeneDobavljaca.GetRowCellValue(i, colCD_FIKSNANC) <> "0" Then      'Dobavljacev unos nabavne i prodajne cijene 

                            'Nabavna cijena za uparivanje nije veca od onoga u nasem cjenovniku
                            If NovaCijenaBezNC < pCijenaUlaz Then

                                '1. Nabavna postavlja te poziva se rekalk cijene sve u FC_KTO 
                                gvCjeneDobavljaca.SetRowCellValue(i, colCD_NCNETO, NovaCijenaBezNC)
                                'Prodajne ostavlja dobavljaceve
                                pVPC = CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_CIJENABEZ), Decimal)
                                pMPC = CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_CIJENASA), Decimal)
                            End If
                        Else
                            gvCjeneDobavljaca.SetRowCellValue(i, colCD_NCNETO, NovaCijenaBezNC)
                            gvCjeneDobavljaca.SetRowCellValue(i, colCD_POPUSTPOS, G.PopustUkupno)


                            ' Example: net 90 with a 20 percent group margin gives VPC 108; under
                            ' tariff "E" the retail price is 108 * 1.17 = 126.36, and under any
                            ' other tariff it equals VPC.
                            pVPC = FMDec((NovaCijenaBezNC * (1 + (pMarzaPosGrupa / 100))), gZ)
                            If gvCjeneDobavljaca.GetRowCellValue(i, colCD_TARIFA) = "E" Then pMPC = FMDec((pVPC * 1.17D), 2) Else pMPC = FMDec(pVPC, 2)

                            gvCjeneDobavljaca.SetRowCellValue(i, colCD_CIJENABEZ, pVPC)
                            gvCjeneDobavljaca.SetRowCellValue(i, colCD_CIJENASA, pMPC)
                            gvCjeneDobavljaca.SetRowCellValue(i, colCD_MARZAPOS, pMarzaPosGrupa)
                        End If

                        'Azuriranje FC_KTO_DOBAVLJAC
                        classCjenovnik.CD_AzurirajSamoJedanArtikalCjenovnika(CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_ID), Integer), SifraLineWin, CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_NAZIV), String), NovaCijenaBezNC, G.PopustUkupno, pMarzaPosGrupa, pVPC, pMPC, CType(gvCjeneDobavljaca.GetRowCellValue(i, colCD_FIKSNANC), Int16))
                        G.Dispose()
                    End If

                End If
            Next
        End If

    End Sub


    ''' <summary>
    ''' Does the same matching as the button for a single price-list DataRow, changing that row in
    ''' place before saving it.
    ''' </summary>
    Private Sub UparivanjeArtikala1u1(ByVal SifraLineWin As String, ByRef puniCjenownikRow As DataRow)
        'Priprema uslova za ulaz u CD_AzurirajSamoJedanArtikalCjenovnika
        puniCjenownikRow("CD_SIFRA") = SifraLineWin
        Dim zaGrupu As String = ""
        Dim pMarzaPosGrupa As Decimal
        Dim pCijenaUlaz As Decimal = puniCjenownikRow("CD_NCNETO")

        Dim pVPC As Decimal
        Dim pMPC As Decimal
        Dim NovaCijenaBezNC As Decimal
        Dim iSklad As Int16

        Dim T As New classSklad(CShort(SkladisteCijena))
        iSklad = T.VrstaSkladista
        T.Dispose()

        Dim A As New classArtikal(SifraLineWin)
        zaGrupu = A.Grupa
        Dim G As New classPolitike.classPopust(puniCjenownikRow("CD_DOBAVLJAC"), SifraLineWin, Now, "", A.ProizvId, A.Marka, A.Grupa, A.Rang, 1, iSklad, SkladisteCijena, pCijenaUlaz, 0, 0)
        If G.PopustUkupno > 0 Then
            NovaCijenaBezNC = FMDec(pCijenaUlaz - ((pCijenaUlaz * G.PopustUkupno) / 100), gNC)
        Else
            NovaCijenaBezNC = FMDec(pCijenaUlaz, gNC)
        End If
        'Dobij Marzu posto grupe
        If String.IsNullOrEmpty(zaGrupu) = False Then
            pMarzaPosGrupa = CType(classArtikliKategorije.cacheGrupeArtikala.Rows.Find(zaGrupu)("AGP_MARZA"), Decimal)
        End If


        ' CD_FIKSNANC values 1, 3, 5 and 7 count as supplier-entered prices; every other value,
        ' including 0, goes through the margin recalculation.
        If puniCjenownikRow("CD_FIKSNANC") = "1" Or puniCjenownikRow("CD_FIKSNANC") = "3" Or puniCjenownikRow("CD_FIKSNANC") = "5" Or puniCjenownikRow("CD_FIKSNANC") = "7" Then      'Dobavljacev unos nabavne i prodajne cijene 
            'Nabavna cijena za uparivanje nije veca od onoga u nasem cjenovniku
            If NovaCijenaBezNC < pCijenaUlaz Then
                '1. Nabavna postavlja te poziva se rekalk cijene sve u FC_KTO 
                puniCjenownikRow("CD_NCNETO") = NovaCijenaBezNC
                'Prodajne ostavlja dobavljaceve
                pVPC = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENABEZ)
                pMPC = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENASA)
            End If
        Else
            puniCjenownikRow("CD_NCNETO") = NovaCijenaBezNC
            puniCjenownikRow("CD_POPUSTPOS") = G.PopustUkupno


            pVPC = FMDec((NovaCijenaBezNC * (1 + (pMarzaPosGrupa / 100))), gZ)
            If puniCjenownikRow("CD_TARIFA") = "E" Then pMPC = FMDec((pVPC * 1.17D), 2) Else pMPC = FMDec(pVPC, 2)
            puniCjenownikRow("CD_CIJENABEZ") = pVPC
            puniCjenownikRow("CD_CIJENASA") = pMPC
            puniCjenownikRow("CD_MARZAPOS") = pMarzaPosGrupa
        End If

        'Azuriranje FC_KTO_DOBAVLJAC    
        classCjenovnik.CD_AzurirajSamoJedanArtikalCjenovnika(CInt(puniCjenownikRow("CD_ID")), SifraLineWin, CStr(puniCjenownikRow("CD_NAZIV")), NovaCijenaBezNC, G.PopustUkupno, pMarzaPosGrupa, pVPC, pMPC, CShort(puniCjenownikRow("CD_FIKSNANC")))
        G.Dispose()

    End Sub

    ''' <summary>
    ''' The inactive-article table loads only the first time xTP3 is opened; a non-Nothing
    ''' neaktivniArtikliDT means it is already loaded.
    ''' </summary>
    Private Sub xTC_SelectedPageChanged(ByVal sender As Object, ByVal e As TabPageChangedEventArgs) Handles xTC.SelectedPageChanged
        If e.Page Is xTP3 Then   'Populate -> Vidjet neaktivnih artikala
            If neaktivniArtikliDT Is Nothing Then
                ProgressNeaktivnih.Visible = True
                SetHourGlass(True)
                PopulateGridCjenovnikaNeaktivnih()
            End If
        End If
    End Sub


    Private Sub cm5_AktivirajArtikal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm5_AktivirajArtikal.Click
        ' Int32.MinValue is the grid's invalid handle; it and the new-item row have no data row to
        ' activate.
        If gvNeaktivniArtikli.FocusedRowHandle = Int32.MinValue Or gvNeaktivniArtikli.FocusedRowHandle = GridControl.NewItemRowHandle Then Exit Sub

        Dim rh As Integer = gvNeaktivniArtikli.FocusedRowHandle
        Dim SifraArtikla As String
        SifraArtikla = gvNeaktivniArtikli.GetFocusedRowCellValue(colSKC_SIFRAn)
        Dim DR2Load As DataRow = gvNeaktivniArtikli.GetFocusedDataRow
        'Postavi ga kao aktivan
        DR2Load("SKC_AKTIVNO") = True
        ' ImportRow copies the row, now marked active, into the active table before it is removed
        ' from the inactive one.
        CType(GCCijene.DataSource, DataTable).ImportRow(DR2Load)
        'Ukloni sa neaktivnog
        neaktivniArtikliDT.Rows.RemoveAt(gvNeaktivniArtikli.GetFocusedDataSourceRowIndex)
        Dim CT3 As New DataTable("Artikal")

        Dim GreskaTrap As String = ""
        ' The service client authenticates with the auto-login credentials and takes its endpoint
        ' from the configured URI for CloudRMServisi6.
        Dim svc As New CloudRMServisi6.CloudRMServisi6Client
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))
        Try
            ' The row is moved between the grids before this call, so a failing service call does
            ' not undo that local change.
            CT3 = svc.CD_AktivacijaArtikla_Cjenovnik(gFirmaGUID, SifraArtikla, SkladisteCijena, GreskaTrap)
            svc.Close()
            If CT3 IsNot Nothing Then
                If CT3.Rows.Count > 0 Then
                    ' Only the first returned row is added to the warehouse price cache; a Nothing
                    ' or empty result leaves the cache unchanged.
                    classCjenovnik.cacheSkladCijene.ImportRow(CT3.Rows(0))
                End If
            End If
        Catch ex As Exception
            ' Abort is used in the error path because a faulted channel cannot be closed normally.
            svc.Abort()
            GlobalServiceMessage("cm5_AktivirajArtikal", ex.ToString)
        End Try

        'Update Poruka {Broj Aktivnih, broj neaktivnih na Tabu}
        xTP1.Text = String.Format("{0} ({1}) ", LR(3093), CType(GCCijene.DataSource, DataTable).Rows.Count)
        xTP3.Text = String.Format("{0} ({1}) ", LR(3222), neaktivniArtikliDT.Rows.Count)


    End Sub

End Class
