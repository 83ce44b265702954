Imports LineWin
Public Class RMNormativReport
    Sub New(FazID_Sklad1zaJediniocno_NozID As Integer, OtacID As Integer, Dok As String, DatDok As Date, Skl1 As Integer, Skl2 As Integer, vrsta As Short, vezniDok As String, ZaPartnera As String, isKalkulacija As Short)
        InitializeComponent()
        Dim i As Integer = 0
        Dim Podaci As New DataSet("Izvjestaji1")
        Dim WS As New CloudRM.CloudRMClient

        Dim ErrMsg As String = String.Empty

        WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Try
            ' Values 1 to 6 each call one service method; any other value calls none and leaves
            ' Podaci as the empty DataSet created above.
            Select Case vrsta
                Case 1 '// RADNI NALOG 
                    Podaci = WS.Report_RadniNalog(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, ErrMsg, "")
                    ' Only cases 1 and 6 set this field's text; the other cases keep whatever it
                    ' already holds.
                    fldNaziv.Text = "[ART_NAZIV] [ART_KATBR]"
                Case 2 ' Radni nalog JEDINICNO
                    Podaci = WS.Report_RadniNalog_Jedinicno(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, ErrMsg)

                Case 3, 4 '// NORMATIV
                    Podaci = WS.Report_Normativ(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, ErrMsg)
                Case 5 ' NORMATIV IZ RADNONG NALOGA
                    Podaci = WS.Report_Normativ_IzRadnogNaloga(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, ErrMsg)
                Case 6 '//TREBOVANJE MATERIJALA
                    Podaci = WS.Report_RadniNalog_TrebMaterijala(gFirmaGUID, FazID_Sklad1zaJediniocno_NozID, OtacID, ErrMsg)
                    fldNaziv.Text = "[ART_NAZIV] [ART_KATBR] ([ART_ZAMJENSKI])"
            End Select

            ' The channel is closed on success and aborted in the Catch, because a faulted channel
            ' cannot be closed cleanly.
            WS.Close()
            ' The service reports errors through ErrMsg rather than by throwing, so a non-empty
            ' message stops construction before any data is bound.
            If Not String.IsNullOrEmpty(ErrMsg) Then
                WarningMessage(ErrMsg)
                Exit Sub
            End If

        Catch ex As Exception
            WS.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        For i = 0 To Podaci.Tables(0).Rows.Count - 1
            ' A value of "2007" becomes "1. " plus resource 2007, and every other value becomes
            ' "2. " plus resource 1342, so the numeric prefix rather than the localized text marks
            ' the group that the removal step tests.
            If Podaci.Tables(0).Rows(i).Item("ART_PAKOVANJE") = "2007" Then
                Podaci.Tables(0).Rows(i).Item("ART_PAKOVANJE") = "1. " & LR(2007, -1)
            Else
                Podaci.Tables(0).Rows(i).Item("ART_PAKOVANJE") = "2. " & LR(1342, -1)
            End If
        Next

        '// kod kalkulacije izbacujemo repromaterijal
        If isKalkulacija = 1 Then
            ' Walks backwards so that RemoveAt only shifts rows already visited; removing row 3 of
            ' 5 leaves rows 0 to 2 where they were.
            i = Podaci.Tables(0).Rows.Count - 1
            Do Until i < 0
                If Podaci.Tables(0).Rows(i).Item("ART_PAKOVANJE").ToString.StartsWith("2.") Then
                    Podaci.Tables(0).Rows.RemoveAt(i)
                End If
                i = i - 1
            Loop
        End If

        ' Commits the edits and removals so the copied table carries no pending row states.
        Podaci.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The returned DataSet must contain a table named RobnoTablica.
        RmIzvjestaji1.Tables.Add(Podaci.Tables("RobnoTablica").Copy)
        FixedResursi()

        ' Cases 3 and 5 share resource 1365, and case 0 gets a title even though it makes no
        ' service call.
        Select Case vrsta
            Case 0
                txtTitle.Text = LR(1396, -1).ToUpper
            Case 1
                txtTitle.Text = LR(3025, -1).ToUpper
            Case 2
                txtTitle.Text = $"{LR(1396, -1).ToUpper}/{LR(2305, -1).ToUpper}"
            Case 3
                txtTitle.Text = LR(1365, -1).ToUpper
            Case 4
                txtTitle.Text = LR(2559, -1).ToUpper
            Case 5
                txtTitle.Text = LR(1365, -1).ToUpper
            Case 6
                '// TREBOVANJE
                txtTitle.Text = LR(2030, -1).ToUpper
        End Select


        If String.IsNullOrEmpty(vezniDok) Then
            txtSubTitle.Text = $"{Dok} ({DatDok})"
        Else
            txtSubTitle.Text = $"{Dok} ({DatDok}) {LR(579, -1)}: {vezniDok}"
        End If

        If String.IsNullOrEmpty(ZaPartnera) Then lblZaKupca.Text = "" Else lblZaKupca.Text = $"{LR(2034, -1)}: {ZaPartnera}"

        lblSifra.Text = LR(181, -1)
        lblKatBr.Text = LR(340, -1)
        lblNaziv.Text = LR(336, -1)
        lblJM.Text = LR(338, -1)
        lblKol.Text = LR(929, -1)

        '// TREBOVANJE
        If vrsta = 6 Then
            lblKreirao.Text = LR(2987, -1)
            lblKontrolisao.Text = LR(2737, -1)
        Else
            lblKreirao.Text = LR(1226, -1)
            lblKontrolisao.Text = LR(1227, -1)
        End If

        ' Each classSklad is disposed right after its NazivSkladista is read.
        Dim cs As New classSklad(Skl1)
        lblSKL1.Text = $"{LR(1342, -1)} {LR(1040, -1)}: {Skl1} - {cs.NazivSkladista}"
        cs.Dispose()

        cs = New classSklad(Skl2)
        lblSKL2.Text = $"{LR(1391, -1)}: {Skl2} - {cs.NazivSkladista}"
        cs.Dispose()

        '// stepen tacnosti
        fldKol.DataBindings.Item(0).FormatString = "{0:n" & gK & "}"


        Select Case vrsta
            Case 1, 3, 4, 5, 6
                ' Only vrsta 3 and 4 hide the subtitle and both warehouse labels.
                If vrsta = 3 Or vrsta = 4 Then
                    txtSubTitle.Visible = False
                    lblSKL1.Visible = False
                    lblSKL2.Visible = False
                End If
        End Select


        ' Runs after the vrsta title switch so that this title overrides it.
        If isKalkulacija = 1 Then
            txtTitle.Text = LR(1213, -1)
            lblSKL1.Visible = False
        End If

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' The user line is the first name plus the surname's first letter and a dot, with the
        ' current date and time appended only when the firm setting is on.
        If GetFirma().DatumNaDokumentima() = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub


End Class
