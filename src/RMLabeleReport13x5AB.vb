''' <summary>
''' Builds the data for a label report and fills it in the constructor. It takes item rows from the
''' CloudRM service in one of two ways: by document ID with an encrypted sort string, or from a
''' caller-supplied table of item codes with a warehouse. Codes that the service result lacks are
''' filled in from cached warehouse prices. In quantity mode each row is then repeated so one label
''' prints per unit. Finally the "RobnoTablica" table is copied into the report dataset and the
''' company header labels are set. On any service error the constructor warns and returns before any
''' report data is loaded.
''' </summary>
Public Class RMLabeleReport13x5AB
    Public Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        InitializeComponent()
        Dim ds = New DataSet("Izvjestaji1")


        Dim cl As New CloudRM.CloudRMClient
        Dim PrenosGreska As String = String.Empty

        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint comes from Get_BL_Service_URI, and the credentials come from the auto-login
        ' globals.
        cl.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim enc As String = ""
                Dim enc2 As String = ""
                enc = EncryptString(Sort, enc2)
                ' The second value produced by EncryptString is placed in front of the encrypted
                ' sort text before sending.
                enc = enc2 & enc
                ds = cl.PrintReports(gFirmaGUID, RMZ_ID, enc, PrenosGreska)
                cl.Close()
                ' PrenosGreska carries the service-side error text, and any non-empty value stops
                ' the whole build.
                If Not String.IsNullOrEmpty(PrenosGreska) Then
                    WarningMessage(PrenosGreska)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a channel that has thrown may be faulted,
                ' and Close on a faulted channel would throw again.
                cl.Abort()
                GlobalServiceMessage("RMLabeleReport13x5AB", ex.ToString)
                Exit Sub
            End Try
        Else
            Dim dsIzvor As New DataSet("DS")
            Try
                Dim dtIzvor As New DataTable
                ' A copy is added because a DataTable can belong to only one DataSet. Renaming or
                ' adding the caller's own table would alter it.
                dtIzvor = DT.Copy
                dtIzvor.TableName = "DT"
                dsIzvor.Tables.Add(dtIzvor)
                ds = cl.PrintReports_Labele(gFirmaGUID, dsIzvor, Sklad, VS, PrenosGreska)
                cl.Close()
                dsIzvor.Dispose()
                If Not String.IsNullOrEmpty(PrenosGreska) Then
                    WarningMessage(PrenosGreska)
                    Exit Sub
                End If
            Catch ex As Exception
                cl.Abort()
                dsIzvor.Dispose()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If


        ' Items from DT whose code is missing in the returned table are added from the cached
        ' prices for this warehouse and code, before the quantity step so they get repeated too;
        ' items absent from the cache get no label.
        If DT IsNot Nothing Then
            Dim isArtikl As Boolean = False
            Dim FilterArray(1) As Object
            For i = 0 To DT.Rows.Count - 1
                isArtikl = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    ' This is a linear scan per DT row. A code present in both tables sets the
                    ' flag and stops the inner loop early.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        isArtikl = True
                        Exit For
                    End If
                Next
                If isArtikl = False Then
                    Dim RowSkladCijene As DataRow
                    Dim newRowRM As DataRow
                    FilterArray(0) = Sklad
                    FilterArray(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find needs the cache's primary key to be warehouse plus code, in that order,
                    ' matching FilterArray.
                    RowSkladCijene = classCjenovnik.cacheSkladCijene.Rows.Find(FilterArray)
                    If RowSkladCijene IsNot Nothing Then
                        newRowRM = ds.Tables(0).NewRow
                        newRowRM("RMS_SIFRA") = RowSkladCijene("SKC_SIFRA")
                        ' Text fields with no source value get a single space, and the package
                        ' size defaults to 1.
                        newRowRM("RMZ_DOK") = " "
                        newRowRM("ART_NAZIV") = RowSkladCijene("ART_NAZIV")
                        newRowRM("RMZ_TKM") = " "
                        newRowRM("RMS_UNESENIBARKOD") = " "
                        newRowRM("ART_PAKOVANJE") = 1
                        newRowRM("ART_JM") = RowSkladCijene("ART_JM")
                        newRowRM("RMS_VPC") = RowSkladCijene("SKC_CIJENABEZ")
                        newRowRM("RMS_MPC") = RowSkladCijene("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(newRowRM)
                    End If
                End If
            Next
        End If

        ' Each row receives count minus one imported copies. The For upper bound is evaluated
        ' once, so copies appended at the table's end are not repeated again. For example,
        ' RMS_ULAZ 3 with RMS_IZLAZ 0 runs j from 2 to 3, which adds 2 copies for 3 labels in
        ' total. A sum of 1 or below adds nothing.
        If isKolicinske = True Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' Document type 72 takes its count from RMS_ZAVISNI_NIV instead of the in/out
                    ' quantities.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            ' CInt rounds to even, so a total of 2.5 gives 2 labels.
                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Every DT row with a matching code adds KOL minus one copies, so duplicate codes
                ' in DT multiply the labels. Rows added from the cache are included here too.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For m = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(m)("SKC_SIFRA") Then
                            For n = 2 To DT.Rows(m)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If


        Me.lblNazivProdavnice.Text = GetFirma.FirmaIme
        Me.lblMail.Text = "mail: " & GetFirma.Email
        Me.lblMob.Text = "mob: " & GetFirma.Tel & " " & GetFirma.WWWW
        Me.lblZemljaPor.Text = "Zemlja porijekla RS "

        ' The service result must contain a table named RobnoTablica. It is copied so it can leave
        ' ds before ds is disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' BezCrta removes the borders from all five header labels.
        If BezCrta = True Then
            Me.lblUvoznikDist.Borders = 0
            Me.lblNazivProdavnice.Borders = 0
            Me.lblMail.Borders = 0
            Me.lblMob.Borders = 0
            Me.lblZemljaPor.Borders = 0

        End If
    End Sub


End Class
