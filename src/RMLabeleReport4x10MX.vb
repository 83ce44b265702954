' Builds the data for a label report, one row per label to print. When no table is passed, rows
' for a document come from the cloud service's PrintLabele call; otherwise a copy of the given
' price list is sent to PrintLabele_Cjenovnik. The returned rows then get their RMS_VPC and
' RMS_MPC values swapped (unless VS is 2 or KaoMPC is set). Price-list items the service left out
' are appended from the cached warehouse prices. Rows are then repeated by package count or
' quantity. The order matters: the swap comes before the append so both sets of rows share one
' price layout, and the "RobnoTablica" result replaces the report's own tables last.
Imports System.ComponentModel
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.BarCode

Public Class RMLabeleReport4x10MX
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Int16 = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim DS As New DataSet("Izvjestaji1")

        ' One client, with the global auto-login credentials and an endpoint looked up by service
        ' name, serves both branches below.
        Dim mServis As New CloudRMServisi.CloudRMServisiClient
        Dim greska As String = String.Empty
        mServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        mServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        mServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then

            Try
                Dim OrVrij As String = ""
                Dim mPasswd As String = ""

                ' The sort value is sent as mPasswd followed by the text EncryptString returns.
                OrVrij = EncryptString(Sort, mPasswd)
                OrVrij = mPasswd & OrVrij

                DS = mServis.PrintLabele(gFirmaGUID, RMZ_ID, OrVrij, greska)

                mServis.Close()

                ' On a service error the constructor returns early, so the report's dataset is
                ' left as the designer created it.
                If Not String.IsNullOrEmpty(greska) Then
                    WarningMessage(greska)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort instead of Close, since a faulted channel throws when closed normally.
                mServis.Abort()
                GlobalServiceMessage("RMLabeleReport4x10MX", ex.ToString)
                Exit Sub
            End Try

        Else
            Dim DSpom As New DataSet("DS")
            Try

                Dim DTpom As New DataTable
                ' A copy is sent because a DataTable can belong to only one DataSet, and renaming
                ' it must not touch the caller's table.
                DTpom = DT.Copy()
                DTpom.TableName = "DT"
                DSpom.Tables.Add(DTpom)

                DS = mServis.PrintLabele_Cjenovnik(gFirmaGUID, DSpom, Sklad, VS, greska)

                mServis.Close()

                DSpom.Dispose()

                If Not String.IsNullOrEmpty(greska) Then
                    WarningMessage(greska)
                    Exit Sub
                End If
            Catch ex As Exception
                mServis.Abort()
                DSpom.Dispose()
                GlobalServiceMessage("RMLabeleReport4x9Tools", ex.ToString)
                Exit Sub
            End Try
        End If

        ' VS 2 keeps the prices as returned; any other VS without KaoMPC exchanges the two price
        ' columns on every row.
        Select Case VS
            Case 2 ' NC
            Case Else
                If KaoMPC = True Then

                Else
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        Dim vpc As Decimal = DS.Tables(0).Rows(i).Item("RMS_VPC")
                        DS.Tables(0).Rows(i).Item("RMS_VPC") = DS.Tables(0).Rows(i).Item("RMS_MPC")
                        DS.Tables(0).Rows(i).Item("RMS_MPC") = vpc
                    Next
                    DS.AcceptChanges()
                End If
        End Select

        ' Each price-list code missing from the service result is looked up in the cache by the
        ' key (Sklad, code); codes absent from the cache get no label.
        If DT IsNot Nothing Then
            Dim DRx As DataRow
            Dim DRy As DataRow
            Dim PK As Object() = New Object(1) {}
            For i = 0 To DT.Rows.Count - 1
                Dim Nasao As Boolean = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    ' Price list rows are matched to returned rows by code.
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        Nasao = True
                        Exit For
                    End If
                Next
                If Nasao = False Then
                    PK(0) = Sklad
                    PK(1) = DT.Rows(i).Item("SKC_SIFRA")
                    DRy = classCjenovnik.cacheSkladCijene.Rows.Find(PK)
                    If DRy IsNot Nothing Then
                        DRx = DS.Tables(0).NewRow
                        DRx.Item("RMS_SIFRA") = DRy.Item("SKC_SIFRA")
                        DRx.Item("RMZ_DOK") = " "
                        DRx.Item("ART_NAZIV") = DRy.Item("ART_NAZIV")
                        DRx.Item("RMZ_TKM") = " "
                        DRx.Item("RMS_UNESENIBARKOD") = " "
                        DRx.Item("ART_PAKOVANJE") = 1
                        DRx.Item("ART_JM") = DRy.Item("ART_JM")
                        ' The price choice mirrors the earlier swap, so with VS other than 2 and
                        ' no KaoMPC, SKC_CIJENASA lands in RMS_VPC just as on the returned rows.
                        DRx.Item("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, DRy.Item("SKC_CIJENASA"), DRy.Item("SKC_CIJENABEZ"))
                        DRx.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, DRy.Item("SKC_CIJENABEZ"), DRy.Item("SKC_CIJENASA"))
                        DS.Tables(0).Rows.Add(DRx)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            ' u slucaju da je koristena funkcija pakovanje i trebamo podijeliti na ista pakovanja
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    If DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' Labels per row equal quantity over package size, rounded up. Example:
                    ' in 20 + out 4 with package 6 gives 24 / 6 = 4 labels; a zero package size is
                    ' treated as 1.
                    Dim N As Integer = CInt(Math.Ceiling((CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ"))) / DS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    ' Starts at 2 because the row itself is the first label; N of 1 or less adds
                    ' nothing. Copies go to the end of the table, and the outer bound was fixed
                    ' before the loop, so copies are not expanded again.
                    For j = 2 To N
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If ' Ako je "Samo kolicinske"
        ' Skipped only when package expansion already ran on service rows; with a price list,
        ' package and quantity expansion both apply.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' For VD 72 the label count is RMS_ZAVISNI_NIV; otherwise it is in plus out,
                    ' so in 3 and out 0 gives two copies, three labels.
                    If VD = 72 Then
                        If (CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0) Then
                            Dim n As Integer = DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                            For j = 2 To n
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            Dim n As Integer = CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                            For j = 2 To n
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Each matching price-list row adds KOL minus one copies, so a code listed twice
                ' is multiplied by both quantities.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            Dim N As Integer = CInt(DT.Rows(j).Item("KOL"))
                            For k = 2 To N
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        DS.AcceptChanges()


        ' The table is copied out because it belongs to DS, which is disposed next.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy())
        DS.Dispose()


    End Sub
End Class
