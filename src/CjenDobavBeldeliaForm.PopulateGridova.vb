' Fills the article-info, procurement and supplier-price grids for the focused article, and
' handles the context menus over those grids. Sales/stock and procurement loads run on named
' background threads, each through a worker object given a classServisiRM built with this form;
' the Friend callbacks below then bind the DataTable handed back. The supplier price list is
' loaded in full only once into puniCjenovnikDobavljacaDT, and later requests just filter that
' cached table by original number or article code. bVecPozvaoPunjenjePunogCjenovnika keeps a
' second full load from starting while one runs. Menu handlers pair or unpair article codes with
' supplier price rows, write through classCjenovnik, and mirror each change into the grids and the
' cached table.
Imports System.Threading
Imports System.Windows.Forms
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports System.Math
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraTreeList.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid

Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the worker's input: the article code and a text date range from the first of January
    ''' of the current year to today, so for year N moj_d1 is "1/1/N" and moj_d2 is today's short
    ''' date.
    ''' </summary>
    Private Sub PopulateGridProdaje_i_Stanja(ZaSifru As String)
        Dim populate_M As New PunjenjeProdajeStanja

        populate_M.myZaSifru = ZaSifru
        populate_M.moj_d1 = "1/1/" & Year(Now())
        populate_M.moj_d2 = FMDT(Now(), DateFormat.ShortDate)

        populate_M.myClassServisiRM = New classServisiRM(Me, "Prodaja_Stanja", Name)
        ' The load still running for the article focused before is stopped, so its late answer
        ' cannot fill the grid over this one's. Background threads do not keep the process alive on exit.
        If populateThread IsNot Nothing AndAlso populateThread.IsAlive Then populateThread.Abort()
        populateThread = New Thread(AddressOf populate_M.Puni) With {
            .IsBackground = True,
            .Name = "Prodaja_StanjaThread"
        }

        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Kod klase classServisiRM, metoda PopulateGridProdaje_i_Stanja poziva ovu metodu-to je callback
    ''' </summary>
    Friend Sub PopulateGridProdaje_i_StanjaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        ' The table is bound first, then the label is reset to a zero price formatted to gNC
        ' decimals, so an error message or one without data never leaves the previous article's
        ' lowest price on screen.
        GCArtikalInfo.DataSource = myDT

        lblNajnizaNC.Text = "Najniža NC: " & FormatNumber(0, gNC, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' sMsg is expected as "price#date": the text before the first '#' becomes the Decimal and
        ' the rest is used only if IsDate accepts it, otherwise dDa keeps the default Date value.
        ' For "12.50#" followed by a valid date the label shows 12.50 at gNC decimals plus that
        ' short date; text before '#' that is not numeric makes the implicit conversion throw.
        If Not sMsg.StartsWith("ERROR") Then
            Dim iPos As Integer = sMsg.IndexOf("#")
            If iPos <> -1 Then
                Dim cNa As Decimal
                Dim dDa As Date
                cNa = sMsg.Substring(0, iPos)
                If IsDate(sMsg.Substring(iPos + 1)) Then dDa = sMsg.Substring(iPos + 1)
                lblNajnizaNC.Text = String.Format("Najniža NC: {0} ({1})", FMDec(cNa, gNC), FormatDateTime(dDa, DateFormat.ShortDate))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the sales/stock load: a procurement load still running is aborted before a
    ''' new background thread starts for this article code, and PopulateGridNabavkeCallback binds
    ''' the result.
    ''' </summary>
    Private Sub PopulateGridNabavke(ZaSifru As String)
        Dim populate_M As New PunjenjeNabavke

        populate_M.moj_SifraArtikla = ZaSifru
        populate_M.myClassServisiRM = New classServisiRM(Me, "Nabavka", Name)
        If nabavkaThread IsNot Nothing AndAlso nabavkaThread.IsAlive Then nabavkaThread.Abort()
        nabavkaThread = New Thread(AddressOf populate_M.Puni) With {
            .IsBackground = True,
            .Name = "NabavkaThread"
        }

        nabavkaThread.Start()
    End Sub

    ''' <summary>
    ''' Kod klase classServisiRM, punjenje nabavke poziva ovu metodu-to je callback
    ''' </summary>
    Friend Sub PopulateGridNabavkeCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        GCNabavka.DataSource = myDT
    End Sub


    ''' <summary>
    ''' Takes one of two paths: with no cached price list it starts the full load at most once; with
    ''' the cache present it filters it synchronously for the row focused in gvCijene.
    ''' </summary>
    Private Sub PopulateGridCjenaKodDobavljacaZaArtikal(ZaSifru As String)

        If puniCjenovnikDobavljacaDT Is Nothing Then
            ' While the full load runs, further calls start nothing and queue nothing; the
            ' callback filters for whichever article is focused when the load finishes.
            If bVecPozvaoPunjenjePunogCjenovnika = False Then
                Dim populate_M As New PunjenjeCjenovnika
                populate_M.mojaClassCjenovnik = New classCjenovnik(Me, "CjenovnikDobavljacaPuni", Name, 0)

                dobavGridThred = New Thread(AddressOf populate_M.Puni) With {
                    .IsBackground = True,
                    .Name = "CjenovnikDobavljacaPuni"
                }
                dobavGridThred.Start()
                bVecPozvaoPunjenjePunogCjenovnika = True
            End If
            'ulazak ovdje ostaje bVecPozvaoPunjenjePunogCjenovnika tu fju indicirati da traje pouno punjenje grida
        Else
            Dim drDataView As DataView
            ' The filter matches the original number when it is not blank, OR the article code,
            ' with single quotes doubled for the RowFilter syntax. Original number AB'1 and code
            ' 100 give "(CD_ORGBROJ='AB''1')OR (CD_SIFRA='100')"; a blank original number gives
            ' just "(CD_SIFRA='100')".
            mojOriginalBroj = gvCijene.GetFocusedRowCellValue(colART_ORGBROJ)
            Dim sFilter As String = ""
            If Not String.IsNullOrWhiteSpace(mojOriginalBroj) Then
                sFilter = "(CD_ORGBROJ='" & mojOriginalBroj.Replace("'", "''") & "')"
            End If
            If String.IsNullOrWhiteSpace(sFilter) Then
                ' Convert.ToString turns a null cell into an empty string, so with no code the
                ' filter looks for CD_SIFRA=''.
                sFilter = "(CD_SIFRA='" & Convert.ToString(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)).Replace("'", "''") & "')"
            Else
                sFilter = sFilter & "OR (CD_SIFRA='" & Convert.ToString(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)).Replace("'", "''") & "')"
            End If
            ' Only current rows are shown, sorted by the Dobavljac column.
            drDataView = New DataView(puniCjenovnikDobavljacaDT, sFilter, "Dobavljac", DataViewRowState.CurrentRows)
            dvCjeneKodDobavljaca = drDataView
            ' Control.Invoke runs the binding and hides the progress indicator on the thread that
            ' owns the controls, and it waits until that is done, whichever thread calls this
            ' method.
            Dim d As New UpdateUIDelegat(AddressOf UpdateUIProgress)
            Dim args() As Object = {drDataView}
            ProgresStanjaCjen.Invoke(d, args)
        End If
    End Sub

    ''' <summary>
    ''' Target of the UpdateUIDelegat used above; binds the filtered view and hides the progress
    ''' indicator.
    ''' </summary>
    Private Sub UpdateUIProgress(dv As DataView)
        GCCjenDobav2.DataSource = dv
        ProgresStanjaCjen.Visible = False
    End Sub

    ''' <summary>
    ''' Kod klase classCjenovnik, metoda PopulateGridCjenaKodDobavljacaZaArtikal poziva ovu metodu-to je callback
    ''' </summary>
    Friend Sub PopulateGridCjenaKodDobavljacaZaArtikalCallback(myDT As DataTable, sMsg As String)
        ' Only the first table received is cached. Its CD_ID primary key is what makes the
        ' Rows.Find calls in the menu handlers work.
        If puniCjenovnikDobavljacaDT Is Nothing Then
            puniCjenovnikDobavljacaDT = myDT
            puniCjenovnikDobavljacaDT.PrimaryKey = {puniCjenovnikDobavljacaDT.Columns("CD_ID")}
        End If

        Dim drDataView As DataView
        ' Same filter as in PopulateGridCjenaKodDobavljacaZaArtikal, built from the rows focused
        ' when the load completes, not when it was requested.
        mojOriginalBroj = gvCijene.GetFocusedRowCellValue(colART_ORGBROJ)
        Dim sFilter As String = ""
        If Not String.IsNullOrWhiteSpace(mojOriginalBroj) Then
            sFilter = "(CD_ORGBROJ='" & mojOriginalBroj.Replace("'", "''") & "')"
        End If
        If String.IsNullOrWhiteSpace(sFilter) Then
            sFilter = "(CD_SIFRA='" & Convert.ToString(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)).Replace("'", "''") & "')"
        Else
            sFilter = sFilter & "OR (CD_SIFRA='" & Convert.ToString(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)).Replace("'", "''") & "')"
        End If
        drDataView = New DataView(puniCjenovnikDobavljacaDT, sFilter, "Dobavljac", DataViewRowState.CurrentRows)
        dvCjeneKodDobavljaca = drDataView
        ' Binds directly, unlike the Invoke path above, so this line touches the control from
        ' whatever thread runs the callback.
        GCCjenDobav2.DataSource = drDataView

        ProgresStanjaCjen.Visible = False
        ' Clearing the flag lets a new full load start if the cache is ever set back to Nothing;
        ' while the cache is set, requests take the filter path.
        bVecPozvaoPunjenjePunogCjenovnika = False
    End Sub

#Region "cmArtikalInfo"

    ''' <summary>
    ''' Each menu item is enabled only when its quantity on the focused row is above zero;
    ''' NullToNula is applied to both cells, so they never stay null.
    ''' </summary>
    Private Sub cm2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm2.Opening
        Dim qty As Decimal
        Dim izlaz As Decimal
        qty = NullToNula(gvArtikalInfo.GetRowCellValue(gvArtikalInfo.FocusedRowHandle, colREZERVACIJA))
        izlaz = NullToNula(gvArtikalInfo.GetRowCellValue(gvArtikalInfo.FocusedRowHandle, colIZLAZ))

        If qty > 0 Then
            cm_pregledRezervacijA.Enabled = True
        Else : cm_pregledRezervacijA.Enabled = False
        End If
        If izlaz > 0 Then
            cm_PregledprodajeArtiklA.Enabled = True
        Else : cm_PregledprodajeArtiklA.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the sales overview for the focused article code as a sibling MDI child. The hourglass
    ''' is switched on here and is not switched off in this method.
    ''' </summary>
    Private Sub cm_PregledprodajeArtiklA_Click(sender As Object, e As System.EventArgs) Handles cm_PregledprodajeArtiklA.Click
        SetHourGlass(True)
        Dim myRMProdajaArtiklaForm As New RMProdajaArtiklaForm
        myRMProdajaArtiklaForm.prosljedjenaSifra = gvArtikalInfo.GetFocusedRowCellValue(colART_SIFRA)

        myRMProdajaArtiklaForm.MdiParent = Me.MdiParent
        myRMProdajaArtiklaForm.Show()
    End Sub

    Private Sub cm_pregledRezervacijA_Click(sender As Object, e As System.EventArgs) Handles cm_pregledRezervacijA.Click
        SetHourGlass(True)
        Dim myRMProdajaArtiklaForm As New RMProdajaArtiklaForm
        myRMProdajaArtiklaForm.prosljedjenaSifra = gvArtikalInfo.GetFocusedRowCellValue(colART_SIFRA)
        ' Same form as the sales overview, with two preset values assigned before Show.
        myRMProdajaArtiklaForm.myZadaniStatusKnjizeno = 0
        myRMProdajaArtiklaForm.myZadaniDok = 3
        myRMProdajaArtiklaForm.MdiParent = Me.MdiParent
        myRMProdajaArtiklaForm.Show()
    End Sub

#End Region

#Region "cmComboTekst"

    ''' <summary>
    ''' Items work on the focused view of GControl: offline everything is disabled; online, a row
    ''' without a code can only be paired, and a row with one can be set or unpaired, with the code
    ''' shown in the unpair item's caption.
    ''' </summary>
    Private Sub cm_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        Dim cdSifra As String
        Dim cControl As ColumnView = GControl.FocusedView
        cdSifra = NullToPrazno(Convert.ToString(cControl.GetRowCellValue(cControl.FocusedRowHandle, colCD_SIFRA)))
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If cdSifra = "" Then
                cm_SetovanjeArtikla.Enabled = False
                cm_UparivanjeSifre.Enabled = True
                cm_RazduziParSifri.Enabled = False
                cm_RazduziParSifri.Text = LR(3109)
            Else
                cm_SetovanjeArtikla.Enabled = True
                cm_UparivanjeSifre.Enabled = False
                cm_RazduziParSifri.Enabled = True
                cm_RazduziParSifri.Text = LR(3109) & " " & cdSifra
            End If
        Else
            cm_SetovanjeArtikla.Enabled = False
            cm_UparivanjeSifre.Enabled = False
            cm_RazduziParSifri.Enabled = False
        End If
    End Sub

    Private Sub cm_UparivanjeSifre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_UparivanjeSifre.Click
        ' Int32.MinValue and Int32.MinValue + 1 are the DevExpress grid's invalid-row and
        ' new-item-row handles, so these checks stop actions when no real data row is focused.
        If gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue Or gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        Using myArtikliForm As New ArtikliForm
            myArtikliForm.PozvanIzCjenovnika = False
            myArtikliForm.PosiljalacVrijednost = ""
            myArtikliForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            ' The dialog reports the chosen article through this delegate, which runs
            ' UparivanjeArtiklaCallBack while the dialog is still open.
            myArtikliForm.SetArtikalCallBack = New SetArtikalDelegat(AddressOf UparivanjeArtiklaCallBack)
            myArtikliForm.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Writes the chosen code and name into the focused supplier row, recomputes net price, margin
    ''' and retail prices, then saves them with one classCjenovnik call.
    ''' </summary>
    Private Sub UparivanjeArtiklaCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        If gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue Or gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_SIFRA, Sifra)
        gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_NAZIV, Naziv)
        Dim grupa As String = ""
        Dim mojPop As classPolitike.classPopust
        Dim klasaArtikal As classArtikal


        Dim oPopustZaNC As Decimal
        Dim UlaznaCijenaBezPDVa As Decimal

        ' CDec throws on a null net price, so the row must carry a value.
        UlaznaCijenaBezPDVa = CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_NCNETO))


        klasaArtikal = New classArtikal(Sifra)
        grupa = klasaArtikal.Grupa
        ' The arithmetic is UlaznaCijenaBezPDVa less UlaznaCijenaBezPDVa * PopustUkupno / 100, rounded to gNC decimals, so
        ' 200 and 10 give 180. With no positive discount the net price stays as it is.
        mojPop = New classPolitike.classPopust(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_DOBAVLJAC), Sifra, Now, "", klasaArtikal.ProizvId, klasaArtikal.Marka, klasaArtikal.Grupa, klasaArtikal.Rang, 1, 1, 1, UlaznaCijenaBezPDVa, 0, 0)
        If mojPop.PopustUkupno > 0 Then
            oPopustZaNC = FMDec(UlaznaCijenaBezPDVa - (UlaznaCijenaBezPDVa * mojPop.PopustUkupno) / 100, gNC)
        Else : oPopustZaNC = FMDec(UlaznaCijenaBezPDVa, gNC)
        End If

        Dim AGP_MARZA_ As Decimal
        ' The margin comes from the cached group table found by group key; an article with an
        ' empty group keeps a margin of 0.
        If Not String.IsNullOrEmpty(grupa) Then _
         AGP_MARZA_ = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(grupa).Item("AGP_MARZA")

        Dim MP_Mzz As Decimal
        Dim MPC As Decimal

        ' A CD_FIKSNANC other than "0" keeps the row's retail prices and lowers the net price only
        ' when the discount makes it lower. With "0" everything is recomputed: net 180 and margin
        ' 20 give 216 without VAT (rounded to gZ), and tariff "E" gives 216 * 1.17 = 252.72.
        If gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_FIKSNANC) <> "0" Then
            If oPopustZaNC < UlaznaCijenaBezPDVa Then
                gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_NCNETO, oPopustZaNC)
            Else
                oPopustZaNC = UlaznaCijenaBezPDVa
            End If
            MP_Mzz = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENABEZ)
            MPC = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENASA)
        Else
            gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_NCNETO, oPopustZaNC)
            gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_POPUSTPOS, mojPop.PopustUkupno)
            MP_Mzz = FMDec(oPopustZaNC * (1 + (AGP_MARZA_ / 100)), gZ)
            If Me.gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_TARIFA) = "E" Then
                MPC = FMDec(MP_Mzz * 1.17D, 2)
            Else
                MPC = FMDec(MP_Mzz, 2)
            End If
            gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_CIJENABEZ, MP_Mzz)
            gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_CIJENASA, MPC)
            gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_MARZAPOS, AGP_MARZA_)
        End If

        ' Persists the values computed above, whichever branch ran, together with the row's
        ' CD_FIKSNANC.
        classCjenovnik.CD_AzurirajSamoJedanArtikalCjenovnika(CInt(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_ID)), Sifra, Naziv, oPopustZaNC, mojPop.PopustUkupno, AGP_MARZA_, MP_Mzz, MPC, gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_FIKSNANC))
        mojPop.Dispose()
    End Sub

    Private Sub cm_SetovanjeArtikla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_SetovanjeArtikla.Click
        SetovanjeArtikla()
    End Sub

    ''' <summary>
    ''' Unpairing clears the code in three places: the database through classCjenovnik, the grid
    ''' cell, and the cached table row found by ID.
    ''' </summary>
    Private Sub cm_RazduziParSifri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_RazduziParSifri.Click
        If gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue Or gvCjeneDobavljaca.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub

        Dim ZaID As Integer = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_ID)
        classCjenovnik.CD_AzurirajSamoSifru_i_Status(ZaID, "", gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_FIKSNANC))
        gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_SIFRA, "")
        If puniCjenovnikDobavljacaDT IsNot Nothing Then
            puniCjenovnikDobavljacaDT.Rows.Find(ZaID).Item("CD_SIFRA") = String.Empty
            ' AcceptChanges keeps the cleared code from showing as a pending row change in the
            ' cached table.
            puniCjenovnikDobavljacaDT.AcceptChanges()
        End If
    End Sub


    ''' <summary>
    ''' Same enabling rules as the cm menu, applied to the focused view of GCCjenDobav2 and its
    ''' second set of columns.
    ''' </summary>
    Private Sub cm4_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm4.Opening

        Dim moja As String
        Dim cControl As ColumnView = GCCjenDobav2.FocusedView
        moja = NullToPrazno(cControl.GetRowCellValue(cControl.FocusedRowHandle, colCD_SIFRA2).ToString)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If moja = "" Then
                cm4_RazduziParSifri.Enabled = False
                cm4_RazduziParSifri.Text = LR(3109)
                cm4_UparivanjeSifre.Enabled = True
            Else
                cm4_RazduziParSifri.Enabled = True
                cm4_RazduziParSifri.Text = LR(3109) & " " & moja
                cm4_UparivanjeSifre.Enabled = False
            End If
        Else
            cm4_RazduziParSifri.Enabled = False
            cm4_UparivanjeSifre.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Needs a focused article in gvCijene and a focused supplier row. The cached row is paired
    ''' through UparivanjeArtikala1u1, and its resulting prices are then copied into the visible row
    ''' so the grid matches the cache.
    ''' </summary>
    Private Sub cm4_UparivanjeSifre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm4_UparivanjeSifre.Click
        If gvCijene.FocusedRowHandle = Int32.MinValue Or gvCijene.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        If gvCjenDobav2.FocusedRowHandle = Int32.MinValue Or gvCjenDobav2.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub

        Dim ZaID As Integer = gvCjenDobav2.GetFocusedRowCellValue(colCD_ID2)
        If puniCjenovnikDobavljacaDT IsNot Nothing Then
            Dim drCD As DataRow = puniCjenovnikDobavljacaDT.Rows.Find(ZaID)
            If drCD IsNot Nothing Then
                UparivanjeArtikala1u1(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA), drCD)
                drCD.AcceptChanges()
                puniCjenovnikDobavljacaDT.AcceptChanges()
                gvCjenDobav2.SetFocusedRowCellValue(colCD_SIFRA2, gvCijene.GetFocusedRowCellValue(colSKC_SIFRA))
                gvCjenDobav2.SetFocusedRowCellValue(colCD_NCNETO2, drCD.Item("CD_NCNETO"))
                gvCjenDobav2.SetFocusedRowCellValue(colCD_POPUSTPOS2, drCD.Item("CD_POPUSTPOS"))
                gvCjenDobav2.SetFocusedRowCellValue(colCD_CIJENABEZ2, drCD.Item("CD_CIJENABEZ"))
                gvCjenDobav2.SetFocusedRowCellValue(colCD_CIJENASA2, drCD.Item("CD_CIJENASA"))
                gvCjenDobav2.SetFocusedRowCellValue(colCD_MARZAPOS2, drCD.Item("CD_MARZAPOS"))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Besides the database, grid cell and cache, the code is also cleared on the matching row of
    ''' the main price-list grid, found by CD_ID.
    ''' </summary>
    Private Sub cm4_RazduziParSifri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm4_RazduziParSifri.Click
        If gvCjenDobav2.FocusedRowHandle = Int32.MinValue Or gvCjenDobav2.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        Dim ZaID As Integer = gvCjenDobav2.GetFocusedRowCellValue(colCD_ID2)
        classCjenovnik.CD_AzurirajSamoSifru_i_Status(ZaID, "", gvCjenDobav2.GetFocusedRowCellValue(colCD_FIKSNANC2))
        gvCjenDobav2.SetFocusedRowCellValue(colCD_SIFRA2, "")

        Dim myIndex As Integer = gvCjenDobav2.GetFocusedDataSourceRowIndex
        Dim gv As ColumnView = DirectCast(Me.GControl.FocusedView, ColumnView)
        gv.BeginUpdate()


        Dim handle As Integer = 0
        ' Any exception during the lookup is ignored, so EndUpdate below still runs and the view
        ' is never left locked.
        Try
            handle = gv.LocateByValue(handle, colCD_ID, ZaID)
            If Not handle = Int32.MinValue Then
                gvCjeneDobavljaca.SetRowCellValue(handle, colCD_SIFRA, "")
                gvCjeneDobavljaca.GetDataSourceRowIndex(handle)

            End If

        Catch ex As Exception

        End Try
        gv.EndUpdate()

        If puniCjenovnikDobavljacaDT IsNot Nothing Then
            puniCjenovnikDobavljacaDT.Rows.Find(ZaID).Item("CD_SIFRA") = String.Empty
            puniCjenovnikDobavljacaDT.AcceptChanges()
        End If
    End Sub


    ''' <summary>
    ''' Switches to the price-list tab, sorts by original number and clears column filters. If all
    ''' suppliers ("%") are already selected it only refreshes the row count; otherwise
    ''' brisiFilterNaCjenovniku is set before the supplier combo is changed to "%".
    ''' </summary>
    Private Sub cm_UparivanjeArtikalaCjenovnik_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_UparivanjeArtikalaCjenovnik.Click

        If Me.gvCijene.FocusedRowHandle = Int32.MinValue Or Me.gvCijene.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        xTC.SelectedTabPageIndex = 1       'Prelazak na tab
        ProgressStanja.Visible = True

        gvCjeneDobavljaca.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colCD_ORGBROJ, ColumnSortOrder.Ascending)})

        gvCjeneDobavljaca.BeginUpdate()
        gvCjeneDobavljaca.ClearColumnsFilter()
        gvCjeneDobavljaca.EndUpdate()

        If cboIzborDobavljaca.EditValue = "%" Then
            SetHourGlass(False) : ProgressStanja.Visible = False
            lblCount.Text = CType(Me.GControl.DataSource, DataTable).Rows.Count
            Exit Sub
        End If
        brisiFilterNaCjenovniku = True
        cboIzborDobavljaca.EditValue = "%"

    End Sub

    ''' <summary>
    ''' Does nothing while the article-setting panel is already open.
    ''' </summary>
    Private Sub cm_SetovanjeArtiklaCjenovnik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_SetovanjeArtiklaCjenovnik.Click
        If Me.gcSetovanjeArtiklaCjen.Visible Then Exit Sub
        SetovanjeArtiklaNaCjenovniku()
    End Sub

    Private Sub cmStanjeKodDobavljaca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_stanjeKodDobavljaca.Click
        If gvCijene.FocusedRowHandle = Int32.MinValue Or gvCijene.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub
        PregledKodDobavljaca(gvCijene.GetFocusedRowCellValue(colART_ORGBROJ))
    End Sub

    ''' <summary>
    ''' Opens the min/max dialog modally for the focused article's code and name.
    ''' </summary>
    Private Sub cm_OdredjivanjeMinimumMaximum_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_OdredjivanjeMinimumMaximum.Click
        If gvCijene.FocusedRowHandle = Int32.MinValue Or gvCijene.FocusedRowHandle = Int32.MinValue + 1 Then Exit Sub

        Using frm = New CjenDobavMinMax
            frm.mySifra = gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)
            frm.myNaziv = gvCijene.GetFocusedRowCellValue(colART_NAZIV)
            frm.ShowDialog(Me)
        End Using

    End Sub

#End Region

End Class
