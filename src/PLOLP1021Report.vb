''' <summary>
''' Loads and lays out a per-employee form recording paid wages, contributions and tax advances for
''' a month range. The constructor calls the SolreRel service with the current firm, the month range
''' and the JedanRadnik filter. It renumbers the returned rows and swaps the resulting table into
''' PlateDataSet1 so that the designer-bound controls show it. Whether or not the data step
''' succeeds, the column captions are then taken from LR and the footer text is built. Both are
''' reworded when gLanguage is hrvatski.
''' </summary>
Public Class PLOLP1021Report

    Public Sub New(ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDo As Short, _
                   ByVal PeriodOd As String, ByVal PeriodDo As String, ByVal JedanRadnik As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim BL As New SolreRel.SolreRelClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The client authenticates with the global auto-login credentials, and its address is
        ' resolved at run time instead of coming from configuration.
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim ErrMsg As String = String.Empty

        Dim ds As New DataSet

        Try

            ' A non-blank ErrMsg after the call is how the service signals failure; the form then
            ' shows only the warning and gets no data or period text.
            ds = BL.OLP1021_Izvjestaj(gFirmaGUID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, ErrMsg)

            If String.IsNullOrWhiteSpace(ErrMsg) = False Then
                WarningMessage(ErrMsg)
            Else

                ' Overwrites F01_MJESEC with the row position plus one, so the first row gets 1
                ' and a twelfth row gets 12, whatever the service returned.
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ds.Tables(0).Rows(i)("F01_MJESEC") = i + 1
                Next

                ' Commits the renumbered values so the copy below carries Unchanged rows rather
                ' than Modified ones.
                ds.Tables("SYNOLIA1022").AcceptChanges()

                ds.AcceptChanges()

                ' The designer bindings expect the SYNOLIA1022 member, so the service table replaces
                ' the design-time schema. A copy is added because a table that belongs to ds
                ' cannot join a second DataSet.
                PlateDataSet1.Tables.Clear()

                PlateDataSet1.Tables.Add(ds.Tables(0).Copy)

                ds.Dispose()

                FiksniResursi()

                Text19.Text = PeriodOd & " - " & PeriodDo
                txtGodina.Text = GodinaDo

            End If

        Catch ex As Exception
            GlobalServiceMessage("PLOLP1021Report", ex.ToString)
        Finally
            ' A faulted WCF channel has to be aborted because Close on it throws; either branch
            ' releases the client even after an exception.
            If BL.State = System.ServiceModel.CommunicationState.Faulted Then
                BL.Abort()
            Else
                BL.Close()
            End If
        End Try

        ds.Dispose()

        ' These captions are set after the Try block, so they appear even when the service call
        ' failed.
        txtDio1.Text = LR(2497, -1)
        txtDio2.Text = LR(2534, -1)
        txtJIBPoslodavca.Text = LR(2498, -1)
        txtJMBZaposlenog.Text = LR(2499, -1)

        txtKol6.Text = LR(2501, -1)
        txtKol8.Text = LR(2502, -1)
        txtKol13.Text = LR(2504, -1)
        txtKol12.Text = LR(2503, -1)
        txtKol14.Text = LR(2511, -1)
        txtKol15.Text = LR(2506, -1)

        Dim sDonjiTekst As String
        sDonjiTekst = ""
        sDonjiTekst = "Uputstvo: Ovaj obrazac je propisan na osnovu člana 28. stav 4 Zakona, i služi poslodavcima/isplatiocima "
        sDonjiTekst = sDonjiTekst & "za vođenje evidencije o isplaćenim plaćama i drugim oporezivim naknadama i obračunatim, obustavljenim i "
        sDonjiTekst = sDonjiTekst & "uplaćenim doprinosima iz osnovice (na teret osiguranika) i mjesečnih akontacija poreza na dohodak i to za svakog zaposlenika pojedinačno. "
        sDonjiTekst = sDonjiTekst & "Podatci se unose u evidenciju hronološki za svaku isplatu posebno u toku poreznog perioda, sabiraju se mjesečno i unose u obrazac MIP-1023 "
        sDonjiTekst = sDonjiTekst & " Poslodavac/isplatilac ima opciju da obračunski list vodi u elektronskom obliku pod uslovom da podaci mogu biti odštampani u navedenom formatu."

        lblDonjiTekst.Text = sDonjiTekst

        ' The language check ignores case, but the Replace calls below are case-sensitive, so each
        ' search word must match the exact casing in the LR text or the footer.
        If gLanguage.ToLower = "hrvatski" Then

            txtDio1.Text = "Dio  1 - Podatci o poslodavcu/isplatitelju i poreznom obvezniku"

            txtJIBPoslodavca.Text = txtJIBPoslodavca.Text.Replace("isplatioca", "isplatitelja")
            txtJMBZaposlenog.Text = txtJMBZaposlenog.Text.Replace("Zaposlenika", "uposlenika")

            txtKol8.Text = "MIO"
            txtKol13.Text = "Faktor osobnog odbitka prema pk"
            txtKol14.Text = txtKol14.Text.Replace("ličnog", "osobnog")

            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("isplatiocima", "isplatiteljima")
            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("zaposlenika", "uposlenika")
            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("hronološki", "kronološki")
            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("sabiraju", "zbrajaju")
            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("isplatilac", "isplatitelj")
            lblDonjiTekst.Text = lblDonjiTekst.Text.Replace("uslovom", "uvjetom")

        End If

    End Sub

    ''' <summary>
    ''' Fills the firm header boxes from GetFirma, calling it once for each field.
    ''' </summary>
    Private Sub FiksniResursi()
        txtFirma1.Text = GetFirma().JIB
        txtFirma2.Text = GetFirma().FirmaIme
        txtFirma3.Text = GetFirma().Adresa
    End Sub

End Class
