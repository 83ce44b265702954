' Builds a printable transfer-calculation report in the constructor. It fetches the document's
' item rows, and any dependent-cost rows, from the CloudRMServisi web service into a DataSet,
' rewrites columns in memory, and copies the item table into the report's RmIzvjestaji1 dataset.
' The rewrites run in a fixed order: barcodes fill ART_KATBR, cost and margin columns are zeroed
' for users without profit rights, package counts are appended to names, and under the Braravik
' licence ART_KATBR takes a warehouse description and the table is re-sorted by it. Labels then
' get texts from LR, and Vrsta decides which columns stay visible and where the rest move.
Imports DevExpress.XtraReports.UI
Partial Public Class RMPrijenosnicaKalkReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Takes the document IDs, a sort string that is encrypted before it is sent, the layout
    ''' variant Vrsta, and whether barcodes should fill the catalogue column. VS2 is not read in
    ''' this constructor.
    ''' </summary>
    <CodeAnalysis.SuppressMessage("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors")>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal mySort As String, ByVal Vrsta As Byte, ByVal VS2 As Short, ByVal isBarKod As Boolean, ByVal pod_VD As Short)
        MyBase.New()
        Me.InitializeComponent()

        ' The service call fills this DataSet. Table 0 holds the item rows and is later found by
        ' the name "Prijenosnice". When there is a table 1, it holds the dependent-cost rows.
        Dim ds As New DataSet("Izvjestaji1")

        Dim SQLServ As New CloudRMServisi.CloudRMServisiClient()
        Dim error_status As String = String.Empty

        ' Credentials and endpoint must be set before the first call, because the channel opens on
        ' that call.
        SQLServ.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        SQLServ.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        SQLServ.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi"))

        Dim pom, myKey As String
        myKey = ""
        ' The sort string is passed through EncryptString together with myKey, and myKey is then
        ' put in front of the result. That combined string is what the service receives.
        pom = EncryptString(mySort, myKey)
        pom = myKey & pom
        Try
            error_status = SQLServ.PRI_PrintIzvjestaje(gFirmaGUID, RMZ_ID, RMZ_OTAC_ID, pom, pod_VD, ds)
            ' A non-empty status only shows a warning. Processing continues with whatever the
            ' DataSet holds.
            If Not String.IsNullOrEmpty(error_status) Then
                WarningMessage(error_status)
            End If

            SQLServ.Close()
        Catch ex As Exception
            ' Abort rather than Close, because a faulted channel cannot be closed cleanly. After
            ' the exit the report keeps only its designer layout, with no data and no localized
            ' labels.
            SQLServ.Abort()
            GlobalServiceMessage("RMPrijenosnicaKalkReport", ex.ToString)
            Exit Sub
        End Try

        If isBarKod Then
            Dim FirmaArtBarkodovi As classArtikalBarkodovi
            Dim BarPR As String = ""
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' An entered barcode takes priority. Only rows without one look up the item's
                ' first own barcode. Either way the value overwrites ART_KATBR, so the Braravik
                ' step below sees barcodes in that column.
                BarPR = NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD"))
                If BarPR = "" Then
                    'pronađi vlastite barkodove u skladištu za taj stavak dok.
                    FirmaArtBarkodovi = New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
                    ds.Tables(0).Rows(i).Item("ART_KATBR") = FirmaArtBarkodovi.DajPrviBarKod_LINQ()
                    FirmaArtBarkodovi.Dispose()
                Else
                    ds.Tables(0).Rows(i).Item("ART_KATBR") = BarPR
                End If
            Next
            ds.AcceptChanges()
        End If

        For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
            ' Users whose Profit right is 0 get every cost, margin and margin-percent column set
            ' to 0. These figures then print as zeros whatever Vrsta hides.
            If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
                ds.Tables(0).Rows(j).Item("RMS_FC") = 0D
                ds.Tables(0).Rows(j).Item("RMS_ZAVISNI_NIV") = 0D
                ds.Tables(0).Rows(j).Item("SaSkladNC") = 0D
                ds.Tables(0).Rows(j).Item("SaSkladMarza") = 0D
                ds.Tables(0).Rows(j).Item("NaSkladNC") = 0D
                ds.Tables(0).Rows(j).Item("NaSkladMarza") = 0D
                ds.Tables(0).Rows(j).Item("RMS_ULAZNV") = 0D
                ds.Tables(0).Rows(j).Item("RMS_ULAZMARZAV") = 0D
                ds.Tables(0).Rows(j).Item("RMS_IZLAZNV") = 0D
                ds.Tables(0).Rows(j).Item("RMS_IZLAZMARZAV") = 0D
                ds.Tables(0).Rows(j).Item("SaSkladMarzaPosto") = 0D
                ds.Tables(0).Rows(j).Item("NaSkladMarzaPosto") = 0D
            End If
        Next

        '3.06.2020.
        Dim Pakovanje As Decimal = 0
        For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Dim artikal As New classArtikal(CStr(ds.Tables(0).Rows(j).Item("RMS_SIFRA")))
            ' Items without a package size, or with a package size of 0, keep their name
            ' unchanged. For example, RMS_Ulaz 25 with Pakovanje 10 gives 2.5, and the name gets "
            ' Pak:2.50 " appended.
            Pakovanje = NullToNula(artikal.Pakovanje)
            If Pakovanje > 0 Then
                Pakovanje = FMDec(CDec(ds.Tables(0).Rows(j).Item("RMS_Ulaz") / Pakovanje), 2)
                ds.Tables(0).Rows(j).Item("ART_NAZIV") = ds.Tables(0).Rows(j).Item("ART_NAZIV") & " Pak:" & FormatNumber(Pakovanje, 2) & " "
            End If
            artikal.Dispose()
        Next
        '<3.06.2020.

        If ImaLicencuBraravik() Then
            ' This two-element key is matched against the primary key of cacheSkladCijene: the
            ' source warehouse ID first, then the item code. Rows with no match keep their
            ' ART_KATBR.
            Dim lookupValue(1) As Object
            Dim rowSkladCijene As DataRow
            For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                lookupValue(0) = ds.Tables(0).Rows(j).Item("SaSkladID")
                lookupValue(1) = ds.Tables(0).Rows(j).Item("RMS_SIFRA")
                rowSkladCijene = classCjenovnik.cacheSkladCijene.Rows.Find(lookupValue)
                If rowSkladCijene IsNot Nothing Then
                    ' A non-blank ART_KATBR is moved into the name as a prefix, "KATBR - name",
                    ' before SKC_OPIS overwrites it. The catalogue value therefore stays visible
                    ' on the report.
                    If Not String.IsNullOrWhiteSpace(ds.Tables(0).Rows(j).Item("ART_KATBR")) Then
                        ds.Tables(0).Rows(j).Item("ART_NAZIV") = ds.Tables(0).Rows(j).Item("ART_KATBR") & " - " & ds.Tables(0).Rows(j).Item("ART_NAZIV")
                    End If
                    ds.Tables(0).Rows(j).Item("ART_KATBR") = rowSkladCijene("SKC_OPIS")
                End If
            Next
            ds.Tables(0).AcceptChanges()
            ds.AcceptChanges()

            Dim dv As DataView = New DataView(ds.Tables(0))
            ' After the swap the table is ordered by the SKC_OPIS descriptions, plus the original
            ' values of rows that had no price-list match.
            dv.Sort = "ART_KATBR ASC"
            ' ToTable() keeps the source table's name, so the sorted copy is still found as
            ' "Prijenosnice". Removing and adding moves it to the end of the table list. The tables
            ' before it are then moved behind it, so it sits at index 0 again.
            ds.Tables.Remove(ds.Tables(0))
            Dim tblSortirana As DataTable = dv.ToTable()
            ds.Tables.Add(tblSortirana)
            ' For example, [Prijenosnice, costs] becomes [costs] after the remove, then [costs,
            ' sorted] after the add. One pass of this loop gives [sorted, costs], which keeps
            ' ds.Tables(1) pointing at the costs below.
            Do While ds.Tables(0) IsNot tblSortirana
                Dim tblPomak As DataTable = ds.Tables(0)
                ds.Tables.Remove(tblPomak)
                ds.Tables.Add(tblPomak)
            Loop
        End If
        ds.Tables(0).AcceptChanges()
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so a copy is added. The copy also survives
        ' the later ds.Dispose.
        RmIzvjestaji1.Tables.Add(ds.Tables("Prijenosnice").Copy)

        If ds.Tables.Count > 1 Then
            lblZT.Visible = True

            ' Builds a fixed-width text block. Each name is padded to 25 characters and each
            ' amount right-aligned in 20, so the columns line up in a monospaced label. Longer
            ' names are not cut and push their row out of line.
            Dim myTRText As String = "ZAVISNI TROŠKOVI:                         IZNOS            OSNOVICA                 PDV" & vbCrLf
            For i As Integer = 0 To ds.Tables(1).Rows.Count - 1
                ' Rows with TRO_CARINA 4 show the amount net of tax. For example, KZ_IZNOS 117
                ' with KZ_PDV 17 prints as 100.00. All other rows print KZ_IZNOS as it is.
                If ds.Tables(1).Rows(i).Item("TRO_CARINA") = 4 Then
                    myTRText = myTRText & NullToPrazno(ds.Tables(1).Rows(i).Item("TRO_NAZIV")).PadRight(25, " "c).ToUpper & ": " &
                        FormatNumber(ds.Tables(1).Rows(i).Item("KZ_IZNOS") - ds.Tables(1).Rows(i).Item("KZ_PDV"), 2).PadLeft(20, " "c) &
                        FormatNumber(ds.Tables(1).Rows(i).Item("KZ_OSNOVICA"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i).Item("KZ_PDV"), 2).PadLeft(20, " "c) & vbCrLf
                Else
                    myTRText = myTRText & NullToPrazno(ds.Tables(1).Rows(i).Item("TRO_NAZIV")).PadRight(25, " "c).ToUpper & ": " &
                        FormatNumber(ds.Tables(1).Rows(i).Item("KZ_IZNOS"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i).Item("KZ_OSNOVICA"), 2).PadLeft(20, " "c) &
                        FormatNumber(ds.Tables(1).Rows(i).Item("KZ_PDV"), 2).PadLeft(20, " "c) & vbCrLf
                End If
            Next
            lblZT.Text = myTRText
        End If

        ds.Dispose()

        FixedResursi()
        ' The company address line combines the address with both tax identifiers.
        lblAdresa.Text = GetFirma.Adresa & " JIB:" & GetFirma.JIB & ", PIB: " & GetFirma.PIB
        lblGrad.Text = GetFirma.ZIP & "-" & GetFirma.GradIme
        lblBroj.Text = LR(369)
        lblDatum.Text = LR(261)
        lblSaSkladista.Text = LR(2107)
        lblNaSkladiste.Text = LR(2108)
        lblRBr.Text = LR(481)
        lblSifra.Text = LR(181)
        lblKataloski.Text = LR(340)
        lblNaziv.Text = LR(336) & " (" & LR(338) & ") " & LR(200)
        ' Under the Braravik licence the catalogue column holds the warehouse description, and the
        ' name starts with the catalogue number. Both headers are replaced to match that.
        If ImaLicencuBraravik() Then
            lblKataloski.Text = LR(2237)
            lblNaziv.Text = LR(340) & " " & LR(336) & " (" & LR(338) & ") " & LR(200)
        End If
        lblKolicina.Text = LR(929)
        lblNC.Text = LR(1081)
        lblPorez.Text = LR(1970)
        lblMarza.Text = LR(1035)
        lblMPC.Text = LR(1998)
        lblVPC.Text = LR(1995)

        lblRBRP.Text = LR(481)
        lblSifraP.Text = LR(181)
        lblKataloskiP.Text = LR(340)
        lblNazivP.Text = LR(336) & " (" & LR(338) & ") " & LR(200)
        lblKolicinaP.Text = LR(929)
        lblNCP.Text = LR(1081)
        lblPorezP.Text = LR(1970)
        lblMarzaP.Text = LR(1035)
        lblMPCP.Text = LR(1998)
        lblVPCP.Text = LR(1995)

        lblMasa.Text = LR(342) & " " & LR(824) & "/" & LR(778) & ":"

        lblKreirao.Text = "(" & LR(1226).ToLower & ")"
        lblPredao.Text = LR(916)
        lblPrimio.Text = LR(917)

        ' The decimal places come from global precision settings. For example, gK = 3 gives
        ' "{0:n3}" for quantities. These calls reach only the first binding of each field.
        fldKolicina.DataBindings.Item(0).FormatString = "{0:n" & gK & "}"
        fldNC.DataBindings.Item(0).FormatString = "{0:n" & gNC & "}"
        fldMarza.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
        fldVPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"

        ' Any Vrsta other than the listed values keeps the designer's title and the full column
        ' set.
        Select Case Vrsta
            Case 0, 10 'Prepisano
                txtTitle.Text = LR(1213).ToUpper & "/" & LR(1307).ToUpper
            Case 1 'Prepisano
                txtTitle.Text = LR(1250).ToUpper & "/" & LR(1307).ToUpper
                lblNC.Visible = False
                lblNCP.Visible = False
                fldNC.Visible = False
                fldNV.Visible = False
                fldNVSuma.Visible = False
                lblMarza.Visible = False
                lblMarzaP.Visible = False
                fldMarza.Visible = False
                fldMarzaV.Visible = False
                fldMarzaVSuma.Visible = False
                lblZavTR.Visible = False
                lblZavTRP.Visible = False
                fldZavTR.Visible = False
                fldZavisniV.Visible = False
                fldZavisniSuma.Visible = False

                ' With the purchase-price, margin and dependent-cost totals hidden, the tax total
                ' moves to the left edge and widens to 585.
                fldPorezVSuma.LocationF = New System.Drawing.PointF(0.0!, 0.0!)
                fldPorezVSuma.SizeF = New System.Drawing.SizeF(585.0!, 18.0!)

                ' Quantity moves left to x = 455 into the space the hidden columns leave, and the
                ' name widens to fill it. Header, page-header and detail controls are moved
                ' together so the columns stay aligned.
                lblKolicina.LocationF = New System.Drawing.PointF(455, 213.92)
                lblNaziv.SizeF = New System.Drawing.SizeF(347.44, 34.0)
                lblKolicinaP.LocationF = New System.Drawing.PointF(455, 33.36)
                lblNazivP.SizeF = New System.Drawing.SizeF(347.44, 34.0)
                fldKolicina.LocationF = New System.Drawing.PointF(455, 0)
                fldRok.LocationF = New System.Drawing.PointF(455, 17)
                fldNaziv.SizeF = New System.Drawing.Size(347, 34)
            Case 2, 21 'Prepisano + bez prodajnih
                txtTitle.Text = LR(1250).ToUpper & "/" & LR(1307).ToUpper


                lblNC.Visible = False
                lblNCP.Visible = False
                fldNC.Visible = False
                fldNV.Visible = False
                fldNVSuma.Visible = False
                lblMarza.Visible = False
                lblMarzaP.Visible = False
                fldMarza.Visible = False
                fldMarzaV.Visible = False
                fldMarzaVSuma.Visible = False


                lblPorez.Visible = False
                lblPorezP.Visible = False
                fldPorez.Visible = False
                fldPorezV.Visible = False
                fldPorezVSuma.Visible = False

                lblMPC.Visible = False
                lblMPCP.Visible = False
                fldMPC.Visible = False
                fldMPV.Visible = False
                fldMPVSuma.Visible = False

                lblVPC.Visible = False
                lblVPCP.Visible = False
                fldVPC.Visible = False
                fldVPV.Visible = False
                fldVPVSuma.Visible = False

                lblZavTR.Visible = False
                lblZavTRP.Visible = False
                fldZavTR.Visible = False
                fldZavisniV.Visible = False
                fldZavisniSuma.Visible = False


                ' Here the tax and retail/wholesale price columns are hidden as well. Quantity
                ' therefore moves further right, to x = 661, and the name widens to about 553.
                lblKolicina.LocationF = New System.Drawing.PointF(661, 213.92)
                lblNaziv.SizeF = New System.Drawing.SizeF(553.44, 34.0)
                lblKolicinaP.LocationF = New System.Drawing.PointF(661, 33.36)
                lblNazivP.SizeF = New System.Drawing.SizeF(553.44, 34.0)
                fldKolicina.LocationF = New System.Drawing.PointF(661, 0)
                fldRok.LocationF = New System.Drawing.PointF(661, 17)
                fldNaziv.SizeF = New System.Drawing.Size(553, 34)
        End Select

        ' This runs after the licence-based header text, so for Vrsta 10 and 21 this text replaces
        ' it.
        If Vrsta = 10 Or Vrsta = 21 Then
            lblKataloski.Text = LR(339)
            lblKataloskiP.Text = LR(339)
        End If

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima = True Then
            ' Only the first letter of Prezime is taken; an empty Prezime gives none.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
