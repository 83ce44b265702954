' Builds a printable income-statement report for a date range. The constructor fetches data from
' the CloudGK web service. It puts the first returned table into DS_Reports1 and fills the header,
' bank and signature labels from the second table and from GetFirma. The BeforePrint handler then
' runs for each detail row. It reformats the current and previous amounts and switches fonts
' according to a flag field.
Imports LineWin
Public Class GKBilansUspjehaReport

    Public Sub New(OdDat As Date, Dodat As Date)
        MyBase.new()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim DS_Podaci As New DataSet
        Dim _firmaGUID As String = String.Empty
        ' Credentials and the endpoint address are set before the call, and the endpoint is looked
        ' up by service name at run time.
        Dim WebservisCloudGK As New CloudGK.CloudGKClient
        WebservisCloudGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WebservisCloudGK.ClientCredentials.UserName.Password = gAutoLoginPassword
        WebservisCloudGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))


        ' On any failure the client is aborted instead of closed and the error is shown. The
        ' constructor then returns early, leaving the labels unfilled and DS_Reports1 untouched.
        Try
            DS_Podaci = WebservisCloudGK.GK_BilansUspjeha(gFirmaGUID, OdDat, Dodat)
            WebservisCloudGK.Close()

        Catch ex As Exception
            WebservisCloudGK.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' The table is renamed before it is copied so that the copy added to DS_Reports1 carries
        ' that name. Clearing first leaves it as the only table.
        DS_Podaci.Tables(0).TableName = "DTBilansUspjeha"
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(DS_Podaci.Tables(0).Copy)


        ' Table 1 must hold at least one row, since row 0 supplies the activity, the second and
        ' third bank accounts and the accountant details. An empty table throws at the first
        ' Rows(0) access.
        Dim DTPOM As New DataTable
        DTPOM = DS_Podaci.Tables(1).Copy

        Me.txtTitle.Text = "BILANS/BILANCA USPJEHA"
        Me.lblPeriod.Text = "za period od " & FormatDateTime(OdDat, DateFormat.ShortDate) & " do " & FormatDateTime(Dodat, DateFormat.ShortDate) & ". godine"
        Me.lblNazivPravnogLica.Text = GetFirma.FirmaIme
        Me.lblDjelatnost.Text = DS_Podaci.Tables(1).Rows(0).Item("POM_DJELATNOST")
        Me.lblSjediste.Text = GetFirma.Adresa & ", " & GetFirma.GradIme

        ' ID and account numbers pass through Kockice before display, while names and addresses
        ' are shown as returned.
        Me.lblIDBroj.Text = Kockice(GetFirma.JIB)
        Me.lblPDVBroj.Text = Kockice(GetFirma.PIB)
        Me.lblSifraDjelatnosti.Text = Kockice(GetFirma.Statistika)
        Me.lblSifraOpcine.Text = Kockice(GetFirma.SifOpcine)

        Me.lblNazivBanke1.Text = GetFirma.BankaPlate
        Me.lblBrojRacuna1.Text = Kockice(GetFirma.RacunPlate)
        Me.lblNazivBanke2.Text = DS_Podaci.Tables(1).Rows(0).Item("POM_BANKA2")
        Me.lblBrojRacuna2.Text = Kockice(DS_Podaci.Tables(1).Rows(0).Item("POM_BANKARACUN2"))
        Me.lblNazivBanke3.Text = DS_Podaci.Tables(1).Rows(0).Item("POM_BANKA3")
        Me.lblBrojRacuna3.Text = Kockice(DS_Podaci.Tables(1).Rows(0).Item("POM_BANKARACUN3"))

        Me.lblGrad.Text = GetFirma.GradIme
        ' The report date is the machine's current date, not the end of the period.
        Me.lblDatumIzvjestaja.Text = FormatDateTime(Now, DateFormat.ShortDate)
        Me.lblRacunovodja.Text = DTPOM.Rows(0).Item("POM_RACUNOVODJA")
        Me.lblDozvolaKnjigovodje.Text = DTPOM.Rows(0).Item("POM_RACUNOVODJADOZVOLA")
        Me.lblTelefonKnjigovodje.Text = DTPOM.Rows(0).Item("POM_RACUNOVODJATELEFON")
        Me.lblDirektor.Text = GetFirma.Direktor

    End Sub

    ''' <summary>
    ''' A zero amount becomes " - ". A negative amount shows its absolute value without decimals in
    ''' parentheses, e.g. -1234 gives "(1,234)" under comma grouping. Positive values keep their
    ''' text.
    ''' </summary>
    Private Sub fldKonto_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldKonto.BeforePrint
        If fldTEK.Text = 0 Then
            fldTEK.Text = " - "
        Else
            If CDec(fldTEK.Text) < 0 Then
                fldTEK.Text = "(" & FormatNumber(-CDec(fldTEK.Text), 0) & ")"
            End If
        End If


        If fldPRE.Text = 0 Then
            fldPRE.Text = " - "
        Else
            If CDec(fldPRE.Text) < 0 Then
                fldPRE.Text = "(" & FormatNumber(-CDec(fldPRE.Text), 0) & ")"
            End If
        End If

        ' Fonts are set in both branches because the same field controls serve every row, so a
        ' bold row would otherwise leave the following rows bold.
        If fldBOLDE.Text = "1" Then
            fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            fldTEK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            fldPRE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Else
            fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            fldTEK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            fldPRE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        End If

    End Sub
End Class
