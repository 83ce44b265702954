' Handles several actions of the supplier-order form: switching the header list between the
' "Dnevnik" view and the other view, importing order items from an Excel sheet, showing maximum
' quantities on the items, emailing the order report, and opening article info. The Excel import
' runs in two stages. btnImportExcel opens an import dialog that calls back into
' ExcellCallBack_Simple with the sheet's DataTable. That callback resolves codes against the
' cached article, barcode and warehouse-price tables, then sends the table to a cloud service for
' the focused header. Both email menu entries end in SlanjeEmaila_bez_i_sa_CC, and most actions
' read the focused header row of GVZag.
Imports LineWin
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.modMain
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije
Imports LineWin.classArtikal
Imports LineWin.classCjenovnik
Imports LineWin.classPartneri
Imports LineWin.classGKDnevni

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Delegati"
    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(myDT As DataTable)
    Public Delegate Sub ToDoDelegat()
#End Region



    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        ' isLoading blocks re-entry while the headers are reloaded, because repopulating the grid
        ' can raise further change events.
        If Not isLoading Then
            isLoading = True
            ' "Dnevnik" selects mode 0 and any other value selects mode 1;
            ' PopulateGridZaglavljaSinhrono presumably reads myPRIKAZ, so it must be set before
            ' the reload.
            If cboGodina.EditValue = "Dnevnik" Then
                myPRIKAZ = 0
            Else
                myPRIKAZ = 1
            End If
            PopulateGridZaglavljaSinhrono()
            ' After the reload the item grid follows the newly focused header. With no headers,
            ' the item grid is emptied and the button states are recomputed instead.
            If GVZag.RowCount > 0 Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            Else
                GCSta.DataSource = Nothing
                ButtonsEnabled()
            End If
            isLoading = False
        End If
    End Sub


    Private Sub btnImportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The import works only when GVZag's focused handle is neither Int32.MinValue nor
            ' -2147483646, so it runs only on a focused header row.
            If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
                Using F1 As New RMUpitnaImportExcel
                    F1.mySkladiste = _Konto
                    F1.myVS = _vrstaSkladista
                    F1.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    ' The dialog does not import by itself. It hands the sheet's rows back through
                    ' this delegate, with a mode string that ExcellCallBack_Simple checks as "1"
                    ' or "2".
                    F1.CallBackExcel = New ExcelDelegat(AddressOf ExcellCallBack_Simple)
                    ' The layout text shown to the user matches how the callback reads the data:
                    ' column 0 holds the code, the second column is required, and the optional
                    ' price and note columns are found by the names CIJENA and NAPOMENA.
                    F1.myKonvencija = "Kolone: A-Šifra/KatBr/BarKod, B-Količina (Opcija: C-Cijena D-Napomena)"
                    F1.myPosiljalac = "NarudbeDob"
                    F1.ShowDialog(Me)
                End Using
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Validates the imported rows in up to three passes and rewrites column 0 to article codes
    ''' where needed. It stops with a notepad listing on the first pass that finds any problem, and
    ''' only then calls the service and refreshes the items. Every exit path resets the hourglass
    ''' set at the start.
    ''' </summary>
    Private Sub ExcellCallBack_Simple(DT As DataTable, Nacin As String)
        Dim mBrojac As Integer = 0
        Dim mPoruka As String = ""
        Dim stJSON As String = ""
        Dim mKatBr As String
        Dim myRow As DataRow
        Dim DRSmanjeni As DataRow()
        Dim kljucevi As Object()
        ReDim kljucevi(1)
        Dim colCijenaPostoji, colNapomenaPostoji As Boolean
        Dim myDS As DataSet
        Dim myResult As String
        Dim wbsResult As LineWin.CloudRMServisi2.CloudRMServisi2Client

        colCijenaPostoji = False
        colNapomenaPostoji = False

        SetHourGlass(True)

        ' An empty table, or one with fewer than two columns (code plus quantity), skips all
        ' processing; only the hourglass is toggled.
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then

            Try

                '=================== Pretraživanje šifri u Artiklima  1 ================================================================
                If Nacin = "1" Then
                    ' Mode "1" treats column 0 as a catalogue number and replaces it with the
                    ' article code. Any other mode except "2" leaves column 0 as an article code
                    ' as given.
                    While mBrojac <= DT.Rows.Count - 1
                        ' Ucitava vrijednost kataloski Šifra Artikla
                        mKatBr = NullToPrazno(DT.Rows(mBrojac).Item(0)).ToString.Trim
                        If mKatBr <> "" Then
                            ' Pretražuje DT sa svim Artiklima i filtrira na osnovu mKatBr
                            DRSmanjeni = cacheArtikli.Select("ART_KATBR='" & mKatBr.Replace("'", "''") & "'")

                            ' Misses are collected into mPoruka rather than stopping early, so the
                            ' user sees every bad row at once.
                            If DRSmanjeni.Length <= 0 Then
                                mPoruka = mPoruka & "Nema Šifre za kataloški broj " & mKatBr & vbNewLine
                            Else
                                ' Value sa kataloskog je prepisan u value sa šifrom Artikla
                                DT.Rows(mBrojac).Item(0) = DRSmanjeni(0).Item("ART_SIFRA")
                            End If
                        Else
                            mPoruka = mPoruka & "Nema kataloškog broja " & DT.Rows(mBrojac).Item(0) & vbNewLine
                        End If
                        mBrojac = mBrojac + 1
                    End While
                    If mPoruka <> "" Then
                        MyNotePad("Ne postoje šifre u Cijenama za ovo skladište za kataloške:" & vbNewLine & mPoruka)
                        SetHourGlass(False)
                        Return
                    End If

                End If

                '=================== Pretraživanje šifri u Artiklima  2 ================================================================
                If Nacin = "2" Then
                    ' Mode "2" treats column 0 as a barcode. Rows.Find needs cacheArtikalBarkodovi
                    ' to have a single-column primary key on the barcode.
                    While mBrojac <= DT.Rows.Count - 1

                        mKatBr = NullToPrazno(DT.Rows(mBrojac).Item(0)).ToString.Trim

                        If mKatBr <> "" Then

                            myRow = cacheArtikalBarkodovi.Rows.Find(mKatBr)

                            If myRow Is Nothing Then
                                mPoruka = mPoruka & "Nema Šifre za barkod broj " & mKatBr & vbNewLine
                            Else
                                ' Value sa barkoda je prepisan u value sa šifrom Artikla
                                DT.Rows(mBrojac).Item(0) = myRow.Item("ART_SIFRA")
                            End If
                        Else
                            mPoruka = mPoruka & "Nema barkoda broja " & DT.Rows(mBrojac).Item(0) & vbNewLine
                        End If

                        mBrojac = mBrojac + 1
                    End While
                    If mPoruka <> "" Then
                        MyNotePad("Ne postoje šifre u Cijenama za ovo skladište za bar kodove:" & vbNewLine & mPoruka)
                        SetHourGlass(False)
                        Return
                    End If

                End If


                ' Provjera da je unesen Artikal u određenom Skladištu
                '===========================================================

                If DT.Columns.Contains("CIJENA") = False Then
                    colCijenaPostoji = False
                    DT.Columns.Add("CIJENA", GetType(Decimal))
                Else
                    colCijenaPostoji = True
                End If

                If DT.Columns.Contains("NAPOMENA") = False Then
                    colNapomenaPostoji = False
                    DT.Columns.Add("NAPOMENA", GetType(String))
                Else
                    colNapomenaPostoji = True
                End If

                ' mBrojac must be reset here because the code-resolving loops above leave it at
                ' Rows.Count. At this point mPoruka is still empty, since any earlier message
                ' already caused a return.
                mBrojac = 0

                While mBrojac <= DT.Rows.Count - 1

                    ' The two-element key must match cacheSkladCijene's two-column primary key, in
                    ' the order warehouse account then article code. A missing pair means the
                    ' article has no price entry in this warehouse.
                    kljucevi(0) = _Konto
                    kljucevi(1) = DT.Rows(mBrojac).Item(0)

                    myRow = cacheSkladCijene.Rows.Find(kljucevi)

                    If myRow Is Nothing Then
                        ' Value koji ne postoji u Shemu Cijenu
                        mPoruka = mPoruka & DT.Rows(mBrojac).Item(0) & vbNewLine
                    Else
                        ' Value koji postoji u Shemu Cijenu
                        ' Ako kolona nije postojala prepiši iz Cjenovnika (CIJENA) 
                        If Not colCijenaPostoji Then
                            ' The purchase price SKC_NC fills CIJENA only when the sheet had no
                            ' price column. A row missing from the price table keeps a null
                            ' CIJENA, but the run stops at the check below anyway.
                            DT.Rows(mBrojac).Item("CIJENA") = myRow.Item("SKC_NC")
                        End If
                    End If

                    If Not colNapomenaPostoji Then
                        DT.Rows(mBrojac).Item("NAPOMENA") = ""
                    End If

                    mBrojac = mBrojac + 1
                End While


                If mPoruka <> "" Then
                    MyNotePad("Ne postoje šifre u Cijenama za ovo skladište:" & vbNewLine & mPoruka)
                    SetHourGlass(False)
                    Return
                End If

                ' AcceptChanges marks the added values as unchanged before the table is serialised
                ' in the DataSet.
                DT.AcceptChanges()

                ' Kreiranje DataSeta
                myDS = New DataSet("ExportSimple")
                ' A DataTable can belong to only one DataSet; if DT already has one, Add throws
                ' and the outer Catch shows the message.
                myDS.Tables.Add(DT)

                myResult = ""
                wbsResult = New LineWin.CloudRMServisi2.CloudRMServisi2Client()
                wbsResult.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                wbsResult.ClientCredentials.UserName.Password = gAutoLoginPassword
                ' The client gets the auto-login credentials and a service address looked up by
                ' name, so the endpoint does not come from static configuration.
                wbsResult.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

                Try
                    ' Pozivanje servisa za prijenos narudzbi sa excela
                    myResult = wbsResult.NarudzbeDobavljaca_ImportDS_Excel_Simple(gFirmaGUID, GVZag.GetFocusedRowCellValue(colRMZ_ID), myDS, _Konto, _vrstaSkladista, gNC, gZ, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_VALUTA))

                    ' An empty result means success and falls through to the item refresh. A
                    ' result starting with "ERR" becomes a warning. Any other text is shown in the
                    ' notepad and the refresh is skipped.
                    If Not myResult = "" Then
                        If myResult.StartsWith("ERR") Then
                            WarningMessage(myResult)
                            SetHourGlass(False)
                            Return
                        End If
                        SetHourGlass(False)
                        MyNotePad(myResult)
                        Return
                    End If
                Catch ex As Exception
                    SetHourGlass(False)
                    GlobalServiceMessage("ExcellCallBack_Simple", ex.ToString)
                    Return
                Finally
                    ' The Finally block runs even on the Return paths above. Close can throw on a
                    ' faulted channel, and Abort then releases it.
                    Try
                        wbsResult.Close()
                    Catch
                        wbsResult.Abort()
                    End Try
                End Try

                ' The items are reloaded from the server so the grid shows what the service
                ' actually stored for the focused header.
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            Catch ex As Exception
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Return
            End Try


        End If

        SetHourGlass(False)

    End Sub

    Private Sub cm_PrikazMaksimuma_Click(sender As Object, e As EventArgs) Handles cm_PrikazMaksimuma.Click

        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then

            Dim myRMSkl As Short = NullToInt16(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE))
            Dim mySifra As String = ""
            Dim MyCijene As classCjenovnik
            ' The maximum-quantity column is forced visible at position 24, and the view scrolls
            ' to it, even when no values will be filled because the warehouse is 0.
            colMaxKolStavke.VisibleIndex = 24
            GVSta.MakeColumnVisible(colMaxKolStavke)
            If Not myRMSkl = 0 Then
                For i As Integer = 0 To GVSta.RowCount - 1
                    mySifra = GVSta.GetRowCellValue(i, colRMS_SIFRA)
                    ' A price-list object is built per row from the article code and warehouse,
                    ' and its MaxKol value is written to both the grid cell and the underlying
                    ' dtSta row.
                    MyCijene = New classCjenovnik(mySifra, CStr(myRMSkl), 1)
                    GVSta.SetRowCellValue(i, colMaxKolStavke, MyCijene.MaxKol)

                    ' The MaxKolStavke column is created lazily on the first row.
                    ' ViewRowHandleToDataSourceIndex maps the view row to its dtSta row, so
                    ' sorting in the grid does not misplace values.
                    If Not dtSta.Columns.Contains("MaxKolStavke") Then dtSta.Columns.Add("MaxKolStavke", GetType(Decimal))
                    dtSta.Rows(GVSta.ViewRowHandleToDataSourceIndex(i)).Item("MaxKolStavke") = MyCijene.MaxKol
                    ' AcceptChanges after each row keeps these display-only values from being seen
                    ' as pending edits.
                    dtSta.AcceptChanges()

                    MyCijene.Dispose()
                Next
            End If

        End If

    End Sub

    Private Sub cm_Email_Click(sender As Object, e As EventArgs) Handles cm_Email.Click
        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            Dim mPartnerMail As String = ""

            ' The partner is looked up by the header's partner key in the cached partner table. A
            ' missing partner or a null email both yield an empty address.
            Dim partnerRow As DataRow = cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
            If partnerRow IsNot Nothing Then mPartnerMail = NullToPrazno(partnerRow.Item("P_EMAIL"))

            ' Otvaranje email-a samo ako postoji email Adresa kod Partnera
            If String.IsNullOrEmpty(mPartnerMail) Then
                ' Without an address, the user is warned with the partner's name and no email form
                ' is opened.
                WarningMessage(String.Format("{0} {1} {2}", LR(1327, -1), LR(2034, -1).ToLower, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)))
                Return
            End If

            ' Poziv forme
            SlanjeEmaila_bez_i_sa_CC(mPartnerMail, "")

        End If

    End Sub

    Private Sub cm_EmailSaListom_Click(sender As Object, e As EventArgs) Handles cm_EmailSaListom.Click
        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            Dim mPartnerMail As String = ""

            ' Unlike cm_Email_Click, an empty partner address is not rejected here; it is passed
            ' to the CC form as is.
            Dim partnerRow As DataRow = cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
            If partnerRow IsNot Nothing Then mPartnerMail = NullToPrazno(partnerRow.Item("P_EMAIL"))

            ' Poziv forme
            Using f1 As New SlanjeEmailaCCForm
                f1.PartnerToEmail = mPartnerMail
                ' The CC form reports the chosen main address and the CC list back through this
                ' callback, which forwards them to the shared sender.
                f1.SetEmailCallBack = AddressOf SlanjeEmailaCCCallback
                f1.ShowDialog(Me)
            End Using

        End If
    End Sub

    Private Sub SlanjeEmailaCCCallback(OsnovniEMail As String, Emailovi As String)
        ' Slanje Emaila
        SlanjeEmaila_bez_i_sa_CC(OsnovniEMail, Emailovi)
    End Sub

    ''' <summary>
    ''' Builds the subject, attachment name, HTML body and an encrypted sort order for the focused
    ''' order, then hands all of them to Slanje_Emaila_Reporta. The attached report therefore lists
    ''' items in the same order as the item grid.
    ''' </summary>
    Private Sub SlanjeEmaila_bez_i_sa_CC(OsnovniEmail As String, ListaCCEmailova As String)
        Dim mSubject, myFileName As String
        mSubject = ""
        myFileName = ""
        Dim mBody As String = ""   'body is popunjen na dnu ovog procesa

        ' Podešavanje default-nih vrijednosti 
        ' Definiranje Subject-a (MailNaslov)
        mSubject = String.Format("{0} {1}", LR(1172, -1), GVZag.GetFocusedRowCellValue(colRMZ_DOK))  '"Narudžbenica Dob."
        ' Definiranje imena file-a koji se prosljeđuje na mail
        myFileName = String.Format("{0}_{1}", LR(1172, -1), GVZag.GetFocusedRowCellValue(colRMZ_DOK))

        '****SORTIRANJE ZA MAIL *********
        Dim mySortString As String = ""
        Dim TrenutnaKolona As String = ""
        Dim OrderTipa As String = ""
        Dim sCipherData As String = ""

        ' AK IMA BAR JEDNA KOLONA SORT....
        If GVSta.SortedColumns.Count > 0 Then
            ' Each grid sort column is mapped to the SQL column of the report query and handed to
            ' KreirajSort together with the accumulating mySortString. For example, ART_NAZIV
            ' sorted descending gives "dbo.tblArtikli.ART_NAZIV DESC".
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                ' POLJE KOJE SE NALAZI NA TOJ POZ KOLONE
                TrenutnaKolona = GVSta.SortedColumns.Item(i).FieldName
                Dim sortOrder As DevExpress.Data.ColumnSortOrder = GVSta.SortedColumns.Item(i).SortOrder
                OrderTipa = sortOrder.ToString

                ' ASC/DESC
                If OrderTipa = "Ascending" Then
                    OrderTipa = "ASC"
                Else
                    OrderTipa = "DESC"
                End If
                Select Case TrenutnaKolona

                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySortString)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & OrderTipa, mySortString)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & OrderTipa, mySortString)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & OrderTipa, mySortString)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & OrderTipa, mySortString)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & OrderTipa, mySortString)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & OrderTipa, mySortString)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & OrderTipa, mySortString)
                    Case "RMS_POS_UDIOZAVODA"
                        KreirajSort("dbo.tblRMSta.RMS_POS_UDIOZAVODA " & OrderTipa, mySortString)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & OrderTipa, mySortString)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & OrderTipa, mySortString)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & OrderTipa, mySortString)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & OrderTipa, mySortString)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & OrderTipa, mySortString)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & OrderTipa, mySortString)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & OrderTipa, mySortString)
                    Case "RMS_ZAVISNI_NIV"
                        KreirajSort("dbo.tblRMSta.RMS_ZAVISNI_NIV " & OrderTipa, mySortString)
                    Case "RMS_UNESENIBARKOD"
                        KreirajSort("dbo.tblRMSta.RMS_UNESENIBARKOD " & OrderTipa, mySortString)
                    ' Fields with no SQL mapping, including an empty field name, fall back to
                    ' RMS_ID ascending.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySortString)

                End Select
            Next

        Else
            ' With no grid sorting, the report is ordered by item ID.
            mySortString = "dbo.tblRMSta.RMS_ID ASC"
        End If

        sCipherData = ""
        Dim Klucic As String = String.Empty
        Klucic = String.Empty
        ' The sort string is encrypted, and the key variable is prefixed to the cipher text. The
        ' report therefore receives a single string in the parameter array.
        sCipherData = EncryptString(mySortString, Klucic)
        sCipherData = Klucic & sCipherData

        ' Body mail-a
        mBody = String.Format("Poštovani,<br />" &
          "U prilogu je {0} od {1}<br />" &
          "S poštovanjem,<br />{2} {3}", mSubject, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GetUser.Prezime, GetUser.Ime)

        ' Dodatak na kraju mail-a sve o Lineu 
        mBody = mBody & Get_sBody_Dodatak()

        ' Slanje Emaila pomocu metoda
        Slanje_Emaila_Reporta("RMNarudzbeDOB", {LR(1172, -1), GVZag.GetFocusedRowCellValue(colRMZ_ID), sCipherData, Nothing}, myFileName, OsnovniEmail, mSubject, mBody, ListaCCEmailova, False)

    End Sub

    Private Sub lblSifra_Click(sender As Object, e As EventArgs) Handles lblSifra.Click
        ' The article info form opens non-modally, and only when a code has been typed.
        If Not txtSifra.Text = "" Then
            Dim oArtikal As New RMArtikalInfoForm
            oArtikal.prosljedjenaSifra = txtSifra.Text
            oArtikal.VrstaPoziva = VrstaPozivaEnum.Sifra
            oArtikal.Show()
        End If
    End Sub

End Class


