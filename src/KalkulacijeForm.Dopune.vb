' Members of KalkulacijeForm that its other pieces use but none declares.

Partial Public Class KalkulacijeForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>Sub-kinds of the calculation (RMZ_PodVD, the rgVrstaUnosa values 0 simple, 1 extended, 2 import).</summary>
    Friend NotInheritable Class FinancijskaKartica
        Friend Enum EnumVPTipPodDo2 As Short
            ''' <summary>
            ''' The import calculation (rgVrstaUnosa "uvoZ", value 2): only it saves its lines'
            ''' serial numbers (KalkulacijeForm.SnimanjeStavke.vb, PodVD = 2), and those go to the lines as UCD.
            ''' </summary>
            Pri_KOM = 2
        End Enum
    End Class

    ''' <summary>
    ''' The state by customs tariffs of the focused calculation (KalkulacijaUCDPregledForm, view 0
    ''' "Stanje po Carinskim Tarifama"), opened like the UCD overview of PrintajPopratneDokumente.
    ''' </summary>
    Private Sub KontrolaCarinskihTarifa()
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim pregled As New KalkulacijaUCDPregledForm(0) With {
            .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)),
            .myBrojTransporta = CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI)),
            .myDatumUvoza = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOKPRATECI)),
            .myUCD = CStr(GVZag.GetFocusedRowCellValue(colRMZ_PRIMALAC)),
            .MdiParent = Me.MdiParent}
        pregled.Show()
    End Sub

    ''' <summary>
    ''' The simple Excel import with catalogue numbers in column A: each is turned into its
    ''' article's code (ART_KATBR in the article cache) and the sheet goes on as
    ''' ExcellCallBack_Simple takes it. Unknown numbers are listed and nothing is imported.
    ''' </summary>
    Private Sub ExcellCallBack_SimpleKataloski(DT As DataTable, DummyNacin As String)
        ExcellCallBack_SimplePoKoloni(DT, DummyNacin, classArtikal.cacheArtikli, "ART_KATBR", "Ne postoje kataloški brojevi u artiklima:")
    End Sub

    ''' <summary>The simple Excel import with bar codes in column A, turned into their articles' codes (cacheArtikalBarkodovi) as catalogue numbers are.</summary>
    Private Sub ExcellCallBack_SimpleBarKod(DT As DataTable, DummyNacin As String)
        ExcellCallBack_SimplePoKoloni(DT, DummyNacin, classArtikal.cacheArtikalBarkodovi, "ART_BARKOD", "Ne postoje barkodovi u artiklima:")
    End Sub

    Private Sub ExcellCallBack_SimplePoKoloni(DT As DataTable, DummyNacin As String, Izvor As DataTable, Kolona As String, Poruka As String)
        If DT IsNot Nothing AndAlso DT.Columns.Count > 2 Then
            Dim nepostojeci As String = ""
            For Each r As DataRow In DT.Rows
                Dim nadjeni As DataRow() = Izvor.Select(Kolona & "='" & NullToPrazno(r(0)).Replace("'", "''") & "'")
                If nadjeni.Length = 0 Then
                    nepostojeci &= NullToPrazno(r(0)) & vbCrLf
                Else
                    r(0) = nadjeni(0)("ART_SIFRA")
                End If
            Next
            If nepostojeci <> "" Then
                MyNotePad(Poruka & vbCrLf & nepostojeci)
                Exit Sub
            End If
        End If
        ExcellCallBack_Simple(DT, DummyNacin)
    End Sub

    ''' <summary>
    ''' The BluKids sheet, as it is, to CloudRMServisi2.Kalkulacije_ImportDS_Excel_JalteVex for the
    ''' focused calculation; the answer is read as ExcellCallBack_Simple reads its own (ERR... a
    ''' warning, other text a list), an empty one reloads the lines.
    ''' </summary>
    Private Sub ExcellCallBack_JalteVex(DT As DataTable, DummyNacin As String)
        If DT Is Nothing OrElse DT.Rows.Count = 0 Then Exit Sub
        SetHourGlass(True)
        Dim myDS As New DataSet("ExportSimple")
        myDS.Tables.Add(DT)
        Dim zagID As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Dim cRM As New CloudRMServisi2.CloudRMServisi2Client
        cRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        cRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Dim result As String
        Try
            result = cRM.Kalkulacije_ImportDS_Excel_JalteVex(gFirmaGUID, zagID, myDS, _Konto, VrstaSkladista, gNC, gZ)
            cRM.Close()
        Catch ex As Exception
            cRM.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("ExcellCallBack_JalteVex", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If result.StartsWith("ERR") Then
            WarningMessage(result)
        ElseIf result <> "" Then
            MyNotePad(result)
        Else
            PopulateGridStavke(zagID)
        End If
    End Sub

#Region "Handlers"
    ''' <summary>The Excel import with bar codes in column A (the third simple import of the menu).</summary>
    Private Sub btnImportExcelBarKod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcelBarKod.ItemClick
        If gOnlineOffLine <> OnlineOffLine.OnLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = Int32.MinValue + 2 Then Exit Sub
        Using frmImport As New RMUpitnaImportExcel With {.mySkladiste = _Konto, .myVS = VrstaSkladista, .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID),
                                                          .CallBackExcel = AddressOf ExcellCallBack_SimpleBarKod,
                                                          .myKonvencija = "Kolone: A-Barkod, B-Količina, C-Cijena (NC/FC)   (Opcija: D-MPC, E-POPUST,F-CARTARIFA)"}
            frmImport.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The "..." beside the expiry date: with FEFO 3, an article with a shelf life takes its expiry from the FEFO dialog, as its code's Validating gives it.</summary>
    Private Sub btnPreracunRokovaA_Click(sender As Object, e As EventArgs) Handles btnPreracunRokovaA.Click
        If GetFirma().PracenjeFEFO <> 3 OrElse txtSifraA.Text.Length <> 5 Then Exit Sub
        Dim row As DataRow = classArtikal.cacheArtikli.Rows.Find(txtSifraA.Text)
        If row IsNot Nothing AndAlso row("ART_DANITRAJANJA") > 0 Then Sifra_Validating_Fefo3()
    End Sub

    ''' <summary>The header list as it is shown, previewed through PrintableComponentLink1.</summary>
    Private Sub btnPopis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopis.ItemClick
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub
#End Region

End Class
