' Builds the data for a label report. It gets article rows from the CloudRM service, either by
' report ID with an encrypted sort parameter or by sending a table the caller supplies. It then
' fills each row's barcode, adds rows for items the service did not return, and repeats rows so
' that one label prints per package or per unit of quantity. Next it strips prefixes from the TKM
' text, swaps in the retail price when VS is 2 or KaoMPC is set, builds a manufacturer line for
' each row, and binds a copy of the result to the report's dataset. Every step edits DS.Tables(0)
' in place. A service error or an exception during barcode lookup ends the constructor before any
' data is bound.
Imports LineWin
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport13x5BA
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This must run first, because later steps set properties on controls the designer
        ' creates, such as fldVPC and lblDok.
        Me.InitializeComponent()

        Dim i As Integer, x As Integer
        Dim DS As DataSet = New DataSet("Izvjestaji1")
        Dim proxyRM As CloudRM.CloudRMClient = New CloudRM.CloudRMClient()
        Dim Greska As String = String.Empty
        ' Credentials and endpoint are set before whichever service call runs. The client is
        ' closed after a successful call and aborted in the catch, so each construction makes a
        ' single request.
        proxyRM.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik : proxyRM.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        proxyRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim Params As String = "", Prm As String = ""
                ' Prm is passed in as an empty string and then placed in front of the encrypted
                ' sort text to form Params.
                Params = modPomocneFunkcije.EncryptString(Sort, Prm)
                Params = Prm & Params
                DS = proxyRM.PrintReports(modConstants.gFirmaGUID, RMZ_ID, Params, Greska)
                proxyRM.Close()
                ' If the service returns a non-empty Greska, it is shown as a warning and
                ' construction stops with nothing bound.
                If Not String.IsNullOrEmpty(Greska) Then modPomocneFunkcije.WarningMessage(Greska) : Exit Sub
            Catch ex As Exception
                proxyRM.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport13x5BA", ex.ToString())
                Exit Sub
            End Try
        Else
            Dim dsTemp As DataSet = New DataSet("DS")
            Try
                Dim dtTemp As DataTable = New DataTable
                ' The caller's table is copied and renamed before it is wrapped in dsTemp, so the
                ' caller's own table is not sent or altered.
                dtTemp = DT.Copy() : dtTemp.TableName = "DT"
                dsTemp.Tables.Add(dtTemp)
                DS = proxyRM.PrintReports_Labele(gFirmaGUID, dsTemp, Sklad, VS, Greska)
                proxyRM.Close() : dsTemp.Dispose()
                If Not String.IsNullOrEmpty(Greska) Then modPomocneFunkcije.WarningMessage(Greska) : Exit Sub
            Catch ex As Exception
                proxyRM.Abort() : dsTemp.Dispose()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport3x7", ex.ToString())
                Exit Sub
            End Try
        End If

        ' In this branch each returned row takes the barcode entered in the first DT row whose
        ' SKC_SIFRA equals its RMS_SIFRA. The branch reads DT, so it needs a caller table.
        If PozivIzPomDok Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                For x = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(x)("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(x)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            ' Otherwise each row gets the first barcode of its article. If that lookup throws, the
            ' message goes to lblDok and construction stops; earlier rows keep their barcodes, but
            ' nothing is bound.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                Dim cabr As classArtikalBarkodovi = New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = cabr.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    Me.lblDok.Text = ex.Message
                    cabr.Dispose()
                    Exit Sub
                End Try
                cabr.Dispose()
            Next
        End If

        DS.AcceptChanges()

        ' Retail mode forces two decimals. With VS = 2 the format becomes "{0:n2}" followed by the
        ' firm's DomVal text. Otherwise the number of decimals comes from gZ.
        If VS = 2 Or KaoMPC Then
            Me.fldVPC.DataBindings(0).FormatString = "{0:n" & 2 & "}" & modMain.GetFirma.DomVal
        Else
            Me.fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}" & modMain.GetFirma.DomVal
        End If

        If DT IsNot Nothing Then
            Dim UDatm As Boolean = False
            Dim newrow As DataRow, Row As DataRow
            Dim FindRow(1) As Object

            ' UDatm becomes True when any returned row has the same code as caller row i. Only
            ' unmatched codes go on to the cache lookup.
            For i = 0 To DT.Rows.Count - 1
                UDatm = False
                For x = 0 To DS.Tables(0).Rows.Count - 1
                    ' Items whose code is not in the service result are added from the price cache,
                    ' keyed by store and code. Items missing from the cache get no label.
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(x)("RMS_SIFRA") Then
                        UDatm = True
                        Exit For
                    End If
                Next
                If UDatm = False Then
                    FindRow(0) = Sklad
                    FindRow(1) = DT.Rows(i)("SKC_SIFRA")
                    Row = classCjenovnik.cacheSkladCijene.Rows.Find(FindRow)
                    If Not Row Is Nothing Then
                        ' Added rows leave RMS_ULAZ and RMS_IZLAZ unset. The package pass treats
                        ' those nulls as zero, so it does not multiply these rows.
                        newrow = DS.Tables(0).NewRow
                        newrow("RMS_SIFRA") = Row("SKC_SIFRA")
                        newrow("RMZ_DOK") = " "
                        newrow("ART_NAZIV") = Row("ART_NAZIV")
                        newrow("RMZ_TKM") = " "
                        newrow("RMS_UNESENIBARKOD") = " "
                        newrow("ART_PAKOVANJE") = 1
                        newrow("ART_JM") = Row("ART_JM")
                        newrow("RMS_VPC") = Row("SKC_CIJENABEZ")
                        newrow("RMS_MPC") = Row("SKC_CIJENASA")
                        DS.Tables(0).Rows.Add(newrow)
                    End If
                End If
            Next
        End If

        ' In package mode, u is the quantity divided by the package size, rounded up, and the row
        ' is imported u−1 more times. Example: ULAZ 10, IZLAZ 0, package 4 gives ceiling(2.5) = 3
        ' labels, so two copies are added. A package size of 0 is first set to 1 so that the
        ' division works.
        If isPaketi Then
            Dim u As Integer
            ' A VB For loop evaluates its end bound once. Copies that ImportRow appends at the end
            ' are therefore never revisited or copied again.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If (NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ"))) <> 0D Then
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    u = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For x = 2 To u
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' When VD is 72, the copy count comes from RMS_ZAVISNI_NIV instead of the
                    ' quantity. A value of 3 gives the original row plus two copies.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim Zavisni_Niv As Integer = DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                            For x = 2 To Zavisni_Niv
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If (DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                            ' The summed quantity is converted to Integer, so a fractional total
                            ' is rounded. A negative total adds no copies, because the loop from 2
                            ' never runs.
                            Dim colj As Integer = (DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ"))
                            For x = 2 To colj
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' With a caller table, KOL sets the total label count for each matching code. KOL
                ' 4 adds three copies. If several DT rows share a code, each of them adds its own
                ' copies.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For x = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(x)("SKC_SIFRA") Then
                            For j As Object = 2 To DT.Rows(x)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' Both prefixes are removed and the text is trimmed, so the field holds only the value
            ' and the caption comes from lblTkm.
            DS.Tables(0).Rows(i)("RMZ_TKM") = DS.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKM:", "").Trim()
            DS.Tables(0).Rows(i)("RMZ_TKM") = DS.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKV:", "").Trim()
        Next

        ' The single price field fldVPC is bound to RMS_VPC. Retail mode therefore overwrites that
        ' column with RMS_MPC and changes the captions to match.
        If VS = 2 Or KaoMPC Then
            Me.lblVPC.Text = "Mpc:"
            Me.lblTkm.Text = "TKM:"
            For i = 0 To DS.Tables(0).Rows.Count - 1
                DS.Tables(0).Rows(i)("RMS_VPC") = DS.Tables(0).Rows(i)("RMS_MPC")
            Next
        End If

        DS.AcceptChanges()

        Dim cr As classPartneri
        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' A row without a manufacturer gets only the caption. Otherwise the line joins the
            ' partner's name, street, zip, city and country code, then the country name when
            ' cacheDrzave finds it, then the fax. A new classPartneri is loaded for every row,
            ' even when the manufacturer repeats.
            If modPomocneFunkcije.NullToPrazno(DS.Tables(0).Rows(i)("ART_PROIZVID")).Trim = "" Then
                DS.Tables(0).Rows(i)("PR_NAZIV") = "Proizvođač:"
            Else
                cr = New classPartneri(DS.Tables(0).Rows(i)("ART_PROIZVID"))
                DS.Tables(0).Rows(i)("PR_NAZIV") = "Proizvođač: " & cr.Naziv & ", " & cr.Ulica & " " & cr.Zip & " " & cr.GradIme & ", " & cr.DrzavaPartnera
                Dim Dr As DataRow = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(cr.DrzavaPartnera)
                If Not Dr Is Nothing Then
                    DS.Tables(0).Rows(i)("PR_NAZIV") &= ", " & NullToPrazno(Dr("DR_IME"))
                Else
                    DS.Tables(0).Rows(i)("PR_NAZIV") &= " "
                End If
                DS.Tables(0).Rows(i)("PR_NAZIV") &= " Fax:" & cr.Fax
                cr.Dispose()
            End If
        Next

        DS.AcceptChanges()

        ' The shop name is set only when Sklad is positive and found in the cache; otherwise the
        ' label keeps its designer text.
        If Sklad > 0 Then
            Dim Row As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)
            If Not Row Is Nothing Then Me.lblNazivProdavnice.Text = Row("SKL_NAZIV")
        End If

        ' The bound dataset receives a copy of the RobnoTablica table, which is why DS can be
        ' disposed immediately afterwards.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()

        ' Both captions come from LR, with a colon appended.
        Me.lbnSifra.Text = LR(181, -1) & ":"
        Me.lblDokUlaz.Text = LR(209, -1) & ":"

        ' BezCrta clears the borders of the store, TKM, document, code, name, price and unit
        ' controls, so the labels print without lines.
        If BezCrta Then
            Me.lblNazivProdavnice.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblTkm.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblDok.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblSifra.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lbnSifra.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblDokUlaz.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lbnTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
