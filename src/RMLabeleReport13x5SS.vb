' Builds the data behind a label report and binds it to the report, all inside the constructor.
' Rows come from the CloudRM service, either for a document, keyed by RMZ_ID plus an encrypted
' sort string, or for a caller-supplied item table DT. The steps then run in a fixed order on the
' first returned table: fill barcodes, add DT items the service did not return, copy rows so each
' copy prints as one label, clean the fields, set the price column, and build the manufacturer
' text. Any service or barcode error shows a message and returns early, leaving the report's
' tables as they were.
Imports LineWin
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class RMLabeleReport13x5SS

    ''' <summary>
    ''' VS = 2 or KaoMPC switches to retail prices. isPaketi and isKolicinske choose how rows are
    ''' copied into labels. VD = 72 takes the copy count from RMS_ZAVISNI_NIV. PozivIzPomDok takes
    ''' barcodes from DT, and BezCrta removes the label borders.
    ''' </summary>
    Sub New(RMZ_ID As Int32, VS As Int16, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Int16 = Nothing, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Int16 = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        Dim i, ii As Integer
        Dim ds As New DataSet("Izvjestaji1")
        Dim proxy As New CloudRM.CloudRMClient
        Dim MyErrText As String = String.Empty

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and endpoint must be set before the first call, because both service calls
        ' below use this proxy.
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try

                Dim tmpString As String = ""
                Dim tmpPar As String = ""
                ' The value EncryptString leaves in tmpPar is put in front of the encrypted sort
                ' text, and the combined string is sent as the sort argument.
                tmpString = EncryptString(Sort, tmpPar)
                tmpString = tmpPar & tmpString

                ds = proxy.PrintReports(gFirmaGUID, RMZ_ID, tmpString, MyErrText)
                proxy.Close()

                ' The service reports errors through MyErrText rather than by throwing, so a
                ' non-empty text also stops construction.
                If Not String.IsNullOrEmpty(MyErrText) Then
                    WarningMessage(MyErrText)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used instead of Close because a channel that has failed cannot be
                ' closed gracefully.
                proxy.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else

            Try
                Dim dsP As New DataSet("DS")
                Dim dtP As New DataTable
                ' A copy is sent so the caller's DT is not renamed, and not attached to dsP, since
                ' a DataTable can belong to only one DataSet.
                dtP = DT.Copy()
                dtP.TableName = "DT"
                dsP.Tables.Add(dtP)
                ds = proxy.PrintReports_Labele(gFirmaGUID, dsP, Sklad, VS, MyErrText)
                proxy.Close()
                dsP.Dispose()

                If Not String.IsNullOrEmpty(MyErrText) Then
                    WarningMessage(MyErrText)
                    Exit Sub
                End If

            Catch ex As Exception
                proxy.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        ' Only the first DT row with a matching code supplies the barcode for each service row.
        If PozivIzPomDok = True Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For ii = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(ii)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(ii)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            Dim oRB As classArtikalBarkodovi

            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' The barcode lookup is keyed by item code. A failure puts the message in lblKM
                ' and stops construction.
                oRB = New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))

                Try
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = oRB.DajPrviBarKod_LINQ
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    oRB.Dispose()
                    Exit Sub
                End Try

                oRB.Dispose()
            Next i

        End If

        ds.AcceptChanges()

        ' Retail prices always show two decimals. Otherwise the number of decimals comes from gZ,
        ' so gZ = 3 gives "{0:n3}".
        If VS = 2 Or KaoMPC Then
            fldVPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Else
            fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        End If

        ' Rows built from the cache get blank placeholders for document, TKM and barcode, and a
        ' packaging of 1.
        Dim bPostoji As Boolean
        If Not DT Is Nothing Then
            Dim drImp As DataRow
            Dim key(1) As Object
            Dim mDR As DataRow

            For i = 0 To DT.Rows.Count - 1
                bPostoji = False
                For ii = 0 To ds.Tables(0).Rows.Count - 1
                    ' Items in DT are matched to the service rows by code. Unmatched items are
                    ' built from cached prices for Sklad, and only if the cache has them.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(ii)("RMS_SIFRA") Then
                        bPostoji = True
                        Exit For
                    End If
                Next
                If Not bPostoji Then
                    key(0) = Sklad
                    key(1) = DT.Rows(i)("SKC_SIFRA")
                    mDR = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    If Not mDR Is Nothing Then
                        drImp = ds.Tables(0).NewRow()
                        drImp("RMS_SIFRA") = mDR("SKC_SIFRA")
                        drImp("RMZ_DOK") = " "
                        drImp("ART_NAZIV") = mDR("ART_NAZIV")
                        drImp("RMZ_TKM") = " "
                        drImp("RMS_UNESENIBARKOD") = " "
                        drImp("ART_PAKOVANJE") = 1
                        drImp("ART_JM") = mDR("ART_JM")
                        drImp("RMS_VPC") = mDR("SKC_CIJENABEZ")
                        drImp("RMS_MPC") = mDR("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(drImp)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A packaging of zero is changed to 1 so the division below does not divide by
                    ' zero.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    ' Starting at 2 makes the original row the first label. For example, 12 units
                    ' in packages of 4 give 3 labels.
                    For ii = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ' ImportRow adds the copy at the end of the table. The outer loop's bound
                        ' was fixed when the loop began, so these copies are not expanded again.
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' Quantity copies are skipped when package copies were already made for a service-only
        ' call. When DT is given, both kinds of copying can run.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        ' For VD = 72 the copy count is RMS_ZAVISNI_NIV. For example, a value of 3
                        ' keeps the row and adds two copies.
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For ii = 2 To ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' The copy count is inflow plus outflow. For example, RMS_ULAZ 4 and
                        ' RMS_IZLAZ 0 give the original row and three copies, which makes 4
                        ' labels.
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            For ii = 2 To (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For ii = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(ii)("SKC_SIFRA") Then
                            ' KOL comes from each matching DT row. A KOL of 1 or less adds no
                            ' copies.
                            For iii = 2 To DT.Rows(ii)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' The "TKM:" and "TKV:" prefixes are removed so only the value prints.
            ds.Tables(0).Rows(i)("RMZ_TKM") = ds.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKM:", "")
            ds.Tables(0).Rows(i)("RMZ_TKM") = ds.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKV:", "")
        Next

        If VS = 2 Or KaoMPC Then ' ako je vrsta cijena MALOPRODAJNE
            lblVPC.Text = "MPC:"
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' The retail price is written into RMS_VPC because fldVPC is bound to that column.
                ' The caption is changed to match.
                ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
            Next
        End If

        Dim dr As DataRow

        ds.AcceptChanges()
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' A blank manufacturer ID gives only the caption. Otherwise the text is name, street,
            ' zip, city and country code, then the country name from the cache when it is found,
            ' then the fax. For example: "Proizvođač: Name, Street 71000 City, BA, CountryName
            ' Fax:…".
            If NullToPrazno(ds.Tables(0).Rows(i)("ART_PROIZVID")).Trim = "" Then
                ds.Tables(0).Rows(i)("PR_NAZIV") = "Proizvođač:"
            Else
                Dim PR As New classPartneri(ds.Tables(0).Rows(i)("ART_PROIZVID"))
                ds.Tables(0).Rows(i)("PR_NAZIV") = "Proizvođač: " & PR.Naziv & ", " & PR.Ulica & " " & PR.Zip & " " & PR.GradIme & ", " & PR.DrzavaPartnera
                dr = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(PR.DrzavaPartnera)
                If Not dr Is Nothing Then
                    ds.Tables(0).Rows(i)("PR_NAZIV") = ds.Tables(0).Rows(i)("PR_NAZIV") & ", " & NullToPrazno(dr("DR_IME"))
                Else
                    ds.Tables(0).Rows(i)("PR_NAZIV") = ds.Tables(0).Rows(i)("PR_NAZIV") & " "
                End If

                ds.Tables(0).Rows(i)("PR_NAZIV") = ds.Tables(0).Rows(i)("PR_NAZIV") & " Fax:" & PR.Fax
                PR.Dispose()
            End If

        Next
        ds.AcceptChanges()


        RmIzvjestaji1.Tables.Clear()
        ' Only the table named RobnoTablica is copied into the report's dataset. The copy is
        ' needed because ds is disposed next, and a table cannot belong to two DataSets.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        lblKM.Text = GetFirma.DomVal

        ' Removes the borders from all nine label controls, so the labels print without lines.
        If BezCrta Then
            lblSifra.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblDok.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblSlash.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldJM.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If

    End Sub


End Class
