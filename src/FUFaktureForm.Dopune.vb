' Members of FUFaktureForm that its callers use but none of its pieces declares.

Partial Public Class FUFaktureForm

    ''' <summary>The document kind the screen works with, set by the caller before Show.</summary>
    Public Property VrstaDokumenta() As VrsteDokumenata
        Get
            Return myVrstaDokumenta
        End Get
        Set(ByVal value As VrsteDokumenata)
            myVrstaDokumenta = value
        End Set
    End Property

    ''' <summary>
    ''' The year box: the journal of the current year and the journal of earlier years (the two
    ''' entries cboGodina_EditValueChanged tells apart), then, online, the years that hold service
    ''' invoices of this kind.
    ''' </summary>
    Private Sub PopulateCboGodina()
        If xDTGodine Is Nothing Then xDTGodine = New DataTable("Godine")
        GodineThread = PopuniCboGodina(Me, cboGodina, xDTGodine, myVrstaDokumenta, AddressOf DisplayDataGodine, bDodaoGodineKol,
                                       "Dnevnik (Tekuća godina)", "Dnevnik (Tekuća godina)", "Dnevnik (Prethodne godine)", "Dnevnik (Prethodne godine)")
    End Sub

    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' The invoice headers of the warehouse at once (classRMZag.PopulateGridZagFakt): both journal
    ''' entries load the journal (kind 0), another entry is read as FaktureForm's year box reads
    ''' it; the first header is focused.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        Dim tip, GOD, GOD1 As Int16
        If myPRIKAZ <> 0 Then GodineIzVrijednosti(cboGodina.EditValue, tip, GOD, GOD1)
        dtZag = classRMZag.PopulateGridZagFakt(CStr(mySklad), CShort(myVrstaDokumenta), tip, GOD1, GOD)
        VeziIFokusirajPrvi(GCZag, GVZag, dtZag)
        SetHourGlass(False)
    End Sub

    ''' <summary>The lines of one invoice (classRMSta.PopulateGridStaFakt) in both line grids, the first focused.</summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        dtSta = classRMSta.PopulateGridStaFakt(ZagID)
        GCSta2.DataSource = dtSta
        VeziIFokusirajPrvi(GCSta, GVSta, dtSta)
    End Sub

    Private Sub ButtonsEnabled()
        OmoguciDugmadDokumenta(myPRIKAZ = 0, GVZag.RowCount > 0, GVSta.RowCount > 0, btnNovoZaglavlje, btnIzmjeniZaglavlje, btnNovaStavka, btnIzmjeniStavku, btnKnjizi, btnPrint)
    End Sub

    ''' <summary>
    ''' Starts a new line of the focused invoice: cleared editors, a new clSta under a temporary
    ''' id. From the button (pritisnutoJeDugme) the line panel opens as well; ViseArtikalaCallback
    ''' calls it without, between its saved lines.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        zagID = GVZag.GetFocusedRowCellValue(colID)
        ClearStavke()
        If pritisnutoJeDugme Then LockBasicWindow(2)
        isNew = True
        clSta = New classRMSta()
        staID = NewInt()
        txtSifra.Focus()
    End Sub

    ''' <summary>The answer of classRMSnimiZagAsync for a saved header.</summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        If ZavrsiSnimanjeReda(GVZag, colID, OldID, newID, sMessage) Then btnNovaStavka.Enabled = True
    End Sub

#Region "Handlers"
    ''' <summary>The lines of the focused invoice, as FaktureForm shows them.</summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    Private Sub GVZagGVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown, GVSta.MouseDown
        FaktureForm.PokaziMenuKolona(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
    End Sub
#End Region

#Region "Servisi"
    ''' <summary>
    ''' Invoices from pro-formas (or, on the pro-forma screen, the pro-formas themselves) through
    ''' FaktureServisiForm for service invoices (isFU, warehouse 1 as the screen's other pieces use);
    ''' a created invoice comes back through PopulateCallBack.
    ''' </summary>
    Private Sub btnServisPredracuni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPredracuni.ItemClick
        Using FS As New FaktureServisiForm With {.myVrstaDokumenta = myVrstaDokumenta, .myVrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste,
                                                 .mySkladiste = 1, .isFU = True, .myPosiljalac = "Fakture"}
            If GVZag.FocusedRowHandle >= 0 AndAlso myVrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then FS.myID = GVZag.GetFocusedRowCellValue(colID)
            FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
            FS.ShowDialog(Me)
        End Using
    End Sub
#End Region

End Class
