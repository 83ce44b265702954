' Builds a 2x2 label report from rows fetched from the CloudRM service: by RMZ_ID with an
' encrypted sort string when no DT is passed, or from a copy of DT with warehouse and VS
' otherwise. The rows then go through a fixed sequence of steps: price swap, adding DT codes the
' service omitted, duplicating rows so each physical label gets its own row, and filling in
' barcodes. Finally the RobnoTablica table is copied into RmIzvjestaji1. Each duplication step
' appends copies to the same table the later steps read, so the order of steps decides the final
' label count.
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport2x2M
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0,
                   Optional ByVal bezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal Popust As Decimal = 0, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()
        Dim DS As DataSet = New DataSet("Izvjestaji1")
        Dim client = New LineWin.CloudRM.CloudRMClient
        Dim ErrStr As String = String.Empty


        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim Enc1, Enc2 As String
                Enc1 = ""
                Enc2 = ""
                ' Whatever EncryptString leaves in Enc2 is put in front of the encrypted sort
                ' text, and that combined string is what the service receives.
                Enc1 = EncryptString(Sort, Enc2)
                Enc1 = Enc2 + Enc1
                DS = client.PrintReports(gFirmaGUID, RMZ_ID, Enc1, ErrStr)
                client.Close()
                ' The service reports failure through ErrStr rather than an exception; a non-empty
                ' value shows a warning and leaves the constructor, so the report gets no data.
                If Not String.IsNullOrEmpty(ErrStr) Then WarningMessage(ErrStr) : Exit Sub
            Catch ex As Exception
                ' Abort rather than Close, because closing a faulted WCF channel can itself throw.
                client.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS1 As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is added to DS1; the
                ' caller's DT stays unattached and unchanged.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DS1.Tables.Add(DT1)
                DS = client.PrintReports_Labele(gFirmaGUID, DS1, Sklad, VS, ErrStr)
                client.Close()
                DS1.Dispose()
                If Not String.IsNullOrEmpty(ErrStr) Then WarningMessage(ErrStr) : Exit Sub
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If
        Dim index As Integer
        Dim X_pot As Decimal
        ' VS 2 keeps prices as returned. Any other VS, unless KaoMPC, swaps RMS_VPC and RMS_MPC in
        ' every returned row and formats fldMPC with gZ decimals, e.g. gZ = 2 gives {0:n2}.
        Select Case VS
            Case 2


            Case Else
                If KaoMPC = False Then
                    For index = 0 To DS.Tables(0).Rows.Count - 1
                        X_pot = DS.Tables(0).Rows(index)("RMS_VPC")
                        DS.Tables(0).Rows(index)("RMS_VPC") = DS.Tables(0).Rows(index)("RMS_MPC")
                        DS.Tables(0).Rows(index)("RMS_MPC") = X_pot
                    Next
                    DS.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & CStr(gZ) & "}"
                End If
        End Select
        ' Runs after the swap, so rows added here get the same swap of prices. A DT row is added
        ' only when no returned row has the same code and the price cache holds the (Sklad,
        ' SKC_SIFRA) key.
        If DT IsNot Nothing Then
            Dim tr As Boolean = False
            ' Two-element key for Rows.Find, matching a cache table whose primary key is warehouse
            ' then article code, in that order.
            Dim dKey(1) As Object
            For index = 0 To DT.Rows.Count - 1
                tr = False
                For i2 = 0 To DS.Tables(0).Rows.Count - 1
                    ' Linear scan: a DT code already present in the service result is not added
                    ' again.
                    If DT.Rows(index)("SKC_SIFRA") = DS.Tables(0).Rows(i2)("RMS_SIFRA") Then tr = True : Exit For
                Next
                If tr = False Then
                    dKey(0) = Sklad
                    dKey(1) = DT.Rows(index)("SKC_SIFRA")
                    Dim NR As DataRow = Nothing
                    Dim CJ As classArtikal = Nothing
                    NR = classCjenovnik.cacheSkladCijene.Rows.Find(dKey)
                    CJ = New classArtikal(DT.Rows(index)("SKC_SIFRA"))
                    If NR IsNot Nothing Then
                        Dim row As DataRow = DS.Tables(0).NewRow
                        row("RMS_SIFRA") = NR("SKC_SIFRA")
                        row("RMZ_DOK") = " "
                        row("ART_NAZIV") = NR("ART_NAZIV")
                        row("RMZ_TKM") = " "
                        row("ART_JM") = NR("ART_JM")
                        ' Mirrors the swap done above, so added rows put the same price columns in
                        ' the same places as the returned rows.
                        If VS <> 2 AndAlso KaoMPC = False Then
                            row("RMS_VPC") = NR("SKC_CIJENASA")
                            row("RMS_MPC") = NR("SKC_CIJENABEZ")
                        Else
                            row("RMS_VPC") = NR("SKC_CIJENABEZ")
                            row("RMS_MPC") = NR("SKC_CIJENASA")
                        End If
                        row("ART_PAKOVANJE") = CJ.Pakovanje
                        ' Left empty so the barcode step below fills it.
                        row("RMS_UNESENIBARKOD") = ""
                        row("ART_NAZIV2") = CJ.Naziv2
                        DS.Tables(0).Rows.Add(row)
                    End If
                    CJ.Dispose()
                End If
            Next
        End If
        Dim ii As Integer
        If isPaketi Then
            For index = 0 To DS.Tables(0).Rows.Count - 1
                ' NullToNula counts a null quantity as 0; a row whose ULAZ+IZLAZ is zero keeps its
                ' single label.
                If NullToNula(DS.Tables(0).Rows(index)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(index)("RMS_IZLAZ")) <> 0 Then
                    ' A zero package size becomes 1, so the division below cannot fail and each
                    ' unit gets a label.
                    If DS.Tables(0).Rows(index)("ART_PAKOVANJE") = 0 Then DS.Tables(0).Rows(index)("ART_PAKOVANJE") = 1
                    ' ImportRow adds copies after the original, giving
                    ' (ULAZ+IZLAZ)/pakovanje rounded up labels in total; for example 24/6 gives 4, and
                    ' 25/6 gives 5.
                    For ii = 2 To CInt(Math.Ceiling((CInt(DS.Tables(0).Rows(index)("RMS_ULAZ") + DS.Tables(0).Rows(index)("RMS_IZLAZ"))) / DS.Tables(0).Rows(index)("ART_PAKOVANJE")))
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(index))
                    Next
                End If
            Next
        End If
        ' Quantity copies are skipped only when isPaketi is set and no DT was passed; with DT both
        ' steps run.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For index = 0 To DS.Tables(0).Rows.Count - 1
                    ' For VD 72 the label count is RMS_ZAVISNI_NIV, e.g. 3 gives the original plus
                    ' 2 copies; 1 or less adds none.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(index)("RMS_ZAVISNI_NIV")) > 0 Then
                            For ii = 2 To CInt(DS.Tables(0).Rows(index)("RMS_ZAVISNI_NIV"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(index))
                            Next
                        End If
                    ElseIf DS.Tables(0).Rows(index)("RMS_ULAZ") + DS.Tables(0).Rows(index)("RMS_IZLAZ") <> 0 Then
                        ' ULAZ 5 plus IZLAZ 0 gives the original and 4 copies. A sum of 1 or a
                        ' negative sum adds none, because the loop starts at 2.
                        For ii = 2 To DS.Tables(0).Rows(index)("RMS_ULAZ") + DS.Tables(0).Rows(index)("RMS_IZLAZ")
                            DS.Tables(0).ImportRow(DS.Tables(0).Rows(index))
                        Next
                    End If
                Next
            Else
                ' The loop's upper bound is taken once, so copies appended here are not expanded
                ' again. Every DS row whose code matches a DT row gets KOL labels, e.g. KOL 3 adds
                ' 2 copies.
                For index = 0 To DS.Tables(0).Rows.Count - 1
                    For i2 = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(index)("RMS_SIFRA") = DT.Rows(i2)("SKC_SIFRA") Then
                            For koli = 2 To DT.Rows(i2)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(index))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        'preuzimanje barkodova za sve artikle
        For index = 0 To DS.Tables(0).Rows.Count - 1
            ' A barcode already entered is kept. The others, including copies from ImportRow, each
            ' get the article's first barcode looked up separately.
            If NullToPrazno(DS.Tables(0).Rows(index)("RMS_UNESENIBARKOD")) = "" Then
                Dim Jedan_Artikal As New classArtikalBarkodovi(DS.Tables(0).Rows(index)("RMS_SIFRA"))
                DS.Tables(0).Rows(index)("RMS_UNESENIBARKOD") = Jedan_Artikal.DajPrviBarKod_LINQ()
                Jedan_Artikal.Dispose()
            End If
        Next

        DS.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The table is copied by name because DS is disposed next and a table cannot sit in two
        ' DataSets.
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
        ' bezCrta clears the borders of the listed labels and fldMPC so the labels print without
        ' lines.
        If bezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel4.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
        End If


    End Sub

End Class
