''' <summary>
''' Builds the data for a label report and loads it into the RmIzvjestaji1 dataset. It fetches rows
''' from the CloudRM service in one of two ways: by document ID with an encrypted sort string, or by
''' sending a copy of the caller's item table. It then reshapes the first table in order: it swaps
''' the price columns, adds items missing from the service result using cached store prices, and
''' duplicates rows so that each label prints once. Each copy pass reads its loop bound once, so
''' appended copies are never revisited within that pass. Any service error or exception ends the
''' constructor before the report tables are touched.
''' </summary>
Public Class RMLabeleReport4x9M

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
                   Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, _
                   Optional ByVal PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim pDataSet As New DataSet("Izvjestaji1") ' za prebacivanje datasetova i sa servera
        Dim CRM As New LineWin.CloudRM.CloudRMClient
        Dim Error_Message As String = String.Empty


        ' The credentials and the endpoint must be set before the first call on the client,
        ' because the channel opens with them.
        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        CRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))


        Dim I As Integer
        Dim Ii As Integer
        Dim J As Integer
        Dim BM As Decimal
        If DT Is Nothing Then
            Try
                Dim SSort As String = "" : Dim Pom_String As String = ""
                ' The service receives Pom_String followed by the encrypted sort text, not the
                ' plain Sort value.
                SSort = EncryptString(Sort, Pom_String)
                SSort = Pom_String & SSort
                pDataSet = CRM.PrintReports(gFirmaGUID, RMZ_ID, SSort, Error_Message)
                CRM.Close()
                If Not String.IsNullOrEmpty(Error_Message) Then
                    WarningMessage(Error_Message)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used here instead of Close, because Close on a faulted WCF channel
                ' throws again.
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try

                Dim Izlaz As New DataSet("DS")
                Dim TempTabela As New DataTable
                ' The caller's table is copied, so renaming it and adding it to Izlaz leaves DT
                ' untouched.
                TempTabela = DT.Copy 'Temp tabela sa izabranim artiklima
                TempTabela.TableName = "DT"
                Izlaz.Tables.Add(TempTabela)
                pDataSet = CRM.PrintReports_Labele(gFirmaGUID, Izlaz, Sklad, VS, Error_Message)
                CRM.Close()
                Izlaz.Dispose()
                If Not String.IsNullOrEmpty(Error_Message) Then
                    WarningMessage(Error_Message)
                    Exit Sub
                End If
            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        Select Case VS
            Case 2
            Case Else
                ' When VS is not 2 and KaoMPC is False, RMS_VPC and RMS_MPC are exchanged in every
                ' row. After the swap, fldMPC shows the former VPC value, formatted with gZ
                ' decimals.
                If Not KaoMPC Then
                    For I = 0 To pDataSet.Tables(0).Rows.Count - 1
                        BM = CDec(pDataSet.Tables(0).Rows(I).Item("RMS_VPC"))
                        pDataSet.Tables(0).Rows(I).Item("RMS_VPC") = pDataSet.Tables(0).Rows(I).Item("RMS_MPC")
                        pDataSet.Tables(0).Rows(I).Item("RMS_MPC") = BM

                    Next I
                    pDataSet.AcceptChanges()
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select


        '############# Dodavanje artikala iz rezerv.tabele u datatabelu #################
        If Not DT Is Nothing Then
            Dim PostojiDefArt As Boolean = False
            Dim NoviRed As DataRow
            ' The two-element key matches a two-column primary key of store and item code on the
            ' cached price table. Rows.Find needs that key to be defined.
            Dim Pk As Object() = New Object(1) {}
            Dim DefaultRed As DataRow
            For I = 0 To DT.Rows.Count - 1
                PostojiDefArt = False
                For Ii = 0 To pDataSet.Tables(0).Rows.Count - 1
                    ' The item is matched by code, so an item already returned by the service is
                    ' not added twice.
                    If DT.Rows(I).Item("SKC_SIFRA") = pDataSet.Tables(0).Rows(Ii).Item("RMS_SIFRA") Then ' ako postoji sa tom sifrom ne dodajemo nista u datatabelu
                        PostojiDefArt = True
                        Exit For
                    End If
                Next Ii
                If PostojiDefArt = False Then
                    Pk(0) = Sklad
                    Pk(1) = DT.Rows(I).Item("SKC_SIFRA")
                    ' An item with no cached price row for this store is skipped, so it gets no
                    ' label.
                    DefaultRed = classCjenovnik.cacheSkladCijene.Rows.Find(Pk)
                    If Not DefaultRed Is Nothing Then
                        NoviRed = pDataSet.Tables(0).NewRow
                        NoviRed.Item("RMS_SIFRA") = DefaultRed.Item("SKC_SIFRA")
                        NoviRed.Item("RMZ_DOK") = " "
                        NoviRed.Item("ART_NAZIV") = DefaultRed.Item("ART_NAZIV")
                        NoviRed.Item("RMZ_TKM") = " "
                        NoviRed.Item("RMS_UNESENIBARKOD") = " "
                        NoviRed.Item("ART_PAKOVANJE") = 1
                        NoviRed.Item("ART_JM") = DefaultRed.Item("ART_JM")
                        ' These two lines mirror the earlier swap, so rows added here have the
                        ' same column layout as the service rows.
                        NoviRed.Item("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, DefaultRed.Item("SKC_CIJENASA"), DefaultRed.Item("SKC_CIJENABEZ"))
                        NoviRed.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, DefaultRed.Item("SKC_CIJENABEZ"), DefaultRed.Item("SKC_CIJENASA"))
                        pDataSet.Tables(0).Rows.Add(NoviRed)
                    End If
                End If
            Next I
        End If


        '################ Kolicine na pakete ##########################

        If isPaketi Then
            For I = 0 To pDataSet.Tables(0).Rows.Count - 1
                ' Rows whose inward plus outward quantity is zero keep a single label.
                If NullToNula(pDataSet.Tables(0).Rows(I).Item("RMS_ULAZ")) + NullToNula(pDataSet.Tables(0).Rows(I).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package size of zero is changed to 1, which prevents a division by zero in
                    ' the label count below.
                    If pDataSet.Tables(0).Rows(I).Item("ART_PAKOVANJE") = 0D Then pDataSet.Tables(0).Rows(I).Item("ART_PAKOVANJE") = 1

                    ' The original row is the first label, so copies start at 2. For example,
                    ' ULAZ+IZLAZ = 24 and ART_PAKOVANJE = 6 gives 4 labels. The quotient is rounded
                    ' up, so 10 / 4 = 2.5 gives 3 labels.
                    For J = 2 To CInt(Math.Ceiling(CInt(pDataSet.Tables(0).Rows(I).Item("RMS_ULAZ") + pDataSet.Tables(0).Rows(I).Item("RMS_IZLAZ")) / pDataSet.Tables(0).Rows(I).Item("ART_PAKOVANJE")))
                        pDataSet.Tables(0).ImportRow(pDataSet.Tables(0).Rows(I))
                    Next J
                End If
            Next I
        End If


        '############## definisanje kolicina ################################
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then ' standardan izvjestaj
                For I = 0 To pDataSet.Tables(0).Rows.Count - 1
                    ' When VD is 72, the copy count comes from RMS_ZAVISNI_NIV. For example, a
                    ' value of 5 gives 4 copies, which makes 5 labels.
                    If VD = 72 Then
                        If CInt(pDataSet.Tables(0).Rows(I).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For J = 2 To CInt(pDataSet.Tables(0).Rows(I).Item("RMS_ZAVISNI_NIV"))
                                pDataSet.Tables(0).ImportRow(pDataSet.Tables(0).Rows(I))
                            Next J
                        End If
                    Else
                        If pDataSet.Tables(0).Rows(I).Item("RMS_ULAZ") + pDataSet.Tables(0).Rows(I).Item("RMS_IZLAZ") <> 0D Then
                            ' CInt rounds half to even, so a sum of 2.5 gives 2 labels. A negative
                            ' sum gives only the original row, because the loop below does not
                            ' run.
                            Dim brReda As Integer = CInt(pDataSet.Tables(0).Rows(I).Item("RMS_ULAZ") + pDataSet.Tables(0).Rows(I).Item("RMS_IZLAZ"))
                            For J = 2 To brReda


                                pDataSet.Tables(0).ImportRow(pDataSet.Tables(0).Rows(I))
                            Next J
                        End If
                    End If

                Next I
            Else 'iz reservne tabele
                For I = 0 To pDataSet.Tables(0).Rows.Count - 1
                    For Ii = 0 To DT.Rows.Count - 1
                        ' Each row whose code matches an item in DT is copied until it reaches
                        ' that item's KOL count. For example, KOL 3 adds 2 copies, and KOL 0 or 1
                        ' adds none.
                        If pDataSet.Tables(0).Rows(I).Item("RMS_SIFRA") = DT.Rows(Ii).Item("SKC_SIFRA") Then
                            Dim brReda As Integer = CInt(DT.Rows(Ii).Item("KOL"))
                            For J = 2 To brReda
                                pDataSet.Tables(0).ImportRow(pDataSet.Tables(0).Rows(I))
                            Next J
                        End If
                    Next Ii
                Next I


            End If
        End If


        ' This clears the row states left by the added and imported rows before the table is
        ' copied into the report.
        pDataSet.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' Only the RobnoTablica table is copied in, after the report's existing tables are
        ' cleared.
        Me.RmIzvjestaji1.Tables.Add(pDataSet.Tables("RobnoTablica").Copy)
        pDataSet.Dispose()

        ' The currency caption comes from the company's DomVal setting.
        Me.lblKM.Text = GetFirma.DomVal
        Me.fldPakovanje.DataBindings(0).FormatString = "{0:n0}"
        ' When BezCrta is True, borders are removed from the listed labels and fields, so they
        ' print without lines.
        If BezCrta Then
            Me.XrLabel1.Borders = 0
            Me.XrLabel2.Borders = 0
            Me.XrLabel3.Borders = 0
            Me.XrLabel6.Borders = 0
            Me.lblKM.Borders = 0
            Me.fldMPC.Borders = 0
            Me.fldPakovanje.Borders = 0
            Me.fldbar.Borders = 0

        End If

    End Sub

End Class
