Partial Class PLGIP1022Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDo As Short, PeriodOd As String, PeriodDo As String, JedanRadnik As String)
        MyBase.New()

        InitializeComponent()

        'Get the data
        Dim ws As New SolreRel.SolreRelClient

        ' The credentials and the endpoint must be set before the first service call.
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim ErrorTekst As String = String.Empty

        Dim ds As New DataSet

        Try
            ds = ws.SYNOLIA1022_Izvjestaj(gFirmaGUID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, ErrorTekst)

            ' A non-blank ErrorTekst means the returned data is not used, so the report keeps its
            ' empty tables and the period, year and company fields stay unset.
            If Not String.IsNullOrWhiteSpace(ErrorTekst) Then
                WarningMessage(ErrorTekst)
            Else
                'SKRATI MJESECE

                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' The month number is used as a resource number for LR and only the first
                    ' three characters are kept, e.g. month 3 shows the first three characters of
                    ' resource 3. A text shorter than three characters throws here, and the Catch
                    ' below reports it.
                    ds.Tables(0).Rows(i).Item("F01_MJESEC") = LR(CInt(ds.Tables(0).Rows(i).Item("F01_MJESEC")), -1).Substring(0, 3)
                Next

                ' Assumes the first table is the one named SYNOLIA1022. The edits become unchanged
                ' rows before the table is copied.
                ds.Tables("SYNOLIA1022").AcceptChanges()
                ds.AcceptChanges()

                Me.PlateDataSet1.Tables.Clear()
                ' A DataTable can belong to only one DataSet, so the designer tables are cleared
                ' and a copy is added; adding the service's own table would throw.
                Me.PlateDataSet1.Tables.Add(ds.Tables(0).Copy)

                ds.Dispose()

                'Dodajemo fiksne resurse
                FiksniResursi()

                'Dodajemo period i godinu u ispis
                CType(Me.Text19, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = PeriodOd + " - " + PeriodDo
                CType(Me.txtGodina, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CStr(GodinaDo)
            End If

        Catch ex As Exception
            ' Any failure in the call or the processing is only reported. The constructor still
            ' finishes, so the report is built with whatever was loaded.
            GlobalServiceMessage("PLGIP1022Report", ex.ToString)
        Finally
            ' Runs on every path, so the client is closed once the data has been fetched or the
            ' call has failed, or aborted if its channel is faulted.
            If ws.State = System.ServiceModel.CommunicationState.Faulted Then
                ws.Abort()
            Else
                ws.Close()
            End If
        End Try

        ds.Dispose()

        'Labele su u Label kontroli koja je vezana za XML, pa zato ne mogu koristiti Loc() funkciju..
        CType(Me.Text4, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = LR(2497, -1)
        CType(Me.Text6, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = LR(2498, -1)
        CType(Me.Text25, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = LR(2499, -1)

        'Zbog "l" zamjenjujemo ličnog...može i preko prevoda ali ce morati prevoditi isti resurs sa i bez l

        If gLanguage.ToLower = "hrvatski" Then
            CType(Me.Text5, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text5, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("ličnim", "osobnim")
            CType(Me.Text35, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text35, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("penzijsko", "mirovinsko")
            CType(Me.Text37, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text37, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("nezaposle", "neuposle")
            CType(Me.Text40, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text40, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("ličnih", "osobnih")
            CType(Me.Text41, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text41, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("ličnog", "osobnog")
            CType(Me.Text57, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text57, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("tačni", "točni")
            ' This runs after the replacement above on the same label, so both changes apply to
            ' Text57.
            CType(Me.Text57, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = CType(Me.Text57, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text.Replace("zaposlenika", "uposlenika")

        End If

    End Sub

    ''' <summary>
    ''' Fills the three company fields under the header. It is called only after the data has loaded
    ''' without an error.
    ''' </summary>
    Private Sub FiksniResursi()

        'SYNOLIA1022 ima fiksna 3 resursa izpod zaglavlja.

        'Jedinstveni matični broj
        CType(Me.txtFirma1, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = GetFirma.JIB
        'Naziv Firme
        CType(Me.txtFirma2, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = GetFirma.FirmaIme
        'Adresa firme
        CType(Me.txtFirma3, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = GetFirma.Adresa

    End Sub

End Class
