' Builds the data for a label report and sets how its fields look. The constructor gets rows from
' the CloudRM service, either for one document by RMZ_ID with an encrypted sort string or for a
' caller-supplied table of article codes and quantities. It may then swap the two price columns,
' add cached warehouse prices for codes the service did not return, and repeat rows so a label
' prints once per unit or per package. A message from the service or an exception ends
' construction before the report's dataset is replaced.
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport3x8F

    Public Sub New(RMZ_ID As Integer, VS As Byte, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim myDS As DataSet = New DataSet("Izvjestaji1")
        Dim client As New CloudRM.CloudRMClient()
        Dim tmp As String = String.Empty

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword

        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim sortstring As String = ""
                Dim temp As String = ""
                ' Whatever EncryptString leaves in temp is put in front of the encrypted sort
                ' text, and the service gets the two joined as one string.
                sortstring = EncryptString(Sort, temp)
                sortstring = temp & sortstring

                ' tmp is the service's message channel: any non-empty text is shown as a warning
                ' and stops construction with no data loaded.
                myDS = client.PrintReports(gFirmaGUID, RMZ_ID, sortstring, tmp)

                client.Close()
                If String.IsNullOrEmpty(tmp) = False Then
                    WarningMessage(tmp)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a channel that threw may be faulted, and
                ' closing it could throw again.
                client.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString())
                Exit Sub
            End Try
        Else
            Try

                Dim myDSPom As DataSet = New DataSet("DS")
                Dim myDT As DataTable = New DataTable
                ' A copy is renamed and added because a DataTable can belong to only one DataSet,
                ' and this keeps the caller's table and its name unchanged.
                myDT = DT.Copy
                myDT.TableName = "DT"
                myDSPom.Tables.Add(myDT)
                myDS = client.PrintReports_Labele(gFirmaGUID, myDSPom, Sklad, VS, tmp)

                client.Close()
                myDSPom.Dispose()
                If String.IsNullOrEmpty(tmp) = False Then
                    WarningMessage(tmp)
                    Exit Sub
                End If
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString())
                Exit Sub
            End Try
        End If

        ' VS 2 keeps the columns as returned and formats VPC with gZ decimals. Any other VS swaps
        ' VPC and MPC in every row unless KaoMPC is set, so fldVPC then shows the former MPC with
        ' 2 decimals.
        Select Case VS
            Case 2

                fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"

            Case Else
                If KaoMPC = False Then
                    For i As Integer = 0 To myDS.Tables(0).Rows.Count - 1
                        Dim tmpVPC As Decimal = myDS.Tables(0).Rows(i).Item("RMS_VPC")
                        myDS.Tables(0).Rows(i).Item("RMS_VPC") = myDS.Tables(0).Rows(i).Item("RMS_MPC")
                        myDS.Tables(0).Rows(i).Item("RMS_MPC") = tmpVPC
                    Next
                    myDS.AcceptChanges()
                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If

        End Select

        If DT IsNot Nothing Then
            Dim pomValue As Boolean = False
            Dim ovaj As DataRow, drSK_Cijena As DataRow
            Dim key(1) As Object

            ' For each code in DT that the service did not return, a row is built from the cached
            ' price for the key (Sklad, code). Codes missing from the cache get no label.
            For i As Integer = 0 To DT.Rows.Count - 1
                pomValue = False
                For j As Integer = 0 To myDS.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = myDS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        pomValue = True
                        Exit For
                    End If
                Next
                If pomValue = False Then
                    'dodaj u tabelu da bude labela i za gotove artikle!!
                    key(0) = Sklad
                    key(1) = DT.Rows(i).Item("SKC_SIFRA")
                    drSK_Cijena = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    If drSK_Cijena IsNot Nothing Then
                        ovaj = myDS.Tables(0).NewRow
                        ovaj.Item("RMS_SIFRA") = drSK_Cijena.Item("SKC_SIFRA")
                        ovaj.Item("RMZ_DOK") = " "
                        ovaj.Item("ART_NAZIV") = drSK_Cijena.Item("ART_NAZIV")
                        ovaj.Item("RMZ_TKM") = " "
                        ovaj.Item("RMS_UNESENIBARKOD") = " "
                        ovaj.Item("ART_PAKOVANJE") = 1
                        ovaj.Item("ART_JM") = drSK_Cijena.Item("ART_JM")
                        ' The price choice repeats the swap above, so added rows match the
                        ' returned rows: when swapping, RMS_VPC holds the price with tax.
                        ovaj.Item("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, drSK_Cijena.Item("SKC_CIJENASA"), drSK_Cijena.Item("SKC_CIJENABEZ"))
                        ovaj.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, drSK_Cijena.Item("SKC_CIJENABEZ"), drSK_Cijena.Item("SKC_CIJENASA"))
                        myDS.Tables(0).Rows.Add(ovaj)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For i As Integer = 0 To myDS.Tables(0).Rows.Count - 1
                ' A row whose ULAZ plus IZLAZ is zero keeps a single label. A packaging of zero is
                ' set to 1 so the division below cannot divide by zero.
                If NullToNula(myDS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(myDS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0 Then
                    If myDS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0 Then myDS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' The loop starts at 2 because the original row is already the first label.
                    ' For example, ULAZ 12 + IZLAZ 0 with PAKOVANJE 4 gives 3 labels, which is 2
                    ' copies added. The quotient is rounded up to an Integer.
                    For j As Integer = 2 To CInt(Math.Ceiling(CInt(myDS.Tables(0).Rows(i).Item("RMS_ULAZ") + myDS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / myDS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        myDS.Tables(0).ImportRow(myDS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' Each loop reads the row count only once, so copies appended at the end are not expanded
        ' again in the same loop. When both flags are set for a document, the package pass alone decides the
        ' number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To myDS.Tables(0).Rows.Count - 1
                    ' Document type 72 takes its label count from RMS_ZAVISNI_NIV. For example, 5
                    ' adds 4 copies, giving 5 labels.
                    If VD = 72 Then
                        If CInt(myDS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j As Integer = 2 To myDS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                myDS.Tables(0).ImportRow(myDS.Tables(0).Rows(i))
                            Next
                        End If

                    Else
                        ' Here the count is ULAZ plus IZLAZ. For example, 3 plus 0 adds 2 copies.
                        ' A negative sum leaves the loop empty, so only the original label
                        ' remains.
                        If myDS.Tables(0).Rows(i).Item("RMS_ULAZ") + myDS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0 Then
                            For j As Integer = 2 To myDS.Tables(0).Rows(i).Item("RMS_ULAZ") + myDS.Tables(0).Rows(i).Item("RMS_IZLAZ")
                                myDS.Tables(0).ImportRow(myDS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                'Kolicinske labele iz pomocnog dokumenta
                For i As Integer = 0 To myDS.Tables(0).Rows.Count - 1
                    ' Each returned row is copied KOL minus one times for every DT row with the
                    ' same code. A code listed twice in DT therefore adds copies twice. Rows added
                    ' from the price cache are matched too.
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If myDS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For k As Object = 2 To DT.Rows(j).Item("KOL")
                                myDS.Tables(0).ImportRow(myDS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        ' This marks the appended copies as unchanged before the table is copied into the report.
        myDS.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The table is copied by the name RobnoTablica because myDS is disposed on the next line.
        RmIzvjestaji1.Tables.Add(myDS.Tables("RobnoTablica").Copy)
        myDS.Dispose()

        lblKM.Text = GetFirma.DomVal

        lblFirma.Text = GetFirma.FirmaIme
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from the listed labels and price fields. Every other control
        ' keeps its designer borders.
        If BezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            lblTKM.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
            fldPakovanje.Borders = BorderSide.None
            fldVPC.Borders = BorderSide.None

        End If

    End Sub

End Class
