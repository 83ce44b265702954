Public Class RMTovarniList
    Sub New(ByVal Prijevoznik As String, ByVal Broj As String, ByVal Datum As String, ByVal Narucitelj As String, _
            ByVal Primatelj As String, ByVal Relacija As String, ByVal Firma As String, ByVal DT As DataTable)
        InitializeComponent()
        Me.txtPrijevoznik.Text = Prijevoznik
        Me.txtFirma.Text = Firma
        Me.txtBroj.Text = Broj
        Me.txtDatum.Text = Datum
        Me.txtDatum2.Text = Datum
        Me.txtNarucitelj.Text = Narucitelj
        Me.txtPrimatelj.Text = Primatelj
        Me.txtRelacija.Text = Relacija

        FixedResursi()

        ' Clearing first leaves only this table, and Copy is needed because a DataTable can belong
        ' to only one DataSet.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DT.Copy)

        Dim Artikal As classArtikal
        Dim MasaBruto, MasaNeto As Decimal

        ' Each row adds its article's weights times its quantity KOL, so rows with the same SIFRA
        ' count that article again.
        For i As Integer = 0 To DT.Rows.Count - 1
            Artikal = New classArtikal(CStr(DT.Rows(i)("SIFRA")))
            ' Each row adds the article's per-unit mass times KOL; for example, a MasaBruto of 2.5
            ' with a KOL of 4 adds 10.
            MasaBruto += Artikal.MasaBruto * NullToNula(DT.Rows(i)("KOL"))
            MasaNeto += Artikal.MasaNeto * NullToNula(DT.Rows(i)("KOL"))
            Artikal.Dispose()
        Next

        txtMasaBruto.Text = CStr(MasaBruto)
        txtMasaNeto.Text = CStr(MasaNeto)

    End Sub

    Private Sub FixedResursi()
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' The signature is the first name, the surname's initial and a period, with the current
        ' date-time appended only when DatumNaDokumentima is set.
        If GetFirma.DatumNaDokumentima = True Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now())
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
