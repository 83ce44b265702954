' Builds a cash flow report for one company and period. The constructor fetches two tables from
' the CloudGK service, loads the first into DS_Reports1 as the report rows, and fills the header
' and signature labels from the first row of the second table and from GetFirma. On a service
' error it writes the error into lblPeriod and returns before any data is bound. While printing,
' each row's amount cells are reformatted, and the fonts follow the row's bold flag.
Imports LineWin
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Public Class GKGotovinskiIndirektna


    Public Sub New(ByVal OdDat As Date, ByVal Dodat As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ds As DataSet = New DataSet()
        Dim prErrorText As String = String.Empty
        Dim cloud = New LineWin.CloudGK.CloudGKClient
        cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            ' prErrorText is filled by the service call, so a non-empty value is treated as a
            ' failure even when no exception is thrown.
            ds = cloud.GK_GotovinskiIndirektna(gFirmaGUID, OdDat, Dodat, prErrorText)
            cloud.Close()
            If prErrorText <> "" Then
                lblPeriod.Text = prErrorText
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used here because Close can itself throw on a channel that has faulted.
            cloud.Abort()
            lblPeriod.Text = prErrorText & vbNewLine & ex.ToString
            Exit Sub
        End Try

        ' The table is renamed before copying, so the copy added to DS_Reports1 carries that name.
        ds.Tables(0).TableName = "DTGotovinskiTokovi"
        ' Clearing first stops Tables.Add from throwing on a duplicate table name.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(ds.Tables(0).Copy)
        Dim dt As DataTable = New DataTable
        dt = ds.Tables(1).Copy

        txtTitle.Text = "IZVJEŠTAJ O GOTOVINSKIM TOKOVIMA"
        lblPeriod.Text = "za period od " & FormatDateTime(OdDat, DateFormat.ShortDate) & " do " & FormatDateTime(Dodat, DateFormat.ShortDate) & ". godine"

        lblNazivPravnogLica.Text = GetFirma.FirmaIme
        ' Each Rows(0) lookup here and below assumes the second table has at least one row. An
        ' empty table throws outside the Try.
        lblDjelatnost.Text = ds.Tables(1).Rows(0)("POM_DJELATNOST")
        lblSjediste.Text = GetFirma.Adresa & ", " & GetFirma.GradIme
        lblIDBroj.Text = Kockice(GetFirma.JIB)
        lblPDVBroj.Text = Kockice(GetFirma.PIB)
        lblSifraDjelatnosti.Text = Kockice(GetFirma.Statistika)
        lblSifraOpcine.Text = Kockice(GetFirma.SifOpcine)
        lblNazivBanke1.Text = GetFirma.BankaPlate
        lblBrojRacuna1.Text = Kockice(GetFirma.RacunPlate)
        lblNazivBanke2.Text = ds.Tables(1).Rows(0)("POM_BANKA2")
        lblBrojRacuna2.Text = Kockice(ds.Tables(1).Rows(0)("POM_BANKARACUN2"))
        lblNazivBanke3.Text = ds.Tables(1).Rows(0)("POM_BANKA3")
        lblBrojRacuna3.Text = Kockice(ds.Tables(1).Rows(0)("POM_BANKARACUN3"))

        lblGrad.Text = GetFirma.GradIme
        lblDatumIzvjestaja.Text = FormatDateTime(DateAndTime.Now, DateFormat.ShortDate)
        lblRacunovodja.Text = dt.Rows(0)("POM_RACUNOVODJA")
        lblDozvolaKnjigovodje.Text = dt.Rows(0)("POM_RACUNOVODJADOZVOLA")
        lblTelefonKnjigovodje.Text = dt.Rows(0)("POM_RACUNOVODJATELEFON")
        lblDirektor.Text = GetFirma.Direktor

    End Sub

    Private Sub fldTEK_BeforePrint(sender As Object, e As PrintEventArgs) Handles fldTEK.BeforePrint
        Try
            ' Text already holds the n0-formatted amount and is parsed back here. If a conversion
            ' throws, the Catch skips the remaining number formatting for that row.
            If fldTEK.Text = 0 Then
                fldTEK.Text = " - "
            ElseIf CDec(fldTEK.Text) < 0 Then
                fldTEK.Text = "(" & FormatNumber(-CDec(fldTEK.Text), 0) & ")"
            End If
            ' The previous-period amount gets the same treatment, but only if nothing above threw.
            If fldPRE.Text = 0 Then
                fldPRE.Text = " - "
            ElseIf CDec(fldPRE.Text) < 0 Then
                fldPRE.Text = "(" & FormatNumber(-CDec(fldPRE.Text), 0) & ")"
            End If
        Catch
        End Try
        Try
            ' The Else branch sets the fonts back to regular, so bold from one row does not carry
            ' over to the next row.
            If fldBOLDE.Text = "1" Then
                fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New Font("Tahoma", 8.25, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New Font("Tahoma", 8.25, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            Else
                fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            End If
        Catch
        End Try
    End Sub
End Class
