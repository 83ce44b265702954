' Loads rows for a label report from the CloudRM service and reshapes them so that each row
' becomes one printed label. All the work is in the constructor, which runs in order: fetch rows
' by document id or from a passed table, copy entered barcodes, swap the VPC and MPC values, add
' articles the service left out, duplicate rows per package or quantity, fill empty barcodes, and
' bind the result. If the service call fails, the constructor shows the message and returns, so
' none of the later steps run.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Math

Public Class RMLabeleReport3x8MXCode

    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()

        Dim DS As DataSet = New DataSet("Izvjestaji1")

        ' The client is closed after a successful call and aborted in the Catch blocks, because a
        ' faulted channel cannot be closed normally.
        Dim wcfCloudRM As New CloudRM.CloudRMClient
        Dim errMsg As String = String.Empty

        wcfCloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wcfCloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        wcfCloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim _s As String = ""
                Dim _sPassword As String = ""

                ' The sort text is sent encrypted and is prefixed with the value _sPassword holds
                ' after the EncryptString call.
                _s = EncryptString(Sort, _sPassword)
                _s = _sPassword & _s

                DS = wcfCloudRM.PrintReports(gFirmaGUID, RMZ_ID, _s, errMsg)
                wcfCloudRM.Close()
                If Not String.IsNullOrEmpty(errMsg) Then
                    WarningMessage(errMsg)
                    Exit Sub
                End If

            Catch ex As Exception
                wcfCloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else

            Try
                Dim _DS As New DataSet("DS")
                Dim _DT As New DataTable
                ' DT is copied because a DataTable can belong to only one DataSet, and renaming it
                ' would also change the caller's table.
                _DT = DT.Copy
                _DT.TableName = "DT"
                _DS.Tables.Add(_DT)

                DS = wcfCloudRM.PrintReports_Labele(gFirmaGUID, _DS, Sklad, VS, errMsg)
                wcfCloudRM.Close()
                _DS.Dispose()
                If Not String.IsNullOrEmpty(errMsg) Then
                    WarningMessage(errMsg)
                    Exit Sub
                End If

            Catch ex As Exception
                wcfCloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x8MXCode", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim _Currenci As String = ""
        Dim d, i, k As Integer


        ' This step reads DT.Rows, so it relies on DT having been passed. For each result row,
        ' only the first prepared row with the same article code supplies the barcode.
        If PozivIzPomDok Then
            With DS.Tables(0)
                For d = 0 To .Rows.Count - 1
                    For k = 0 To DT.Rows.Count - 1
                        If .Rows(d)("RMS_SIFRA") = DT.Rows(k)("SKC_SIFRA") Then
                            .Rows(d)("RMS_UNESENIBARKOD") = DT.Rows(k)("UNESENIBARKOD")
                            Exit For
                        End If
                    Next
                Next
            End With

        End If


        DS.AcceptChanges()

        If VS <> 2 Then
            ' When this branch runs, each row's VPC and MPC values are exchanged and the two
            ' captions are exchanged too, so each caption stays with its value. fldVPC then shows
            ' the former MPC with two decimals, and fldMPC uses gZ decimals.
            If KaoMPC = False Then
                For d = 0 To DS.Tables(0).Rows.Count - 1
                    Dim _VPC As Decimal = DS.Tables(0).Rows(d)("RMS_VPC")
                    DS.Tables(0).Rows(d)("RMS_VPC") = DS.Tables(0).Rows(d)("RMS_MPC")
                    DS.Tables(0).Rows(d)("RMS_MPC") = _VPC
                Next
                DS.AcceptChanges()

                'format brojeva za ispis
                fldVPC.DataBindings(0).FormatString = "{0:n2}"
                fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"

                'zamjena VPC - MPC
                _Currenci = lblMPC.Text
                lblMPC.Text = lblVPC.Text
                lblVPC.Text = _Currenci
            End If
        End If


        'Ako je prosledjena priprema
        If Not DT Is Nothing Then

            ' Articles in the prepared list whose code is not in the service result are added from
            ' the price cache, keyed by (Sklad, SKC_SIFRA). Articles with no cache entry get no
            ' label.
            Dim Found As Boolean = False
            ' The key order must match the primary key of cacheSkladCijene (warehouse, then
            ' article code), because Rows.Find with an array matches the key columns by position.
            Dim izlaz(1) As Object
            With DT
                For d = 0 To .Rows.Count - 1
                    Found = False
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        If .Rows(d)("SKC_SIFRA") = DS.Tables(0).Rows(i)("RMS_SIFRA") Then
                            Found = True
                            Exit For
                        End If
                    Next
                    If Not Found Then
                        izlaz(0) = Sklad
                        izlaz(1) = .Rows(d)("SKC_SIFRA")
                        Dim dr As DataRow
                        dr = classCjenovnik.cacheSkladCijene.Rows.Find(izlaz)

                        If Not dr Is Nothing Then
                            Dim DR3 As DataRow = DS.Tables(0).NewRow
                            DR3("RMS_SIFRA") = dr("SKC_SIFRA")
                            DR3("RMZ_DOK") = " "
                            DR3("ART_NAZIV") = dr("ART_NAZIV")
                            DR3("RMZ_TKM") = " "
                            DR3("RMS_UNESENIBARKOD") = ""
                            DR3("ART_PAKOVANJE") = 1
                            DR3("ART_JM") = dr("ART_JM")
                            ' Added rows come after the swap above, so their prices are placed
                            ' directly in the swapped layout when the same condition holds.
                            DR3("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, dr("SKC_CIJENASA"), dr("SKC_CIJENABEZ"))
                            DR3("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, dr("SKC_CIJENABEZ"), dr("SKC_CIJENASA"))
                            DS.Tables(0).Rows.Add(DR3)
                        End If
                    End If
                Next
            End With

        End If

        'Za ispis u paketima - po kolicinama
        If isPaketi Then
            ' The For bound is evaluated once, so rows appended by ImportRow are not visited again
            ' in this pass.
            For d = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(d)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(d)("RMS_IZLAZ")) <> 0D Then
                    ' A package size of zero is set to 1, which keeps the division below from
                    ' being a division by zero.
                    If DS.Tables(0).Rows(d)("ART_PAKOVANJE") = 0D Then
                        DS.Tables(0).Rows(d)("ART_PAKOVANJE") = 1
                    End If

                    ' Converting the Decimal sum to Integer rounds half to even, so a quantity of
                    ' 2.5 becomes 2.
                    Dim _Kolicina As Integer = DS.Tables(0).Rows(d)("RMS_ULAZ") + DS.Tables(0).Rows(d)("RMS_IZLAZ")
                    ' The quotient is rounded up to an Integer. For example, 10 / 4
                    ' = 2.5 gives 3 labels, and 14 / 4 = 3.5 gives 4 labels.
                    Dim _Pakovanje As Integer = CInt(Math.Ceiling(_Kolicina / DS.Tables(0).Rows(d)("ART_PAKOVANJE")))
                    ' The original row already counts as one label, so a result of 3 adds 2
                    ' copies, and 0, 1 or a negative value adds none.
                    For f = 2 To _Pakovanje
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(d))
                    Next
                End If
            Next
        End If

        'Za ispis Kolicinski
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For d = 0 To DS.Tables(0).Rows.Count - 1
                    ' For document type 72, RMS_ZAVISNI_NIV gives the label count instead of the
                    ' quantity. For example, a value of 4 adds 3 copies.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(d)("RMS_ZAVISNI_NIV")) > 0 Then

                            For f = 2 To CInt(DS.Tables(0).Rows(d)("RMS_ZAVISNI_NIV"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(d))
                            Next

                        End If
                    Else
                        If DS.Tables(0).Rows(d)("RMS_ULAZ") + DS.Tables(0).Rows(d)("RMS_IZLAZ") <> 0D Then
                            Dim _Kolicina As Integer = DS.Tables(0).Rows(d)("RMS_ULAZ") + DS.Tables(0).Rows(d)("RMS_IZLAZ")
                            For f = 2 To _Kolicina
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(d))
                            Next
                        End If
                    End If


                Next
            Else
                'Ako je prosledjena priprema
                For d = 0 To DS.Tables(0).Rows.Count - 1
                    ' When DT is passed, the copies made by the package pass are also matched here
                    ' and multiplied again. For example, 2 package labels with KOL 3 give 6 rows.
                    ' A code that appears twice in DT adds copies for each match.
                    For k = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(d)("RMS_SIFRA") = DT.Rows(k)("SKC_SIFRA") Then
                            For f = 2 To DT.Rows(k)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(d))
                            Next
                        End If
                    Next
                Next
            End If
        End If


        ' This runs over every row, copies included. Each copy with an empty barcode does its own
        ' lookup.
        For k = 0 To DS.Tables(0).Rows.Count - 1
            If NullToPrazno(DS.Tables(0).Rows(k)("RMS_UNESENIBARKOD")) = "" Then
                Dim _m As New classArtikalBarkodovi(DS.Tables(0).Rows(k)("RMS_SIFRA"))
                Dim _Barkod As String = _m.DajPrviBarKod_LINQ
                If String.IsNullOrWhiteSpace(_Barkod) Then
                    ' If the article has no barcode, the article code is printed in its place.
                    _Barkod = DS.Tables(0).Rows(k)("RMS_SIFRA")
                End If
                DS.Tables(0).Rows(k)("RMS_UNESENIBARKOD") = _Barkod
                _m.Dispose()
            End If
        Next

        DS.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The steps above worked on Tables(0), but only the table named RobnoTablica is bound. It
        ' is copied because DS is disposed on the next line.
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()

        ' The currency caption is taken from the company's domestic currency.
        lblKM.Text = GetFirma().DomVal
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from the captions and fields, so the labels print without
        ' lines.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldBar.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If
    End Sub

End Class
