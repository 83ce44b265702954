' Builds the data for a 13x5 product label report, either from the CloudRM service by document id
' or from a caller-supplied item list. Each returned row gets a barcode, rows are cloned so one
' label prints per package or per unit, and the finished table replaces the report's bound data
' source. Everything runs inside the constructor in a fixed order: fetch, barcode fill, add
' missing items, multiply rows, clean TKM text, bind, and style. Any service or barcode error
' reports a message and returns early, before the data source is replaced.
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport13x5

    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim i As Integer
        Dim DS As New DataSet("Izvjestaji1")

        ' One client serves both paths, so credentials and the endpoint are set before either
        ' service call is made.
        Dim blFirma As New CloudRM.CloudRMClient()
        Dim lError As String = String.Empty

        blFirma.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blFirma.ClientCredentials.UserName.Password = gAutoLoginPassword

        blFirma.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' Without a list, the document is loaded by RMZ_ID; with a list, the service builds labels
        ' for those items in warehouse Sklad.
        If DT Is Nothing Then
            Try
                Dim encryptKey As String = ""
                Dim newPass As String = ""

                ' Whatever newPass holds after EncryptString returns is put in front of the
                ' encrypted Sort text, and the combined string is sent as the key.
                encryptKey = EncryptString(Sort, newPass)
                encryptKey = newPass & encryptKey

                DS = blFirma.PrintReports(gFirmaGUID, RMZ_ID, encryptKey, lError)

                blFirma.Close()

                If Not String.IsNullOrEmpty(lError) Then
                    WarningMessage(lError)
                    Exit Sub
                End If


            Catch ex As Exception
                ' Abort, not Close, is used here because a channel that threw may be faulted and
                ' Close could throw again.
                blFirma.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim n As New DataSet("DS")
                Dim dt1 As New DataTable
                ' The list is copied and renamed "DT" inside a set named "DS", so the caller's
                ' table is not moved into the set sent to the service.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                n.Tables.Add(dt1)
                DS = blFirma.PrintReports_Labele(gFirmaGUID, n, Sklad, VS, lError)
                blFirma.Close()

                n.Dispose()

                If Not String.IsNullOrEmpty(lError) Then
                    WarningMessage(lError)
                    Exit Sub
                End If


            Catch ex As Exception
                blFirma.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        ' From a helper document, each row takes the barcode entered on the first list row with
        ' the same item code; rows with no match keep the service's value.
        If PozivIzPomDok Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                For n As Integer = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(n)("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(n)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else

            For i = 0 To DS.Tables(0).Rows.Count - 1

                ' Otherwise each row asks for the item's first barcode. A failure shows its
                ' message in lblKM and leaves the constructor before any data is bound.
                Dim classArtikalBarkodovi As New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))

                Try
                    DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = classArtikalBarkodovi.DajPrviBarKod_LINQ

                Catch ex As Exception
                    lblKM.Text = ex.Message
                    classArtikalBarkodovi.Dispose()
                    Exit Sub
                End Try

                classArtikalBarkodovi.Dispose()
            Next

        End If


        DS.AcceptChanges()

        ' Wholesale price uses gZ decimal places, while retail price is fixed at two.
        Me.fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        Me.fldMPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        If DT IsNot Nothing Then
            Dim VecImaArtilUReportu As Boolean = False
            Dim n As DataRow
            Dim tmp As DataRow
            Dim pKey(1) As Object

            ' List items whose SKC_SIFRA is not already on an RMS_SIFRA of a returned row are
            ' added from the price cache.
            For i = 0 To DT.Rows.Count - 1
                VecImaArtilUReportu = False

                For s = 0 To DS.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(s)("RMS_SIFRA") Then
                        VecImaArtilUReportu = True
                        Exit For
                    End If
                Next

                If VecImaArtilUReportu = False Then
                    pKey(0) = Sklad
                    pKey(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find with a two-value array needs cacheSkladCijene keyed on warehouse then
                    ' item code. Items absent from the cache get no label.
                    tmp = classCjenovnik.cacheSkladCijene.Rows.Find(pKey)
                    If Not tmp Is Nothing Then
                        n = DS.Tables(0).NewRow
                        n("RMS_SIFRA") = tmp("SKC_SIFRA")
                        ' Blank placeholders and a package of 1 fill columns the price cache does
                        ' not supply.
                        n("RMZ_DOK") = " "
                        n("ART_NAZIV") = tmp("ART_NAZIV")
                        n("RMZ_TKM") = " "
                        n("RMS_UNESENIBARKOD") = " "
                        n("ART_PAKOVANJE") = 1
                        n("ART_JM") = tmp("ART_JM")
                        n("RMS_VPC") = tmp("SKC_CIJENABEZ")
                        n("RMS_MPC") = tmp("SKC_CIJENASA")

                        DS.Tables(0).Rows.Add(n)
                    End If
                End If

            Next

        End If

        'Ako isPaket broj retki centralno za pakovanje/kolicina
        If isPaketi Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                ' Example: ULAZ+IZLAZ=25 and ART_PAKOVANJE=10 gives Ceiling(25/10)=3, so two
                ' copies are imported next to the original, giving three labels. A zero package is
                ' turned into 1 first to avoid division by zero.
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    Dim broj As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    ' ImportRow appends to the end, and the For bound was fixed when the loop
                    ' began, so copies are not multiplied again in this pass.
                    For s = 2 To broj
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        'Ako isPaket broj kolicinski
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' For VD 72 the count comes from RMS_ZAVISNI_NIV; otherwise it is ULAZ+IZLAZ.
                    ' For example, 4 means s runs 2..4, giving three copies and four labels.
                    ' Counts of 1 or less add nothing.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim broj As Integer = DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                            For s = 2 To broj
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            Dim broj As Integer = DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")
                            For s = 2 To broj
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For n As Integer = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(n)("SKC_SIFRA") Then
                            ' Example: KOL=3 adds two copies. Every list row that has the same
                            ' code adds its own copies.
                            For s = 2 To DT.Rows(n)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If


        End If

        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' The "TKM:" and "TKV:" prefixes are stripped so that only the value prints.
            DS.Tables(0).Rows(i)("RMZ_TKM") = DS.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKM:", "")
            DS.Tables(0).Rows(i)("RMZ_TKM") = DS.Tables(0).Rows(i)("RMZ_TKM").ToString.Replace("TKV:", "")

        Next
        DS.AcceptChanges()
        Me.RmIzvjestaji1.Tables.Clear()

        ' A copy is taken because DS is disposed next. The set must contain a table named
        ' RobnoTablica, while earlier steps worked on Tables(0).
        Me.RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)

        DS.Dispose()

        lblKM.Text = GetFirma.DomVal


        Me.fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta clears the borders of all label and field controls listed below, so labels print
        ' without lines.
        If BezCrta Then
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If

    End Sub

End Class
