' Builds a label report by fetching label rows from the CloudRM service, filling in barcodes and
' prices, and repeating rows so each printed label has its own row. Rows are fetched either by
' document id with an encrypted sort string, or by sending a copy of the caller's table. Items
' from the caller's table that the service did not return are added from the price cache. The work
' runs in a fixed order inside the constructor, with AcceptChanges after the passes. On a service
' or barcode error it returns before the report's data set is replaced.
Imports DevExpress.XtraReports.UI
Imports System
Imports System.Drawing.Imaging
Imports LineWin.CloudRM

Public Class RMLabeleReport13x5EUR2

    ''' <summary>
    ''' PozivIzPomDok and the caller-table quantity pass read DT's SKC_SIFRA, UNESENIBARKOD and KOL
    ''' columns, so they rely on DT being supplied with those columns.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal [Sort] As String, ByVal isKolicinske As Boolean, _
            ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = Nothing, _
            Optional ByVal BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim i, j As Integer

        Dim cls As CloudRMClient
        Dim ErrMsg As String
        Dim Izvjestaji1 As New DataSet("Izvjestaji1")

        cls = New CloudRMClient
        ErrMsg = String.Empty     'postavi na empty

        ' Credentials and endpoint must be set before the first call on the client; the address is
        ' resolved for the "CloudRM" service each time a report is built.
        cls.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cls.ClientCredentials.UserName.Password = gAutoLoginPassword
        cls.Endpoint.Address() = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim sr As String = ""
                Dim kljuc As String = ""
                sr = EncryptString([Sort], kljuc)
                ' The service receives one string: kljuc followed by the encrypted sort text.
                sr = kljuc & sr
                Izvjestaji1 = cls.PrintReports(gFirmaGUID, RMZ_ID, sr, ErrMsg)
                ' Close runs only after a successful call; the Catch uses Abort instead, because a
                ' faulted WCF channel cannot be closed normally.
                cls.Close()
                ' Errors the service reports through ErrMsg are shown as a warning and stop
                ' construction, just as an exception does.
                If Not String.IsNullOrEmpty(ErrMsg) Then
                    WarningMessage(ErrMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                cls.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim newds As DataSet = New DataSet("DS")
                Dim stRM As DataTable = New DataTable
                ' A copy is sent so that renaming it to "DT" and adding it to newds does not touch
                ' the caller's table, which may already belong to another DataSet.
                stRM = DT.Copy()
                stRM.TableName = "DT"
                newds.Tables.Add(stRM)
                Izvjestaji1 = cls.PrintReports_Labele(gFirmaGUID, newds, Sklad, VS, ErrMsg)
                cls.Close()
                newds.Dispose()
                If Not String.IsNullOrEmpty(ErrMsg) Then
                    WarningMessage(ErrMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                cls.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' Each returned row takes UNESENIBARKOD from the first DT row with the same item code;
        ' returned rows with no match keep the service's barcode.
        If PozivIzPomDok Then
            For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If Izvjestaji1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        Izvjestaji1.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next j
            Next i
            'update bar kod iz artikla
        Else
            For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                ' Each item code gets its own barcode lookup; a single failure shows the message
                ' in lblKM and abandons the rest of the constructor.
                Dim abk As New classArtikalBarkodovi(Izvjestaji1.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    Izvjestaji1.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = abk.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    abk.Dispose()
                    Exit Sub
                End Try
                abk.Dispose()
            Next i
        End If

        Izvjestaji1.AcceptChanges()

        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldMPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        If Not DT Is Nothing Then
            Dim expr As Boolean = False
            ' The key values go in the order (Sklad, item code) and must match the order of the
            ' cache table's primary-key columns for Rows.Find.
            Dim arg(1) As Object
            For i = 0 To DT.Rows.Count - 1
                expr = False
                For j = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                    ' A DT item whose code matches no returned row is added from the price cache,
                    ' keyed by (Sklad, SKC_SIFRA).
                    If DT.Rows(i)("SKC_SIFRA") = Izvjestaji1.Tables(0).Rows(j)("RMS_SIFRA") Then
                        expr = True
                        Exit For
                    End If
                Next j
                If expr = False Then
                    arg(0) = Sklad
                    arg(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim drx As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(arg)
                    If Not drx Is Nothing Then
                        ' Columns not set here, such as RMS_ULAZ and RMS_IZLAZ, stay DBNull, so
                        ' the packet test treats the added row as quantity 0 and never copies it.
                        Dim drxnew As DataRow = Izvjestaji1.Tables(0).NewRow
                        drxnew("RMS_SIFRA") = drx("SKC_SIFRA")
                        drxnew("RMZ_DOK") = " "
                        drxnew("ART_NAZIV") = drx("ART_NAZIV")
                        drxnew("RMZ_TKM") = " "
                        drxnew("RMS_UNESENIBARKOD") = " "
                        drxnew("ART_PAKOVANJE") = 1
                        drxnew("ART_JM") = drx("ART_JM")
                        drxnew("RMS_VPC") = drx("SKC_CIJENABEZ")
                        drxnew("RMS_MPC") = drx("SKC_CIJENASA")
                        Izvjestaji1.Tables(0).Rows.Add(drxnew)
                    End If
                End If
            Next i
        End If

        If isPaketi = True Then
            ' Rows.Count is read once when the loop starts, so copies added by ImportRow go to the
            ' end and are not expanded again. Label count is (ULAZ+IZLAZ)/PAKOVANJE rounded up,
            ' e.g. 24/6 gives 4 labels, 27/6 = 4.5 gives 5, 33/6 = 5.5 gives 6.
            For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                If NullToNula(Izvjestaji1.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(Izvjestaji1.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A packaging of 0 is replaced by 1 so the division below cannot divide by
                    ' zero.
                    If Izvjestaji1.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then Izvjestaji1.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' CInt rounds the sum before dividing, using banker's rounding, so 2.5 + 0
                    ' becomes 2.
                    Dim paket As Integer = CInt(Math.Ceiling(CInt(Izvjestaji1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaji1.Tables(0).Rows(i)("RMS_IZLAZ")) / Izvjestaji1.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j = 2 To paket
                        Izvjestaji1.Tables(0).ImportRow(Izvjestaji1.Tables(0).Rows(i))
                    Next j
                End If
            Next i
        End If

        ' When isPaketi is set and no caller table was given, packet expansion has already made
        ' the copies, so quantity copies are skipped.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV: 3 gives two extra rows,
                    ' three labels in all. A value of 1 or less adds none, because For 2 To n then
                    ' does not run.
                    If VD = 72 Then
                        If CInt(Izvjestaji1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then

                            For j = 2 To CInt(Izvjestaji1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                Izvjestaji1.Tables(0).ImportRow(Izvjestaji1.Tables(0).Rows(i))
                            Next j
                        End If

                    Else
                        If Izvjestaji1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaji1.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            ' Outside VD 72 the count is ULAZ plus IZLAZ, so 5 gives 5 labels.
                            ' Negative totals add no copies.
                            Dim paket As Integer = CInt(Izvjestaji1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaji1.Tables(0).Rows(i)("RMS_IZLAZ"))
                            For j = 2 To paket
                                Izvjestaji1.Tables(0).ImportRow(Izvjestaji1.Tables(0).Rows(i))
                            Next j
                        End If
                    End If

                Next i
            Else
                For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If Izvjestaji1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            ' Each DT row with a matching code adds KOL minus 1 copies. A code
                            ' listed twice in DT adds copies for both rows. Because k is an
                            ' Object, the bounds are converted late-bound at run time.
                            For k As Object = 2 To DT.Rows(j)("KOL")
                                Izvjestaji1.Tables(0).ImportRow(Izvjestaji1.Tables(0).Rows(i))
                            Next k
                        End If
                    Next j
                Next i
            End If
        End If

        For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
            ' The prefixes are removed wherever they occur in the text, so "TKM: 12" becomes "
            ' 12".
            Izvjestaji1.Tables(0).Rows(i)("RMZ_TKM") = Izvjestaji1.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKM:", "")
            Izvjestaji1.Tables(0).Rows(i)("RMZ_TKM") = Izvjestaji1.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKV:", "")
        Next i
        Izvjestaji1.AcceptChanges()

        fldVPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldMPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        For i = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
            Izvjestaji1.Tables(0).Rows(i)("RMS_MPC") = FMDec(Izvjestaji1.Tables(0).Rows(i)("RMS_MPC"), 2)
            ' VPC is taken from the already rounded MPC and halved, so an MPC of 12.40 gives a VPC
            ' of 6.20.
            Izvjestaji1.Tables(0).Rows(i)("RMS_VPC") = FMDec(Izvjestaji1.Tables(0).Rows(i)("RMS_MPC") / 2, 2)
        Next i

        Izvjestaji1.AcceptChanges()

        ' Only the "RobnoTablica" table reaches the report, so the earlier passes on Tables(0)
        ' show up only if that is the same table. It is copied before the source set is disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(Izvjestaji1.Tables("RobnoTablica").Copy())
        Izvjestaji1.Dispose()
        ' This replaces any error text written to lblKM earlier with the firm's DomVal.
        lblKM.Text = GetFirma().DomVal
        ' BezCrta removes borders only from these eight controls; all other controls keep their
        ' designer borders.
        If BezCrta Then
            XrLabel1.Borders = 0
            XrLabel2.Borders = 0
            XrLabel3.Borders = 0
            fldVPC.Borders = 0
            fldMPC.Borders = 0
            lblKM.Borders = 0
            fldBar.Borders = 0
            lblEUR.Borders = 0
        End If
    End Sub

End Class
