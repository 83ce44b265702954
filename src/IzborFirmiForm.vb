Imports System.ServiceModel

''' <summary>
''' Prijava i izbor firme pri startu i promjeni firme: upisani korisnik i lozinka postaju
''' gAutoLoginKorisnik i gAutoLoginPassword (lozinku provjerava AppLogin), lista firmi tog korisnika
''' dolazi iz servisa korisnika (ShowUserCompanies), izabrana firma postaje gFirmaGUID. Otkazi
''' ostavlja dosadasnjeg korisnika i firmu.
''' </summary>
Public Class IzborFirmiForm

    Private Sub IzborFirmiForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        lblKorisnik.Text = LR(6, -1) 'Korisnik
        txtKorisnik.Text = gAutoLoginKorisnik
        txtLozinka.Text = gAutoLoginPassword
        If gAutoLoginKorisnik <> "" Then
            UcitajFirme()
        Else
            txtKorisnik.Select()
        End If
    End Sub

    ''' <summary>
    ''' The typed user and password become the login's; the companies of that user are listed.
    ''' </summary>
    Friend Sub Prijava()
        gAutoLoginKorisnik = txtKorisnik.Text.Trim
        gAutoLoginPassword = txtLozinka.Text
        GridControl1.DataSource = Nothing
        If gAutoLoginKorisnik <> "" Then UcitajFirme()
    End Sub

    Friend Sub UcitajFirme()
        Dim ds As DataSet = Nothing
        Try
            SetHourGlass()
            Dim xws As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(GetManagementURI("CloudKorisnici"))
            ds = xws.ShowUserCompanies(gAutoLoginKorisnik)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("IzborFirmiForm-UcitajFirme", ex.Message)
        Finally
            SetHourGlass(False)
        End Try
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub

        GridControl1.DataSource = ds.Tables(0)
        ' The current company stays focused, so Enter keeps it.
        For i As Integer = 0 To GridView1.RowCount - 1
            If NullToPrazno(GridView1.GetRowCellValue(i, "FirmaID")) = gFirmaGUID Then
                GridView1.FocusedRowHandle = i
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Takes the focused company: gFirmaGUID and the main window's caption.</summary>
    Friend Function IzaberiFirmu() As Boolean
        Dim red As DataRow = GridView1.GetFocusedDataRow
        If red Is Nothing Then Return False
        gFirmaGUID = NullToPrazno(red("FirmaID"))
        If red.Table.Columns.Contains("Naziv") Then gNaslovMainForme = NullToPrazno(red("Naziv"))
        Return True
    End Function

    ''' <summary>A user or password changed since the list was filled signs in first; otherwise the focused company is taken.</summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtKorisnik.Text.Trim <> gAutoLoginKorisnik OrElse txtLozinka.Text <> gAutoLoginPassword Then
            Prijava()
        ElseIf IzaberiFirmu() Then
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView1.RowClick
        If e.Clicks >= 2 AndAlso IzaberiFirmu() Then
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Close()
    End Sub

End Class
