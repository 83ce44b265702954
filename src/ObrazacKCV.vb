' Builds a printable goods-receipt calculation form from a report dataset that is either passed in
' or, when absent, fetched from the CloudRM service. The constructor loads the data, writes a
' percentage into each row's VDNaziv column and, for transfer documents, fills the partner columns
' from the source warehouse. It then copies the RobnoTablica table into the report's bound dataset
' and sets the captions. While rows print, lblFV's BeforePrint works out both line values, the two
' AfterPrint handlers add them to running totals, and GroupFooter1's AfterPrint zeroes those
' totals for the next group.
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Partial Public Class ObrazacKCV
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavisniSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavisniV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFVSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldZavisni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel

    Dim bPageBreak As Boolean = True

    Dim decTotalZav, decTotalFV, decTotalFVNeto As Decimal

    ''' <summary>
    ''' When sourceDS is Nothing the data comes from the service. If that call throws, or it reports
    ''' an error and returns no rows, the constructor exits early and leaves the report with its
    ''' designer defaults. An omitted Prij_saSkladID arrives as 0.
    ''' </summary>
    Public Sub New(ByVal sourceDS As DataSet, ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, PodVD As String, Optional isBarKod As Short = 0, Optional Prij_saSkladID As Integer = Nothing)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim Izvjestaji1 As DataSet = New DataSet("Izvjestaji1")

        If sourceDS Is Nothing Then
            Dim target As CloudRM.CloudRMClient
            target = New CloudRM.CloudRMClient()
            Dim Greska As String = String.Empty
            target.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            target.ClientCredentials.UserName.Password = gAutoLoginPassword

            target.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim strParams As String = String.Empty
            ' The sort layout is sent encrypted, with whatever EncryptString leaves in strParams
            ' placed in front of it.
            Dim LayoutRobno As String = EncryptString(mySort, strParams)
            LayoutRobno = strParams & LayoutRobno

            Try
                Izvjestaji1 = target.PrintReportsKalkulacija(gFirmaGUID, RMZ_ID, LayoutRobno, PodVD, Greska)

                ' The service reports its own errors through Greska. A warning is shown, and
                ' loading goes on with whatever dataset came back when it holds any rows.
                If Not String.IsNullOrEmpty(Greska) Then
                    WarningMessage(Greska)
                    If Izvjestaji1 Is Nothing OrElse Izvjestaji1.Tables.Count = 0 OrElse Izvjestaji1.Tables(0).Rows.Count = 0 Then
                        target.Close()
                        Exit Sub
                    End If

                End If

                target.Close()
            Catch ex As Exception
                ' Abort rather than Close, because a channel that failed during the call cannot be
                ' closed gracefully.
                target.Abort()
                GlobalServiceMessage("ObrazacKCV_LReport", ex.ToString)

                Exit Sub
            End Try
        Else
            Izvjestaji1 = sourceDS

        End If

        lblDatum.Text = LR(261)
        lblObrJed.Text = LR(932) & ":"
        lblFaktura.Text = LR(1276)
        lblDatumfakture.Text = LR(261)
        lblDPO.Text = LR(933)
        lblValuta.Text = LR(710)

        Dim rabat As Decimal = 0
        Dim Row As DataRow

        ' The decimal places come from globals, so a gK of 3 gives the format "{0:n3}".
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldFC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"

        ' The warehouse is looked up from the first row only, when the table holds rows, and all
        ' lines are shown under that warehouse.
        If Izvjestaji1.Tables(0).Rows.Count > 0 Then Row = classSklad.cacheSklad.Rows.Find(Izvjestaji1.Tables(0).Rows(0)("RMZ_SKLADISTE"))

        For z As Integer = 0 To Izvjestaji1.Tables(0).Rows.Count - 1
            If Row IsNot Nothing Then
                txtSkladiste.Text = Row("SKL_ID") & "-" & Row("SKL_NAZIV") & ", " & NullToPrazno(Row("SKH_ADRESA"))
            End If

            ' A zero RMS_NC would divide by zero, so it is shown as 100%. Otherwise the value is
            ' margin over cost, for example MARZA 20 over NC 80, giving 25 and the text "25.00% "
            ' in the current culture's number format.
            If Izvjestaji1.Tables(0).Rows(z)("RMS_NC") = 0D Then
                rabat = 100
            Else
                rabat = (Izvjestaji1.Tables(0).Rows(z)("RMS_MARZA") / Izvjestaji1.Tables(0).Rows(z)("RMS_NC")) * 100

            End If

            Izvjestaji1.Tables(0).Rows(z)("VDNaziv") = FormatNumber(rabat, 2) & "% "
        Next

        ' Commits the edited VDNaziv values so the rows carry no pending changes when the table is
        ' copied.
        Izvjestaji1.AcceptChanges()

        ' Built for every document type but read only in the transfer branch. It is disposed once
        ' that branch is done.
        Dim prijemSaSklad As New classSklad(Prij_saSkladID)

        Select Case myVD

            Case VrsteDokumenata.ProizvodnePrijenosnice, VrsteDokumenata.VeleprodajnePrijenosnice
                ' On transfers there is no supplier, so the partner columns show the sending
                ' warehouse's ID, name and city.
                For z As Integer = 0 To Izvjestaji1.Tables(0).Rows.Count - 1

                    Izvjestaji1.Tables(0).Rows(z)("RMZ_DOKPRATECI") = Izvjestaji1.Tables(0).Rows(z)("RMZ_DOK") 'manje vise ista stvar
                    Izvjestaji1.Tables(0).Rows(z)("RMZ_DATDOKPRATECI") = Izvjestaji1.Tables(0).Rows(z)("RMZ_DATDOK")

                    Izvjestaji1.Tables(0).Rows(z)("RMZ_PARTNER") = Prij_saSkladID & " - " & prijemSaSklad.NazivSkladista
                    Izvjestaji1.Tables(0).Rows(z)("PARTNERGRAD") = prijemSaSklad.SKH_GradIme

                Next

                Izvjestaji1.AcceptChanges()

        End Select

        prijemSaSklad.Dispose()

        RmIzvjestaji1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet. It also lets
        ' Izvjestaji1 be disposed right after.
        RmIzvjestaji1.Tables.Add(Izvjestaji1.Tables("RobnoTablica").Copy)

        Izvjestaji1.Dispose()

        FixedResursi()

        ' Document types not listed here keep the heading text set in the designer.
        Select Case myVD
            Case VrsteDokumenata.VeleprodajnePrijenosnice, VrsteDokumenata.MaloprodajneKalkulacije
                lblObrazac.Text = "Obrazac KCM"
            Case VrsteDokumenata.ProizvodneKalkulacije, VrsteDokumenata.ProizvodnePrijenosnice
                lblObrazac.Text = ""
            Case VrsteDokumenata.VeleprodajneKalkulacije
                lblObrazac.Text = "Obrazac KCV"
        End Select

        lblKreirao.Text = LR(1226)
        lblOdgovorno.Text = "Odgovorno lice"

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & ", " & GetFirma.GradIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            ' Shows the first name, the surname initial and, when the company setting asks for it,
            ' the current date and time, for example "Ana K. " followed by Now.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

    Private Sub lblFV_AfterPrint(sender As Object, e As EventArgs) Handles lblFV.AfterPrint
        ' Reads back the text set in BeforePrint, so the total depends on the current culture
        ' parsing the grouped, two-decimal format that FormatNumber produced.
        decTotalFV += Convert.ToDecimal(lblFV.Text)
    End Sub

    Private Sub lblZavisniV_AfterPrint(sender As Object, e As EventArgs) Handles lblZavisniV.AfterPrint
        ' Relies on lblFV's BeforePrint having already set this label's text for the same row.
        decTotalZav += Convert.ToDecimal(lblZavisniV.Text)
    End Sub

    ''' <summary>
    ''' Both line values are set here, each as a unit value times fldUlaz. For example, an FC of
    ''' 2.50 and a Ulaz of 4 give 10.00. The multiplication uses late binding on the label texts.
    ''' </summary>
    Private Sub lblFV_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblFV.BeforePrint
        Try
            lblFV.Text = FormatNumber((fldFC.Text * fldUlaz.Text), 2)
            lblZavisniV.Text = FormatNumber((fldZavisni.Text * fldUlaz.Text), 2)
        Catch ex As Exception
            lblFV.Text = FormatNumber(0, 2)
            lblZavisniV.Text = FormatNumber(0, 2)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the footer has printed, so the footer still sees the group's totals and the next
    ''' group starts from zero.
    ''' </summary>
    Private Sub GroupFooter1_AfterPrint(sender As Object, e As EventArgs) Handles GroupFooter1.AfterPrint
        decTotalZav = 0
        decTotalFV = 0
        decTotalFVNeto = 0
    End Sub

End Class
