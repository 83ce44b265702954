' Members of GKImportIzvoda that its code uses but none of its pieces declares.

Partial Public Class GKImportIzvoda

    ''' <summary>
    ''' Positions in cboBanke of the statement layouts that ReadFile names; the other positions
    ''' (7, 8, 10, 11, 13 to 18, 21, 22, 24 to 26) are matched by number.
    ''' </summary>
    Private Enum GKbanke
        ID_Izvoda_RaiffeisenBank = 0
        ID_Izvoda_UniCredit_banka = 1
        ID_Izvoda_GintasHalcom_SKB = 2
        ID_Izvoda_HyposNOV_Izvod = 3
        ID_Izvoda_PrivBank = 4
        ID_Izvoda_SparKasse = 5
        ID_Izvoda_PrivBankaMIN = 6
        ID_Izvoda_Sberbank_SBERAIOTXT = 9
        ID_Izvoda_PrivRed_banka_AD_Bem = 12
        ID_Izvoda_Vakuf = 19
        ID_Izvoda_ZapadnaHrvatska = 20
        ID_Izvoda_RaiffeisenSvePrivr = 23
    End Enum

    ''' <summary>The screen's captions: the title is the journal's "import of statements" entry.</summary>
    Private Sub RESURSI()
        Me.Text = LR(507, 0)
        lblTIP.Text = LR(507, 0)
        btnIzlaz.Text = LR(56, 1)
        colKonto.Caption = LR(145, -1)
        colPartner.Caption = LR(452, -1)
        colIZNOS.Caption = LR(709, -1)
    End Sub

    ''' <summary>
    ''' The options of cboOpcije: 0 (LR 61, save settings) keeps the chosen layout and turnover type
    ''' as the firm's defaults, the FirmaSettings ImportIzvoda_Index and ImportIzvoda_Tip that Load
    ''' restores.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", GetType(Short))
        dt.Columns.Add("Naziv", GetType(String))
        dt.Rows.Add(0S, LR(61, -1))
        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        cboOpcije.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60))
    End Sub

    ''' <summary>
    ''' The 27 statement layouts of cboBanke (DropDownRows 27), by position: the positions GKbanke
    ''' names carry that name, the others (matched by number in PrikaziGridNakonOdabiraFajla) their
    ''' number.
    ''' </summary>
    Private Sub PopulateCboBanke()
        ReDim nizBanaka(26)
        For i As Integer = 0 To 26
            If [Enum].IsDefined(GetType(GKbanke), i) Then
                nizBanaka(i) = [Enum].GetName(GetType(GKbanke), i).Replace("ID_Izvoda_", "").Replace("_", " ")
            Else
                nizBanaka(i) = "Izvod " & i
            End If
        Next
        cboBanke.Properties.Items.Clear()
        For Each banka As String In nizBanaka
            cboBanke.Properties.Items.Add(banka)
        Next
    End Sub

    ''' <summary>
    ''' Gives each statement line the account and partner of the learned rule that fits it: a rule of
    ''' this layout (Tip, the cboBanke position, as the header rules) for the line's side (DugPot 0
    ''' for a debit "D", 1 for a credit "C"; 2 are the header rules) whose Uslov1 is one of the
    ''' line's counterparty fields (NALOGOPRIMAC_1 to 3). Such a line is marked Nauceno 1.
    ''' </summary>
    Private Sub Pridruzivanje()
        Dim dv As DataView = TryCast(GCC.DataSource, DataView)
        If dv Is Nothing Then Exit Sub
        For Each red As DataRowView In dv
            Dim strana As Integer = If(NullToPrazno(red("KNJIZENJE")) = "D", 0, 1)
            Dim nalogoprimci() As String = {NullToPrazno(red("NALOGOPRIMAC_1")).Trim, NullToPrazno(red("NALOGOPRIMAC_2")).Trim, NullToPrazno(red("NALOGOPRIMAC_3")).Trim}
            For Each pravilo As DataRow In pravilaDT.Select("Tip=" & cboBanke.SelectedIndex & " AND DugPot=" & strana)
                Dim uslov As String = NullToPrazno(pravilo("Uslov1")).Trim
                If uslov <> "" AndAlso nalogoprimci.Contains(uslov) Then
                    red("Konto") = pravilo("Konto")
                    red("Partner") = pravilo("Partner")
                    red("Nauceno") = "1"
                End If
            Next
        Next
        GCC.RefreshDataSource()
    End Sub

    ''' <summary>One firm setting kept and sent, as the Syvoza import keeps its folders.</summary>
    Private Sub SnimiPostavku(ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String)
        If FirmaSettings.Contains(Naziv) Then
            FirmaSettings(Naziv).Value1 = Value1
            FirmaSettings(Naziv).Value2 = Value2
        Else
            Dim m As New classFirmaSettings
            m.Naziv = Naziv
            m.Value1 = Value1
            m.Value2 = Value2
            m.uBazi = 0
            FirmaSettings.Add(m, Naziv)
        End If
        SnimiPromjeneFirmaSettings(0, Naziv)
    End Sub

    ''' <summary>
    ''' Option 0 keeps the chosen layout (ImportIzvoda_Index) and the turnover type with the
    ''' partner option (ImportIzvoda_Tip, Value1 and Value2) as the firm's defaults that Load restores.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading OrElse cboOpcije.EditValue Is Nothing Then Exit Sub
        If cboOpcije.EditValue.ToString = "0" Then
            SnimiPostavku(FirmaSettingsEnum.ImportIzvoda_Index.ToString, CStr(cboBanke.SelectedIndex), "")
            SnimiPostavku(FirmaSettingsEnum.ImportIzvoda_Tip.ToString, CStr(rgPromet.SelectedIndex), cePrepisiPartnera.Checked.ToString)
        End If
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>Another statement layout has its own learned rules: they are read anew, and a chosen file is read again in that layout.</summary>
    Private Sub cboBanke_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBanke.SelectedIndexChanged
        If isLoading Then Exit Sub
        pravilaDT = Nothing
        If txtDatoteka.Text <> "" Then PrikaziGridNakonOdabiraFajla()
    End Sub

    ''' <summary>The learned rules (read with the statement) are applied to its lines again.</summary>
    Private Sub cmdPreracun_Click(sender As Object, e As EventArgs) Handles cmdPreracun.Click
        If pravilaDT Is Nothing Then Exit Sub
        Pridruzivanje()
    End Sub

    ''' <summary>
    ''' Posts the read statement as a journal entry on the server (CloudGK ImportIzvoda_KnjizenjeServisom):
    ''' the kind of entry and the bank account of the header rule that matched it (IDPrivilaKnjizenja;
    ''' the rule's Partner is the kind, shown in lblPrijedlogVN), the statement's date, number and totals,
    ''' one line per item or in sum as rgPromet says (0 "zbir"), and its lines with the accounts and
    ''' partners given. The server's answer, if any, is shown.
    ''' </summary>
    Private Sub btnKreirajNalog_Click(sender As Object, e As EventArgs) Handles btnKreirajNalog.Click
        Dim dv As DataView = TryCast(GCC.DataSource, DataView)
        If dv Is Nothing OrElse pravilaDT Is Nothing OrElse IDPrivilaKnjizenja = -1 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim pravilo As DataRow = pravilaDT.Rows.Find(IDPrivilaKnjizenja)
        Dim odgovor As String = String.Empty
        Dim client As New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        SetHourGlass(True)
        Try
            odgovor = client.ImportIzvoda_KnjizenjeServisom(gFirmaGUID, NullToPrazno(pravilo("Partner")), NullToPrazno(pravilo("Konto")), CDate(deDatumNaloga.EditValue), txtBrojIzvoda.Text,
                                                            CDec(lbnUKorist.Text), CDec(lbnNaTeret.Text), True, rgPromet.SelectedIndex = 0, dv.Table)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("GKImportIzvoda-btnKreirajNalog", ex.ToString)
        End Try
        SetHourGlass(False)
        If Not String.IsNullOrWhiteSpace(odgovor) Then MyNotePad(odgovor) Else Sviraj("SNIMI")
    End Sub

    ''' <summary>An account or partner given by hand marks its line 2, which Load shades apart from the lines a learned rule filled (1).</summary>
    Private Sub gView_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gView.CellValueChanged
        If e.Column Is colKonto OrElse e.Column Is colPartner Then gView.SetRowCellValue(e.RowHandle, colNauceno, "2")
    End Sub

End Class
