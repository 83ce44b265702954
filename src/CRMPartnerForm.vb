' Shows a partner's CRM journal in a grid, for a partner code that is either passed in or typed by
' the user. Loading sets captions from LR lookups and, when mySifra is set, fills the code box and
' loads the grid at once. Leaving the code box looks up the partner name and opens a partner
' picker when no name is found; the picker sends back the chosen code and name through
' PartnerCallBack. PopulateDG fetches the journal from the CloudAlati service and binds its first
' table to the grid, which Export and Print then use only when it has rows.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting

Public Class CRMPartnerForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Set by the caller before the form loads; left empty, the grid stays empty until a code is
    ''' typed and Refresh is clicked.
    ''' </summary>
    Friend mySifra As String = ""
    Private Sub CRMPartnerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        If mySifra <> "" Then
            txtSifra.Text = mySifra
            PopulateDG()
        End If
    End Sub
    Private Sub Resursi()
        Me.Text = "CRM-" & LR(452, -1) & " " & LR(2652, -1)
        lbnSifra.Text = ""
        lblSifra.Text = LR(181, -1)
        colDOK.Caption = LR(451, -1)
        colDATUM.Caption = LR(261, -1)
        colOPIS.Caption = LR(337, -1)
        btnExport.Text = "Export"
        btnPrint.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
    End Sub
    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating
        If CType(sender, DevExpress.XtraEditors.TextEdit).Text <> "" Then
            lbnSifra.Text = classPartneri.GetPartnerNaziv(txtSifra.Text)

            ' A blank name means the code matched no partner, so the user picks one instead; if
            ' the picker is not confirmed with OK, both the code and the name are cleared.
            If String.IsNullOrWhiteSpace(lbnSifra.Text) Then
                Dim nB As PartneriForm = New PartneriForm(0)
                ' The picker fills the code and name itself through this callback, so this handler
                ' only needs to clear them on cancel.
                nB.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
                If nB.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                    txtSifra.Text = String.Empty
                    lbnSifra.Text = String.Empty
                End If
                nB.Close()
                nB.Dispose()
            End If
        Else
            lbnSifra.Text = String.Empty
        End If
    End Sub
    Private Sub PartnerCallBack(ByVal Sifra As String, ByVal Naziv As String)
        txtSifra.Text = Sifra
        lbnSifra.Text = Naziv
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        ' An empty code skips the service call entirely.
        If txtSifra.Text <> "" Then
            PopulateDG()
        End If
    End Sub
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        If GView.RowCount > 0 Then
            Dim sFileName As String = "Export.xls"
            ' Exports the table that PopulateDG bound, not the grid's filtered or sorted view.
            Export_DT_Excel(GControl.DataSource, sFileName, Nothing, False)
        End If
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If GView.RowCount > 0 Then
            Dim myTitle1 As String = "Sample Soft EDI - " & GetFirma.FirmaIme
            Dim myTitle2 As String = Me.Text
            Dim myTitle3 As String = txtSifra.Text & " " & lbnSifra.Text
            Dim myTopTrack As String = My.Application.Info.Copyright
            Dim myMiddleTrack As String = "[Page # of Pages #]"
            Dim myBottomTrack As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            ' The print time is added only when the company setting for dates on documents is on;
            ' otherwise the footer holds just the first name and surname initial, e.g. "Ana K. ".
            If GetFirma.DatumNaDokumentima = True Then
                myBottomTrack = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
            Else
                myBottomTrack = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If

            Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            ' Clearing first keeps repeated prints from piling up old header and footer entries.
            pageHF.Header.Content.Clear()
            pageHF.Footer.Content.Clear()

            pageHF.Header.Content.AddRange(New String() {myTitle1, myTitle2, myTitle3})
            pageHF.Footer.Content.AddRange(New String() {myTopTrack, myMiddleTrack, myBottomTrack})

            PrintableComponentLink1.CreateDocument()
            PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
        End If
    End Sub

#Region "PopulateGrid"
    Private Sub PopulateDG()
        Dim dsPopulate As DataSet = New DataSet
        Dim alatiClient As New CloudAlati.CloudAlatiClient
        Dim success As Boolean = False
        Dim RemoteServerMessage As String = String.Empty
        alatiClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        alatiClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        alatiClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            ' The service can return a message through RemoteServerMessage; a non-empty one is
            ' shown as a warning and the grid keeps its previous data.
            dsPopulate = alatiClient.CRM_Partner_Journal(gFirmaGUID, txtSifra.Text, gLanguage, RemoteServerMessage)
            alatiClient.Close()
            success = True
            If Not String.IsNullOrEmpty(RemoteServerMessage) Then
                WarningMessage(RemoteServerMessage)
                Exit Sub
            End If

        Catch ex As Exception
            GlobalServiceMessage("CRMPartnerForm-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Exit Sub
        Finally
            ' success turns true only after Close returns, so a failed call or Close ends in Abort
            ' instead.
            If Not success Then
                alatiClient.Abort()
            End If
        End Try

        GControl.DataSource = dsPopulate.Tables(0)
    End Sub
#End Region

End Class
