''' <summary>
''' Builds a printable inventory, difference or price-adjustment report. The constructor asks the
''' CloudRM web service for the report rows, then reworks the first returned table in place: it can
''' swap item codes for barcodes and drop rows whose difference or shortage column is zero. It
''' copies the "RobnoTablica" table into RmIzvjestaji1. It then fills the header and footer through
''' FixedResursi, sets captions from the VD and Vrsta_0Inv_1Raz_2Niv arguments, and sets number
''' formats on the bound fields. If the service call fails, the constructor returns early, so none
''' of the data or captions are set.
''' </summary>
Public Class RMInventuraLReport

    ''' <summary>
    ''' Fills the header and footer text. The user line is the first name, a space, the first letter
    ''' of the surname and a period, with the current date and time appended only when the company's
    ''' DatumNaDokumentima flag is set.
    ''' </summary>
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        End If

    End Sub

    ''' <summary>
    ''' konstruktor reporta
    ''' </summary>
    ''' <param name="ZagID">broj zaglavlja</param>
    ''' <param name="MySort">sort</param>
    ''' <param name="Dok">broj dokumenta</param>
    ''' <param name="DatDok">datum dokumenta</param>
    ''' <param name="Sklad">skladiste</param>
    ''' <param name="Vrsta_0Inv_1Raz_2Niv">Vrsta_0Inv_1Raz_2Niv=0 - inventura; Vrsta_0Inv_1Raz_2Niv=1 - razlika; Vrsta_0Inv_1Raz_2Niv=2 - nivelacija</param>
    Public Sub New(ByVal ZagID As Integer, ByVal VD As Int16, ByVal MySort As String, ByVal Dok As String, ByVal DatDok As DateTime, ByVal Sklad As Int16, ByVal Vrsta_0Inv_1Raz_2Niv As Int16, ByVal DSStavke As DataSet, ByVal isPoGrupama As Boolean, Optional ByVal isBarKod As Int16 = 0, Optional ByVal isVisakManjak As Int16 = 0, Optional ByVal napomena As String = "")
        InitializeComponent()

        '---------------------------------------------------------------
        'GOTOVOST: uzimamo sve podatke za izvjestaj!!!
        Dim DSIzvjestaj As New DataSet("Izvjestaji1")
        Dim xRMStavke As New CloudRM.CloudRMClient()
        Dim Result = String.Empty

        ' The service client signs in with the global auto-login user name and password and is
        ' pointed at the address that Get_BL_Service_URI returns for "CloudRM".
        xRMStavke.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xRMStavke.ClientCredentials.UserName.Password = gAutoLoginPassword
        xRMStavke.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim EncSort As String
        Dim EncPrefix As String = String.Empty
        ' The sort expression is sent encrypted, with EncPrefix placed in front of the encrypted
        ' text.
        EncSort = EncryptString(MySort, EncPrefix)
        EncSort = EncPrefix & EncSort

        Try
            ' Result is passed to the service with the call. If it is not empty afterwards, its
            ' text is shown as a warning and the constructor stops before any data is bound or any
            ' caption is set.
            DSIzvjestaj = xRMStavke.Report_Inventura(gFirmaGUID, ZagID, EncSort, VD, gK, gNC, Vrsta_0Inv_1Raz_2Niv, DSStavke, isPoGrupama, Result)
            xRMStavke.Close()

            If Not String.IsNullOrEmpty(Result) Then
                WarningMessage(Result)

                Exit Sub
            End If

        Catch ex As Exception
            ' Abort rather than Close, because closing a WCF channel that has faulted throws
            ' again.
            xRMStavke.Abort()
            WarningMessage(ex.Message)
            Exit Sub

        End Try

        Dim i As Integer
        If isBarKod = 1 Then

            Dim BarKod As String

            Dim barkod1 As classArtikalBarkodovi

            BarKod = ""

            ' Barcode mode. A row with no entered barcode gets the first barcode that
            ' classArtikalBarkodovi finds for its item code. Otherwise the entered barcode
            ' replaces RMS_SIFRA. Either way the new code is also appended to ART_NAZIV, so a name
            ' "X" becomes "X " followed by the code.
            For i = 0 To DSIzvjestaj.Tables(0).Rows.Count - 1
                BarKod = NullToPrazno(DSIzvjestaj.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD"))

                If BarKod = "" Then
                    barkod1 = New classArtikalBarkodovi(CStr(DSIzvjestaj.Tables(0).Rows(i).Item("RMS_SIFRA")))
                    DSIzvjestaj.Tables(0).Rows(i).Item("RMS_SIFRA") = barkod1.DajPrviBarKod_LINQ
                    barkod1.Dispose()

                Else
                    DSIzvjestaj.Tables(0).Rows(i).Item("RMS_SIFRA") = BarKod

                End If

                DSIzvjestaj.Tables(0).Rows(i).Item("ART_NAZIV") = DSIzvjestaj.Tables(0).Rows(i).Item("ART_NAZIV") & " " & DSIzvjestaj.Tables(0).Rows(i).Item("RMS_SIFRA")

            Next
            ' Commits the edits so the copied table carries them as unchanged rows.
            DSIzvjestaj.AcceptChanges()
        End If

        If isVisakManjak = 1 Then 'samo prikaz razlika
            ' Walks backwards so that RemoveAt does not shift rows not yet visited. With three
            ' rows where row 1 is zero, removing it leaves row 0 at the same index. A value that
            ' cannot be converted to Decimal raises an exception that is caught, so that row is
            ' kept.
            For i = DSIzvjestaj.Tables(0).Rows.Count - 1 To 0 Step -1

                Try
                    If CDec(DSIzvjestaj.Tables(0).Rows(i).Item("RMS_DODATNIOPIS")) = 0 Then
                        DSIzvjestaj.Tables(0).Rows.RemoveAt(i)

                    End If

                Catch
                End Try

            Next
            DSIzvjestaj.AcceptChanges()
        End If

        If isVisakManjak = 2 Then  'samo manjak
            ' Same backward removal as above, but it tests RMS_POS_DOKTOR. isVisakManjak can match
            ' only one of the two filters.
            For i = DSIzvjestaj.Tables(0).Rows.Count - 1 To 0 Step -1

                Try
                    If CDec(DSIzvjestaj.Tables(0).Rows(i).Item("RMS_POS_DOKTOR")) = 0 Then
                        DSIzvjestaj.Tables(0).Rows.RemoveAt(i)

                    End If

                Catch
                End Try

            Next
            DSIzvjestaj.AcceptChanges()
        End If

        ' The row edits above act on Tables(0), and they reach the report only when that table is
        ' "RobnoTablica". A copy is added because a DataTable can belong to only one DataSet, and
        ' the source DataSet is disposed next.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DSIzvjestaj.Tables("RobnoTablica").Copy)
        DSIzvjestaj.Dispose()
        '---------------------------------------------------------------

        FixedResursi()

        Dim VrstaVPC_1NC_0 As Int16 = 0
        ' Find needs a primary key on cacheSklad. If the warehouse is not found, VrstaVPC_1NC_0
        ' stays 0 and the warehouse name label keeps its designer text.
        Dim SkladRow As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)
        If SkladRow IsNot Nothing Then
            VrstaVPC_1NC_0 = Convert.ToInt16(NullToNula(SkladRow.Item("SKL_VPC")))

        End If

        If isPoGrupama = False Then
            ' Without grouping, the group header band is removed so that no empty group rows
            ' print.
            Me.Bands.Remove(GroupHeader1)

        End If

        ' Captions depend on the document type. Any VD other than 81, 82 or 83 leaves the title
        ' and price labels as designed. Within a case, the warehouse price setting switches the
        ' price caption.
        Select Case VD
            Case 82 'RiNivelacija
                txtTitle.Text = LR(1337).ToUpper
                lblSkladiste.Text = LR(1041) & ":"
                lblCijena.Text = LR(1216)
                lblCijena2.Text = LR(1216)
                lblNivelcija.Text = LR(1316) & " (" & LR(1077) & ")"
                If VrstaVPC_1NC_0 = 9 Then
                    lblCijena.Text = LR(1081)
                    lblCijena2.Text = LR(1081)
                    lblNivelcija.Text = LR(1316)

                End If

            Case 83 'OtpisPU
                txtTitle.Text = LR(1338).ToUpper
                lblSkladiste.Text = LR(1040) & ":"
                lblCijena.Text = LR(1081)
                lblCijena2.Text = LR(1081)
                lblNivelcija.Text = LR(1316) 'NIVELACIJA

            Case 81 'ETMzavodna
                txtTitle.Text = LR(1336).ToUpper
                lblSkladiste.Text = LR(1040) & ":"
                lblCijena.Text = LR(1081)
                lblCijena2.Text = LR(1081)
                lblNivelcija.Text = LR(1316)

                If VrstaVPC_1NC_0 = 1 Then
                    lblCijena.Text = LR(1215)
                    lblCijena2.Text = LR(1215)
                    lblNivelcija.Text = LR(1316) & " (" & LR(1077) & ")"
                End If

        End Select

        ' This title overrides the one set by VD. For example, Vrsta 1 with isVisakManjak 2 gives
        ' LR(2482) and LR(1896), both in upper case, joined by " - ".
        If Vrsta_0Inv_1Raz_2Niv = 1 Then 'razlike
            txtTitle.Text = LR(2482).ToUpper
            If isVisakManjak = 1 Then  'samo prikaz razlika
                txtTitle.Text = txtTitle.Text & " - " & LR(1895).ToUpper

            ElseIf isVisakManjak = 2 Then  'samo manjak
                txtTitle.Text = txtTitle.Text & " - " & LR(1896).ToUpper

            End If

        ElseIf Vrsta_0Inv_1Raz_2Niv = 2 Then 'NIVELACIJA
            txtTitle.Text = LR(1354).ToUpper & " - " & LR(1316).ToUpper
        End If

        lblBroj.Text = LR(369) & ":"
        lblDatum.Text = LR(261) & ":"
        txtDok.Text = Dok
        txtDatDok.Text = FormatDateTime(DatDok, DateFormat.ShortDate)
        txtSklad.Text = CStr(Sklad)
        If SkladRow IsNot Nothing Then txtSkladNaziv.Text = CStr(SkladRow.Item("SKL_NAZIV"))
        If Not String.IsNullOrWhiteSpace(napomena) Then
            lblNapomena.Text = LR(290) & ": " & napomena
        End If

        lblRBR.Text = LR(481)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblJM.Text = LR(1073)
        lblStanje.Text = LR(921)
        lblStanje2.Text = LR(921)
        lblStanje3.Text = LR(921)
        lblSaldo.Text = LR(485)
        lblSaldo2.Text = LR(485)
        lblSaldo3.Text = LR(485)
        lblVisak.Text = LR(1895) 'VIŠAK
        lblManjak.Text = LR(1896) 'MANJAK

        lblKnjigovodstvo.Text = LR(1353).ToUpper
        lblInventura.Text = LR(1354).ToUpper
        lblRazlike.Text = LR(1355).ToUpper

        lblSastavio.Text = LR(1331)

        ' Quantities use gK decimal places, so gK = 3 gives "{0:n3}" and 1234.5 prints with three
        ' decimals. The amount columns use two.
        CType(fldKnjigStanje.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gK & "}"
        CType(fldInvStanje.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gK & "}"
        CType(fldRazStanje.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gK & "}"

        CType(fldKnjigSaldo.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"
        CType(fldInvSaldo.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"
        CType(fldRazSaldo.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"

        ' Prices use two decimals for VD 82. For other document types they use gZ decimals when
        ' the warehouse setting is 1, and gNC decimals otherwise.
        If VD = 82 Then 'rkCjenovnaRazlika
            CType(fldKnjigCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n2}"
            CType(fldInvCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n2}"

        Else
            If VrstaVPC_1NC_0 = 1 Then
                CType(fldKnjigCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gZ & "}"
                CType(fldInvCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gZ & "}"

            Else
                CType(fldKnjigCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gNC & "}"
                CType(fldInvCijena.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gNC & "}"

            End If

        End If

        ' In barcode mode the code column holds barcodes, so its caption changes to match.
        If isBarKod = 1 Then
            lblSifra.Text = LR(339)
        End If

        ' The adjustment, surplus and shortage columns use two decimals.
        CType(fldRazNiv.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"
        CType(fldRazVisak.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"
        CType(fldRazManjak.DataBindings(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & 2 & "}"

    End Sub

End Class
