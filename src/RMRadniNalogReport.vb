''' <summary>
''' Builds a printed report from a DataSet fetched in the constructor from the CloudRM web service,
''' with the service operation chosen by vrsta. After the call, the rows of the first table are
''' relabelled by packaging and optionally filtered, zeroed or renamed. A copy of the table named
''' "RobnoTablica" then becomes the report's data source. Titles, labels, number formats and column
''' layout are set from vrsta, isKalkulacija and the other arguments, and FixedResursi fills the
''' company and user header fields. All the work happens in the constructor, after
''' InitializeComponent, because it changes designer-created controls.
''' </summary>
Public Class RMRadniNalogReport

    Sub New(FazID_Sklad1zaJediniocno_NozID As Integer,
            OtacID As Integer,
            Dok As String,
            DatDok As Date,
            Skl1 As Integer,
            Skl2 As Integer,
            vrsta As Short,
            vezniDok As String,
            ZaPartnera As String,
            isKalkulacija As Short,
            mySort As String,
            Optional isBezProfit As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()

        Dim i As Integer = 0

        Dim ds As New DataSet("Izvjestaji1")
        Dim client As New CloudRM.CloudRMClient

        Dim X_Message As String = String.Empty


        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The client authenticates with the global auto-login user name and password and is
        ' pointed at the URI returned for "CloudRM", so the endpoint comes from configuration
        ' rather than the designer.
        client.Endpoint.Address =
            New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim ParamIzlaz As String = ""
        Dim X_key As String = ""
        X_key = String.Empty
        ' The sort string is encrypted and X_key is placed in front of the result. Only the calls
        ' for vrsta 0, 1, 11 and 7 send this parameter.
        ParamIzlaz = EncryptString(mySort, X_key)
        ParamIzlaz = X_key & ParamIzlaz

        Try
            ' For a vrsta not listed here, ds stays the empty DataSet created above.
            Select Case vrsta
                Case 0
                    ds = client.Report_RadniNalog(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message, ParamIzlaz)

                Case 1, 11
                    ds = client.Report_RadniNalog(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message, ParamIzlaz)
                    If vrsta = 1 Then
                        fldNaziv.Text = "[ART_NAZIV]"
                    Else
                        fldNaziv.Text = "[ART_NAZIV]"
                    End If

                Case 2
                    ds = client.Report_RadniNalog_Jedinicno(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message)

                Case 3, 4
                    ds = client.Report_Normativ(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, X_Message)

                Case 5
                    ds = client.Report_Normativ_IzRadnogNaloga(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message)

                Case 6
                    ds = client.Report_RadniNalog_TrebMaterijala(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message)
                    fldNaziv.Text = "[ART_NAZIV] [ART_KATBR] ([ART_ZAMJENSKI])"

                Case 7
                    ds = client.Report_RadniNalog_Zbirno(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, X_Message, ParamIzlaz)

            End Select

            ' X_Message is the service's own error text. When it is not empty, the client is
            ' closed and the constructor returns before any data is bound or any label is set.
            If Not (String.IsNullOrEmpty(X_Message)) Then
                client.Close()
                WarningMessage(X_Message)
                Exit Sub
            End If

            client.Close()

        Catch ex As Exception
            ' Abort is used instead of Close because the call may have left the channel faulted.
            client.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' Rows whose ART_PAKOVANJE is "2007" are relabelled with a "1. " prefix and every other
        ' row with "2. ". The isKalkulacija filter below depends on these prefixes.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = "2007" Then
                ds.Tables(0).Rows(i)("ART_PAKOVANJE") = "1. " & LR(2007)
            Else
                ds.Tables(0).Rows(i)("ART_PAKOVANJE") = "2. " & LR(1342)
            End If
        Next

        'za kalkulacije - naknadna obrada - brišem sve kod 2.
        If isKalkulacija = 1 Then
            ' The loop runs backwards so that RemoveAt does not shift rows that have not been
            ' visited yet. For example, with four rows, removing index 3 and then index 2 leaves
            ' indices 0 and 1 valid.
            For i = ds.Tables(0).Rows.Count - 1 To 0 Step -1
                If ds.Tables(0).Rows(i)("ART_PAKOVANJE").ToString.StartsWith("2.") Then ds.Tables(0).Rows.RemoveAt(i)
            Next
        End If
        ' This resets the row states of the edited rows to Unchanged.
        ds.AcceptChanges()

        If isBezProfit Then
            ' Purchase price, margin and input value are set to zero on every row, so these
            ' amounts print as zero.
            For i = ds.Tables(0).Rows.Count - 1 To 0 Step -1
                ds.Tables(0).Rows(i)("RMS_NC") = 0D
                ds.Tables(0).Rows(i)("RMS_MARZA") = 0D
                ds.Tables(0).Rows(i)("RMS_ULAZNV") = 0D
            Next
            ds.AcceptChanges()
        End If

        If vrsta = 11 Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' For vrsta 11, each row's name is replaced by Naziv2 of the article looked up by
                ' its RMS_SIFRA code.
                Dim myArticle As New classArtikal(CStr(ds.Tables(0).Rows(i)("RMS_SIFRA")))
                If myArticle IsNot Nothing Then ds.Tables(0).Rows(i)("ART_NAZIV") = myArticle.Naziv2
                myArticle.Dispose()
            Next
            ds.Tables(0).AcceptChanges()
            ds.AcceptChanges()
        End If


        RmIzvjestaji1.Tables.Clear()
        ' The edits above work on Tables(0), but the report binds the table looked up by name. The
        ' edits therefore show only when "RobnoTablica" is the first table.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)

        FixedResursi()

        ' vrsta 3 and 5 share a title. vrsta 2 and 7 combine two resource strings.
        Select Case vrsta
            Case 0
                Me.txtTitle.Text = LR(1396).ToUpper
            Case 1, 11
                Me.txtTitle.Text = LR(3025).ToUpper
            Case 2
                Me.txtTitle.Text = String.Format("{0}/{1}", LR(1396).ToUpper, LR(2305).ToUpper)
            Case 3
                Me.txtTitle.Text = LR(1365).ToUpper
            Case 4
                Me.txtTitle.Text = LR(2559).ToUpper
            Case 5
                Me.txtTitle.Text = LR(1365).ToUpper
            Case 6
                Me.txtTitle.Text = LR(2030).ToUpper
            Case 7
                Me.txtTitle.Text = String.Format("{0}, {1}", LR(1396).ToUpper, LR(1803).ToUpper)
        End Select

        If String.IsNullOrEmpty(vezniDok) Then
            Me.txtSubTitle.Text = Dok & " (" & FormatDateTime(DatDok, DateFormat.ShortDate) & ")"
        Else
            Me.txtSubTitle.Text = Dok & " (" & FormatDateTime(DatDok, DateFormat.ShortDate) & ")   " & LR(579) & ": " & vezniDok
        End If

        If String.IsNullOrEmpty(ZaPartnera) Then
            Me.lblZaKupca.Text = ""
        Else
            Me.lblZaKupca.Text = String.Format("{0}: {1}", LR(2034), ZaPartnera)
        End If

        Me.lblSifra.Text = LR(181)
        Me.lblMarza.Text = LR(1035)
        Me.lblNaziv.Text = LR(336)
        Me.lblJM.Text = LR(338)
        Me.lblKol.Text = LR(929)
        Me.lblNC.Text = LR(1208)
        Me.lblMPC.Text = LR(1998)
        Me.lblNV.Text = LR(741)
        Me.lblMPV.Text = LR(2039)

        If vrsta = 6 Then
            Me.lblKreirao.Text = LR(2987)
            Me.lblKontrolisao.Text = LR(2737)
        Else
            Me.lblKreirao.Text = LR(1226)
            Me.lblKontrolisao.Text = LR(1227)
        End If

        ' CShort throws an OverflowException for warehouse ids outside the Short range.
        Dim Sklad As New classSklad(CShort(Skl1))
        Me.lblSKL1.Text = String.Format("{0} {1}: {2} - {3}", LR(1342), LR(1040), Skl1, Sklad.NazivSkladista)
        Sklad.Dispose()

        Sklad = New classSklad(CShort(Skl2))
        Me.lblSKL2.Text = String.Format("{0}: {1} - {2}", LR(1391), Skl2, Sklad.NazivSkladista)
        Sklad.Dispose()

        'DECIMALE
        Me.fldKol.DataBindings.Item(0).FormatString = "{0:n" & CStr(gK) & "}"
        ' The decimal places of quantity, purchase price and margin come from the globals gK, gNC
        ' and gZ. For example, gK = 2 gives "{0:n2}", which prints 1234.5 as 1,234.50.
        Me.fldNC.DataBindings.Item(0).FormatString = "{0:n" & CStr(gNC) & "}"
        Me.fldMarza.DataBindings.Item(0).FormatString = "{0:n" & CStr(gZ) & "}"


        'sakrij cijene i vrijednosti za ove vrste dokumenata
        Select Case vrsta
            ' For these kinds, every price and value column is hidden. The unit and quantity
            ' columns move 295.94 units to the right, and the name column widens by the same
            ' amount, so the freed width goes to the name.
            Case 1, 3, 4, 5, 6, 11
                Me.lblNC.Visible = False
                Me.lblMPC.Visible = False
                Me.lblNV.Visible = False
                Me.lblMPV.Visible = False
                Me.fldSumNV.Visible = False
                Me.fldSumMPV.Visible = False
                Me.fldNC.Visible = False
                Me.fldMPC.Visible = False
                Me.fldNV.Visible = False
                Me.fldMPV.Visible = False
                Me.lblMarza.Visible = False
                Me.fldMarza.Visible = False

                Me.lblKol.Borders = DevExpress.XtraPrinting.BorderSide.Top + DevExpress.XtraPrinting.BorderSide.Left + DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom 'BORDER
                Me.fldKol.Borders = DevExpress.XtraPrinting.BorderSide.Left + DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom 'BORDER
                ' The group field takes the width of the hidden NV sum field.
                Me.fldGrupa.WidthF = Me.fldGrupa.WidthF + Me.fldSumNV.WidthF
                Me.fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.Top + DevExpress.XtraPrinting.BorderSide.Left + DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom 'BORDER

                Me.lblJM.LocationF = New PointF(Me.lblJM.LocationF.X + 295.94, Me.lblJM.LocationF.Y)
                Me.lblKol.LocationF = New PointF(Me.lblKol.LocationF.X + 295.94, Me.lblKol.LocationF.Y)
                Me.fldJM.LocationF = New PointF(Me.fldJM.LocationF.X + 295.94, Me.fldJM.LocationF.Y)
                Me.fldKol.LocationF = New PointF(Me.fldKol.LocationF.X + 295.94, Me.fldKol.LocationF.Y)
                Me.lblNaziv.WidthF = Me.lblNaziv.WidthF + 295.94F
                Me.fldNaziv.WidthF = Me.fldNaziv.WidthF + 295.94F


                'Mi sa nabavke mozemo izvuci i normativ no za potrebe sastavnice (BOM-a)
                If vrsta = 3 Or vrsta = 4 Then
                    Me.txtSubTitle.Visible = False
                    Me.lblSKL1.Visible = False
                    Me.lblSKL2.Visible = False
                End If

                ' For vrsta 1 and 11, the MPV column is shown again under a different caption. Its
                ' values are drawn in white with only a bottom border.
                If vrsta = 1 Or vrsta = 11 Then
                    Me.lblMPV.Text = LR(3026)
                    Me.lblMPV.Visible = True
                    Me.fldMPV.Visible = True
                    Me.fldMPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                    Me.fldMPV.ForeColor = Color.White
                End If

        End Select

        ' This runs after the title switch above, so for isKalkulacija = 1 it overrides every
        ' vrsta-based title.
        If isKalkulacija = 1 Then
            Me.txtTitle.Text = LR(1213)
            Me.lblSKL1.Visible = False
        End If


    End Sub

    Private Sub FixedResursi()
        'tabela naziv
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString
        'korisnik i vrijeme punjenja
        If GetFirma.DatumNaDokumentima Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
