''' <summary>
''' Builds a contributions payment-order report by calling the SolreRel web service with the chosen
''' payroll, month, year, entity, summary flag and unit, then loading the first returned table into
''' the report's dataset. After the data is in place, FiksniResursi fills company, user and caption
''' labels. The Kanton caption swap runs last, because FiksniResursi is what first sets that text.
''' </summary>
Public Class PLDoprinosiNalogReport


    Public Sub New(ByVal PLZID As Integer, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Entitet As Short, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String)

        InitializeComponent()

        Dim c As New SolreRel.SolreRelClient
        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim msgError As String = String.Empty

        Try
            ' A non-empty msgError only shows a warning; filling the report still goes on.
            Dim ds As DataSet = c.DoprinosiNalozi_Izvjestaj(gFirmaGUID, PLZID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, msgError)
            If Not String.IsNullOrEmpty(msgError) Then WarningMessage(msgError)

            ' Clearing first leaves exactly one table, a copy made before ds is disposed.
            Me.PlateDataSet1.Tables.Clear()
            Me.PlateDataSet1.Tables.Add(ds.Tables(0).Copy)
            ds.Dispose()

            ' The title uses Mjesec minus 800, so a Mjesec of 803 appears as "3-" followed by
            ' Godina.
            Mjesec = Mjesec - 800
            Call FiksniResursi(Mjesec & "-" & Godina, ObrJed)

        Catch ex As Exception
            ' The exception is shown and logged, not rethrown, so construction finishes and the
            ' caption swap below still runs.
            MsgBox(ex.Message)
            GlobalServiceMessage("PLDoprinosiNalogReport", ex.ToString)
        Finally
            ' Runs after a failed call too, so the client is closed (or aborted when faulted) either way.
            If c.State = System.ServiceModel.CommunicationState.Faulted Then
                c.Abort()
            Else
                c.Close()
            End If
        End Try

        If gLanguage.ToLower = "hrvatski" Then
            Text7.Text = Text7.Text.Replace("Kanton", "Županija")
        End If

    End Sub

    Private Sub FiksniResursi(ByVal MjesecGodina As String, ByVal ObrJed As String)

        lblNazivFirma.Text = GetFirma.FirmaIme
        lblAdresa.Text = GetFirma.Adresa
        lblZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        lblBanka.Text = GetFirma.BankaPlate
        lblBrojRacuna.Text = GetFirma.RacunPlate
        lblJIB.Text = GetFirma.JIB
        lblPIB.Text = GetFirma.PIB

        Text23.Text = LR(2238, -1)
        Text22.Text = LR(2450, -1)
        txtNaslov.Text = "Nalog za plaćanje doprinosa uz plaće " & MjesecGodina & " godine"
        ' An empty or "%" ObrJed leaves the title without a suffix.
        If ObrJed <> "" AndAlso ObrJed <> "%" Then txtNaslov.Text = txtNaslov.Text & " - " & ObrJed
        Text1.Text = LR(2529, -1) 'Naziv i sjedište uplatioca
        Text16.Text = LR(2530, -1) 'Poreski djelovodni broj
        Text12.Text = LR(2531, -1) 'Transakciona banka
        Text7.Text = LR(2532, -1) 'Kanton/Općina

        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' DatumNaDokumentima decides whether the current date and time follow the user's name.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of Prezime is shown; an empty Prezime gives an empty initial.
            Me.txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub
End Class
