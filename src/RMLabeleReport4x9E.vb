' Builds a grid of price labels by fetching rows from the CloudRM web service, then reshaping them
' locally before binding them to the report. The constructor takes one of two data paths. With no
' DT, it asks for the rows of document RMZ_ID with an encrypted sort order. With DT, it sends a
' copy of that item list and adds cached warehouse prices for codes the service did not return.
' After that, the same table may have its price columns swapped, and rows are copied once per
' package and/or per requested quantity. The result goes into RmIzvjestaji1, and border and format
' settings are applied last.
Imports System.ServiceModel

Public Class RMLabeleReport4x9E
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ds As New DataSet("Izvjestaji1")
        Dim service As New CloudRM.CloudRMClient

        Dim message As String = String.Empty

        ' Credentials and endpoint must be set before either service call below, because the
        ' client opens its channel on first use.
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))


        If DT Is Nothing Then
            Try
                Dim Sort_Encrypted As String = ""
                Dim key As String = ""
                ' The key filled in by EncryptString is put in front of the ciphertext, so the
                ' service receives both in one string.
                Sort_Encrypted = EncryptString(Sort, key)
                Sort_Encrypted = key & Sort_Encrypted

                ds = service.PrintReports(gFirmaGUID, RMZ_ID, Sort_Encrypted, message)

                ' The client is closed only after a successful call. On an exception the catch
                ' block aborts it instead, because a faulted channel cannot be closed normally.
                service.Close()

                If Not String.IsNullOrEmpty(message) Then

                    WarningMessage(message)

                    Exit Sub
                End If

            Catch ex As Exception
                service.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try

                Dim ds_Local As New DataSet("DS")
                Dim DT_Local As New DataTable
                ' The caller's table is copied because a DataTable can belong to only one DataSet,
                ' and Tables.Add would fail if DT already has an owner. Copying also keeps the
                ' rename to "DT" off the caller's table.
                DT_Local = DT.Copy
                DT_Local.TableName = "DT"
                ds_Local.Tables.Add(DT_Local)

                ds = service.PrintReports_Labele(gFirmaGUID, ds_Local, Sklad, VS, message)

                service.Close()

                ds_Local.Dispose()


                If Not String.IsNullOrEmpty(message) Then

                    WarningMessage(message)

                    Exit Sub
                End If

            Catch ex As Exception
                service.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If


        ' These texts are the defaults when VS is 2 or KaoMPC is set. The swap branch below
        ' reverses them.
        Me.lblVPC.Text = GetFirma.DomVal & " VPC"
        Me.lblKM.Text = GetFirma.DomVal & " MPC"

        ' When VS is 2, column order is kept and VPC shows gZ decimals. Any other VS swaps RMS_VPC
        ' and RMS_MPC in every row unless KaoMPC is True, so the VPC field prints the MPC amount
        ' and the captions follow.
        Select Case VS
            Case 2
                fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else            'izlaz

                If KaoMPC = False Then

                    For I As Integer = 0 To ds.Tables(0).Rows.Count - 1

                        Dim temp As Decimal = ds.Tables(0).Rows(I).Item("RMS_VPC")
                        ds.Tables(0).Rows(I).Item("RMS_VPC") = ds.Tables(0).Rows(I).Item("RMS_MPC")
                        ds.Tables(0).Rows(I).Item("RMS_MPC") = temp

                    Next

                    ' Committing here keeps the swapped values as the rows' original state for the
                    ' copies and the AcceptChanges made later.
                    ds.AcceptChanges()
                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                    Me.lblVPC.Text = GetFirma.DomVal & " MPC"

                    Me.lblKM.Text = GetFirma.DomVal & " VPC"
                End If

        End Select


        ' Items from the list whose code matches no returned row get a label from the cached
        ' warehouse prices, looked up by (Sklad, SKC_SIFRA). Items missing from the cache get no
        ' label.
        If DT IsNot Nothing Then

            Dim Dodaj As Boolean = False
            Dim DR_Nova, DR_Postojeca As DataRow
            ' The order of the values in PK must match the order of the cache table's primary key
            ' columns, because Rows.Find matches by position.
            Dim PK(1) As Object

            'Ako se ne nalazi u racunu, dodavanje pojedinacnih artikala po cijeni sa okvira za cijene
            For I As Integer = 0 To DT.Rows.Count - 1
                Dodaj = False
                For J As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(I)!SKC_SIFRA = ds.Tables(0).Rows(J)!RMS_SIFRA Then
                        Dodaj = True
                        Exit For
                    End If
                Next

                If Dodaj = False Then
                    PK(0) = Sklad
                    PK(1) = DT.Rows(I)!SKC_SIFRA
                    DR_Postojeca = classCjenovnik.cacheSkladCijene.Rows.Find(PK)
                    If DR_Postojeca IsNot Nothing Then
                        DR_Nova = ds.Tables(0).NewRow
                        DR_Nova!RMS_SIFRA = DR_Postojeca!SKC_SIFRA
                        DR_Nova!RMZ_DOK = " "
                        DR_Nova!ART_NAZIV = DR_Postojeca!ART_NAZIV
                        DR_Nova!RMZ_TKM = " "
                        DR_Nova!RMS_UNESENIBARKOD = " "
                        DR_Nova!ART_PAKOVANJE = 1
                        DR_Nova!ART_JM = DR_Postojeca!ART_JM
                        ' Rows added here come after the swap above, so they pick their columns
                        ' with the same VS and KaoMPC test. This lines up the inclusive and
                        ' exclusive prices with the swapped service rows.
                        DR_Nova!RMS_VPC = If(VS <> 2 AndAlso Not KaoMPC, DR_Postojeca!SKC_CIJENASA, DR_Postojeca!SKC_CIJENABEZ)
                        DR_Nova!RMS_MPC = If(VS <> 2 AndAlso Not KaoMPC, DR_Postojeca!SKC_CIJENABEZ, DR_Postojeca!SKC_CIJENASA)
                        ds.Tables(0).Rows.Add(DR_Nova)
                    End If
                End If
            Next

        End If

        ' One label per package. The original row counts as the first, so copies start at 2. For
        ' example, quantity 25 and package 6 give 25 / 6 rounded up, 5 labels. A zero package is set
        ' to 1 first, so the division cannot fail.
        If isPaketi Then

            ' VB evaluates the loop bound once, so rows appended by ImportRow are not visited
            ' again and are not multiplied further.
            For I As Integer = 0 To ds.Tables(0).Rows.Count - 1

                If NullToNula(ds.Tables(0).Rows(I)!RMS_ULAZ) + NullToNula(ds.Tables(0).Rows(I)!RMS_IZLAZ) <> 0D Then

                    If ds.Tables(0).Rows(I)!ART_PAKOVANJE = 0D Then
                        'RMS_Ulaz ce u principu biti 0, a na aspx strani cemo pri entry-ju dodavati sa osnovnim pakovanjem
                        ds.Tables(0).Rows(I)!ART_PAKOVANJE = 1
                    End If

                    ' The sum is converted with CInt before dividing, so a fractional quantity is
                    ' rounded to a whole number first; for example, 2.5 becomes 2.
                    For J As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(I)!RMS_ULAZ + ds.Tables(0).Rows(I)!RMS_IZLAZ) / ds.Tables(0).Rows(I)!ART_PAKOVANJE))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(I))
                    Next

                End If
            Next
        End If

        ' When the service path and package copies are both chosen, quantity copies are skipped.
        ' With a DT list, both kinds of copies apply.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            'Dodavanje 2..n za broj traženih artikala
            If DT Is Nothing Then

                For I As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' For this document type, RMS_ZAVISNI_NIV sets the copy count instead of the
                    ' quantity; for example, a value of 3 adds 2 copies, giving 3 labels.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(I).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For J As Integer = 2 To CInt(ds.Tables(0).Rows(I)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(I))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(I)!RMS_ULAZ + ds.Tables(0).Rows(I)!RMS_IZLAZ <> 0D Then
                            For J As Integer = 2 To CInt(ds.Tables(0).Rows(I)!RMS_ULAZ + ds.Tables(0).Rows(I)!RMS_IZLAZ)
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(I))
                            Next
                        End If
                    End If
                Next
            Else

                ' The row count is taken after any package copies, so each package copy also gets
                ' its own KOL-1 copies. If a code appears several times in DT, each matching entry
                ' adds copies, because the inner loop does not exit on a match. A KOL of 1 or less
                ' adds no copies.
                For I As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    For J As Integer = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(I)!RMS_SIFRA = DT.Rows(J)!SKC_SIFRA Then
                            For K As Integer = 2 To CInt(DT.Rows(J)!KOL)
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(I))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        ' Commits the imported and added rows before the table is copied into the report's own
        ' DataSet.
        ds.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' Only the table named RobnoTablica is bound to the report. It is copied so that ds can be
        ' disposed right after.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy())
        ds.Dispose()
        ' Package values print with no decimals.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' Borderless mode removes the frame from each listed caption and field, so every control
        ' added to the layout must also be listed here for it to print without lines.
        If BezCrta = True Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldkatBr.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If


    End Sub

End Class
