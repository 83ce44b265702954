Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Public Class RMAkcijaOdlukaReport

    Public Sub New(ByVal PolitikaID_or_Naziv As String, SkladID As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        'PODACI O FIRMI
        lblFirmaNaziv.Text = GetFirma.FirmaIme
        lblFirmaAdresa.Text = GetFirma.Adresa
        lblFirmaZipGrad.Text = GetFirma.ZIP + " " + GetFirma.GradIme
        lblFirmaTel.Text = "Tel:" + GetFirma.Tel
        lblFirmaEMail.Text = GetFirma.Email
        lblFirmaWWW.Text = GetFirma.WWWW
        lblFirmaJIB.Text = GetFirma.JIB
        lblFirmaPIB.Text = GetFirma.PIB
        lblFirmaSud.Text = GetFirma.SUD
        lblRacun1.Text = GetFirma.BankaPlate + " " + GetFirma.RacunPlate

        FixedResursi()

        ' IsNumeric picks the path: "12" goes the ID route, while a name such as "Ljeto" goes the
        ' name route.
        If IsNumeric(PolitikaID_or_Naziv) Then
            Dim popust As System.Data.DataRow = classPolitike.cachePolitike.Rows.Find(PolitikaID_or_Naziv)
            If Not popust Is Nothing Then
                lblVrijedi.Text = "Akcijski popust vrijedi u periodu od " + FormatDateTime(popust("POL_VRIJEDIOD"), DateFormat.ShortDate) + " do " + FormatDateTime(popust("POL_VRIJEDIDO"), DateFormat.ShortDate) + " godine."

                Dim DTAkcija As New Data.DataTable("DTAkcija")
                DTAkcija = classPolitike.DajArtikleZaOdlukuLINQ_PolID(CInt(PolitikaID_or_Naziv))

                ' Clearing first leaves the dataset holding only this table. Adding a copy matters
                ' because a DataTable already owned by another DataSet cannot be added.
                Me.Izvjestaji1.Tables.Clear()
                Me.Izvjestaji1.Tables.Add(DTAkcija.Copy)

            End If
        Else
            Dim DAOO, DAOD As DateTime
            Dim DTAkcija As New Data.DataTable("DTAkcija")
            DTAkcija = classPolitike.DajArtikleZaOdlukuLINQ_Naziv(PolitikaID_or_Naziv, DAOO, DAOD, SkladID)

            ' The period comes from DAOO and DAOD as they stand after the call, and it is printed
            ' only when rows came back.
            If DTAkcija.Rows.Count > 0 Then
                lblVrijedi.Text = "Akcijski popust vrijedi u periodu od " + FormatDateTime(DAOO, DateFormat.ShortDate) + " do " + FormatDateTime(DAOD, DateFormat.ShortDate) + " godine."

                Me.Izvjestaji1.Tables.Clear()
                Me.Izvjestaji1.Tables.Add(DTAkcija.Copy)
            End If
        End If
    End Sub

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The stamp is the first name plus the surname's initial, e.g. "Ana K. ", with the current
        ' date and time appended only when this setting is on.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " & Now
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
    End Sub
End Class
