Public Class Fisk_PreuzimanjeNaServis_Report
    Sub New(ByVal Firma As String, ByVal MjestoInstalacije As String, ByVal IBFU As String, ByVal Ugovor As String, _
            ByVal DatumFiskalizacije As String, ByVal Status As String, ByVal ServisDatum As String, ByVal ServisNapomena As String, Optional ByVal isPovrat As Short = 0)
        InitializeComponent()

        Me.lbnFirma.Text = Firma
        Me.lbnMjesto.Text = MjestoInstalacije
        Me.lbnIBFU.Text = IBFU
        Me.lbnUgovor.Text = Ugovor
        Me.lbnStatus.Text = Status

        ' A null or empty service date falls back to today's short date.
        If NullToPrazno(ServisDatum) = "" Then
            Me.lbnDatum.Text = FormatDateTime(Now(), DateFormat.ShortDate)
        Else
            Me.lbnDatum.Text = ServisDatum
        End If

        If NullToPrazno(ServisNapomena) <> "" Then
            Me.lblNapomena.Text = ServisNapomena
            'ako se u napomeni spomene tehnički ili servis onda označi na obrascu
            If ServisNapomena.ToUpper.Contains("TEHNIČKI") Then
                Me.lblTehnicki.Text = "X"
            Else
                Me.lblServis.Text = "X"
            End If

        End If


        ' If the fiscalization date cannot be converted, the exception is swallowed and the label
        ' keeps its designed text.
        Try
            Me.lbnDatumFiskalizacije.Text = FormatDateTime(CDate(DatumFiskalizacije), DateFormat.ShortDate)
        Catch
        End Try

        ' This runs after the date handling, so in return mode it always overrides any given
        ' ServisDatum with today.
        If isPovrat = 1 Then
            Me.XrLabel2.Text = "o povratu fikslanog uređaja"
            Me.XrLabel3.Text = "FIS-02/B"
            Me.XrLabel5.Text = "Datum povrata:"
            Me.lbnDatum.Text = FormatDateTime(Now(), DateFormat.ShortDate)
        End If

        FixedResursi()

    End Sub

    Private Sub FixedResursi()

        Me.txtCopyRight.Text = My.Application.Info.Copyright

        ' The company setting decides whether the current timestamp is appended to the signature.
        If GetFirma.DatumNaDokumentima Then

            ' The signature is the first name plus the surname's initial, for example Ana Horvat
            ' becomes "Ana H. " followed by now.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()

        Else

            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        End If


    End Sub
End Class
