Imports DevExpress.XtraReports.UI
Public Class RMLabeleReport3x8DC
    ''' <summary>
    ''' Builds the label rows in a fixed order: load rows from a service, adjust prices, add missing
    ''' chosen items, then multiply rows into one label per unit or package. Because prices are
    ''' adjusted before items are added from the cache, the added rows keep their cached prices
    ''' unchanged, and copies made later inherit the adjusted prices. Any service error message or
    ''' exception ends the constructor early, so the report keeps whatever data it was designed
    ''' with.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean,
            Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False,
            Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False, Optional ByVal PopustPos As Decimal = 0)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet("Izvjestaji1")

        ' With no table of chosen items, labels come from the document RMZ_ID in the requested
        ' sort order. Otherwise a copy of DT is sent together with Sklad and VS.
        If DT Is Nothing Then
            Dim RMSQL As CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                RMSQL = New CloudRMServisi.CloudRMServisiClient
                Dim msgErr As String = String.Empty
                RMSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                RMSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
                RMSQL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

                Dim pom As String = ""
                Dim sIV As String = ""
                ' Whatever ends up in sIV is placed in front of the encrypted sort text, so both
                ' travel to the service as one string.
                pom = EncryptString(Sort, sIV)
                pom = sIV & pom
                ds = RMSQL.PrintLabele(gFirmaGUID, RMZ_ID, pom, msgErr)
                RMSQL.Close()
                If Not String.IsNullOrEmpty(msgErr) Then
                    WarningMessage(msgErr)
                    Exit Sub
                End If
            Catch ex As Exception
                ' RMSQL is still Nothing if creating the client threw. Abort is used instead of
                ' Close because a channel that has faulted cannot be closed cleanly.
                If RMSQL IsNot Nothing Then RMSQL.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Dim RMSQL As New CloudRM.CloudRMClient
            Dim msgErr As String = String.Empty
            RMSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            RMSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
            RMSQL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Try
                Dim ds1 As New DataSet("DS")
                Dim dt1 As New DataTable

                ' The copy is renamed and added to ds1, which leaves the caller's DT untouched and
                ' outside any other DataSet.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds1.Tables.Add(dt1)

                'kreiram dataset i pozivam funkciju ispod u bazi
                ds = RMSQL.PrintReports_Labele(gFirmaGUID, ds1, Sklad, VS, msgErr)
                RMSQL.Close()
                ds1.Dispose()
                If Not String.IsNullOrEmpty(msgErr) Then
                    WarningMessage(msgErr)
                    Exit Sub
                End If
            Catch ex As Exception
                RMSQL.Abort()
                GlobalServiceMessage("RMLabeleReport3x8DC", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim i As Integer
        Dim j As Integer
        ' With no discount, RMS_VPC takes the retail price, and for VD 72 RMS_MPC is replaced by
        ' the value in RMS_POS_DOKTOR, or 0 if it cannot be converted. With a discount, RMS_VPC
        ' becomes the discounted retail price, for example MPC 10 and PopustPos 15 give 10 × 0.85
        ' = 8.5, which FMDec takes with 2 decimals. RMS_SERBR is set to the year of the document
        ' date.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Dim vc As Decimal
            If PopustPos = 0 Then
                ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
                If VD = 72 Then
                    Try
                        vc = StrToDec(ds.Tables(0).Rows(i)("RMS_POS_DOKTOR")) 'procitaj vc iz BB kojaje ovdje vracena sa konverzinim koeficijentom
                    Catch
                        vc = 0
                    End Try
                    ds.Tables(0).Rows(i)("RMS_MPC") = FormatNumber(vc, 2) 'MPC promjeni u MPC BB
                End If
            Else
                ds.Tables(0).Rows(i)("RMS_VPC") = FMDec(ds.Tables(0).Rows(i)("RMS_MPC") * (1 - (PopustPos / 100)), 2)
            End If
            ds.Tables(0).Rows(i)("RMS_SERBR") = Microsoft.VisualBasic.Year(ds.Tables(0).Rows(i)("RMZ_DATDOK"))
        Next

        ' Chosen items the service did not return, matched by code, are built from the price cache
        ' keyed by (Sklad, SKC_SIFRA). Items missing from the cache get no label.
        If DT IsNot Nothing Then
            Dim isDodati As Boolean = False
            Dim obj(1) As Object
            For i = 0 To DT.Rows.Count - 1
                isDodati = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        isDodati = True
                        Exit For
                    End If
                Next
                If isDodati = False Then
                    obj(0) = Sklad
                    obj(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find with a two-value array requires the cache's primary key to be warehouse
                    ' and code, in that order.
                    Dim drSKC As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(obj)
                    If drSKC IsNot Nothing Then
                        Dim dr As DataRow = ds.Tables(0).NewRow
                        dr("RMS_SIFRA") = drSKC("SKC_SIFRA")
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = drSKC("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = ""
                        ' A pack size of 1 means the package expansion below gives one label per
                        ' unit for added rows.
                        dr("ART_PAKOVANJE") = 1
                        dr("ART_JM") = drSKC("ART_JM")
                        dr("RMS_VPC") = drSKC("SKC_CIJENABEZ")
                        dr("RMS_MPC") = drSKC("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If

        ' Each package gets one label. For example, ULAZ 0, IZLAZ 25 and pack 12 give Ceiling(25 /
        ' 12) = 3, so two copies are appended. The loop's upper bound is read once, so appended
        ' copies are not expanded again.
        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    ' A pack size of 0 is set to 1 so the division below cannot be by zero.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    Dim Kol = CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j = 2 To Kol
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' Unit counts apply unless packages were already expanded for a service document.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV rather than from the
                    ' quantities. A value of 1 or less adds no copies.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim KolZavisni = CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                            For j = 2 To KolZavisni
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                            ' A quantity of 3 runs j from 2 to 3, appending two copies for three
                            ' labels in total.
                            Dim Kol = CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                            For j = 2 To Kol
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Each row of DT whose code matches adds KOL − 1 copies, so a code listed twice in
                ' DT is multiplied twice.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k As Object = 2 To DT.Rows(j)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Walking backwards keeps RemoveAt from shifting rows that have not been visited yet. Rows
        ' without an entered barcode print their item code as the barcode.
        For i = ds.Tables(0).Rows.Count - 1 To 0 Step -1
            Dim posPLU As String = NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD"))
            If posPLU = "" Then
                ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = ds.Tables(0).Rows(i)("RMS_SIFRA")
            Else
                ds.Tables(0).Rows.RemoveAt(i) 'ako ima unesenibarkod, podlogu brišemo, samo se upisuje cijena
            End If
        Next
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' Only the table named RobnoTablica is bound, so the edits above reach the report only
        ' when that table is the first one returned. It is copied because ds is disposed next.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel." & GetFirma.Tel & " ID:" & GetFirma.JIB & " " & GetFirma.Email
        lblKM.Text = GetFirma.DomVal

        ' When the warehouse is found in the cache, its name, address and contact details replace
        ' the company header. Otherwise the company header stays.
        If Sklad > 0 Then
            Dim drSKH As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)
            If drSKH IsNot Nothing Then
                lblMojaFirma.Text = String.Format("{0}, {1} {2} {3}", New Object() {drSKH("SKH_NAZIV"), drSKH("SKH_ADRESA"), drSKH("SKH_ZIP"), drSKH("G_GRADIME")})
                lblMojaFirma2.Text = String.Format("Tel.{0} ID:{1} {2}", drSKH("SKH_TEL"), drSKH("SKH_JIB"), drSKH("SKH_EMAIL"))
            End If
        End If
        'PopustPos
        If PopustPos = 0 AndAlso VD <> 72 Then
            ' In this case RMS_VPC already holds the retail price, so the second price line and
            ' field are hidden.
            XrLine1.Visible = False
            fldMPC.Visible = False
        End If

        If BezCrta Then
            ' BezCrta removes only the barcode's border. The barcode itself stays.
            XrBarCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub
End Class
