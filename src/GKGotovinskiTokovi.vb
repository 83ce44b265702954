' Builds a cash-flow report for the current firm and a date range from data returned by the
' CloudGK web service. The constructor makes the call. Table 0 of the result becomes the report's
' detail data, and table 1 supplies header values such as activity, extra bank accounts and
' accountant details. If the service fails, or strwhere is not empty after the call, the text goes
' into lblPeriod and the constructor returns before any data is bound. During printing, the
' BeforePrint handler formats each row's amounts and sets bold or regular fonts from fldBOLDE.
Imports LineWin
Public Class GKGotovinskiTokovi
    Sub New(ByVal OdDat As Date, ByVal Dodat As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        Dim ds As New DataSet
        Dim strwhere As String = String.Empty

        ' Credentials come from the global auto-login values, and the endpoint is looked up by
        ' service name.
        Dim svc = New CloudGK.CloudGKClient
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ds = svc.GK_GotovinskiTokovi(gFirmaGUID, OdDat, Dodat, strwhere)
            ' The channel is closed only on success. On an exception the Catch aborts it instead.
            svc.Close()
            If strwhere <> "" Then
                lblPeriod.Text = strwhere
                Exit Sub
            End If
        Catch ex As Exception
            svc.Abort()
            lblPeriod.Text = strwhere + vbNewLine + ex.ToString
            Exit Sub
        End Try

        ' The table is renamed before copying, so the copy added to DS_Reports1 carries this name.
        ds.Tables(0).TableName = "DTGotovinskiTokovi"

        ' Clearing first leaves DS_Reports1 holding only this report's table.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(ds.Tables(0).Copy)


        Dim dt2 As New DataTable
        dt2 = ds.Tables(1).Copy

        Me.txtTitle.Text = "IZVJEŠTAJ O GOTOVINSKIM TOKOVIMA"
        ' This overwrites any text placed in lblPeriod earlier, now that the call succeeded.
        Me.lblPeriod.Text = "za period od " + FormatDateTime(OdDat, DateFormat.ShortDate) + " do " + FormatDateTime(Dodat, DateFormat.ShortDate) + ". godine"

        Me.lblNazivPravnogLica.Text = GetFirma.FirmaIme
        ' This and later reads use Rows(0) of table 1 (directly or through dt2) outside any Try,
        ' so an empty table 1 throws from the constructor.
        Me.lblDjelatnost.Text = ds.Tables(1).Rows(0)("POM_DJELATNOST")

        Me.lblSjediste.Text = GetFirma.Adresa + ", " + GetFirma.GradIme
        Me.lblIDBroj.Text = Kockice(GetFirma.JIB)
        Me.lblPDVBroj.Text = Kockice(GetFirma.PIB)
        Me.lblSifraDjelatnosti.Text = Kockice(GetFirma.Statistika)
        Me.lblSifraOpcine.Text = Kockice(GetFirma.SifOpcine)

        Me.lblNazivBanke1.Text = GetFirma.BankaPlate
        Me.lblBrojRacuna1.Text = Kockice(GetFirma.RacunPlate)
        Me.lblNazivBanke2.Text = ds.Tables(1).Rows(0)("POM_BANKA2")
        Me.lblBrojRacuna2.Text = Kockice(ds.Tables(1).Rows(0)("POM_BANKARACUN2"))
        Me.lblNazivBanke3.Text = ds.Tables(1).Rows(0)("POM_BANKA3")
        Me.lblBrojRacuna3.Text = Kockice(ds.Tables(1).Rows(0)("POM_BANKARACUN3"))

        Me.lblGrad.Text = GetFirma.GradIme
        Me.lblDatumIzvjestaja.Text = FormatDateTime(Now, DateFormat.ShortDate)
        Me.lblRacunovodja.Text = dt2.Rows(0)("POM_RACUNOVODJA")
        Me.lblDozvolaKnjigovodje.Text = dt2.Rows(0)("POM_RACUNOVODJADOZVOLA")
        Me.lblTelefonKnjigovodje.Text = dt2.Rows(0)("POM_RACUNOVODJATELEFON")
        Me.lblDirektor.Text = GetFirma.Direktor

    End Sub

    Private Sub fldTEK_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldTEK.BeforePrint
        Try
            ' This one handler also formats fldPRE and sets the row fonts. If either text will not
            ' convert to a number, the empty Catch skips the remaining number formatting for that row.
            If fldTEK.Text = 0 Then
                fldTEK.Text = " - "
            ElseIf CDec(fldTEK.Text) < 0 Then
                ' Negatives print in parentheses with no decimals, for example "-1234" becomes
                ' "(1,234)". Positive values keep their text unchanged.
                fldTEK.Text = "(" + FormatNumber(-CDec(fldTEK.Text), 0) + ")"
            End If

            If fldPRE.Text = 0 Then
                fldPRE.Text = " - "
            ElseIf CDec(fldPRE.Text) < 0 Then
                fldPRE.Text = "(" + FormatNumber(-CDec(fldPRE.Text), 0) + ")"
            End If

        Catch ex As Exception
        End Try
        Try
            ' fldBOLDE = "1" marks a row whose position name and both amounts print bold. Any
            ' other value gives regular text.
            If fldBOLDE.Text = "1" Then
                fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Else
                fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
