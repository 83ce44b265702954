' Lets the user pick a document kind, fetch a journal of that kind from the CloudArtikli web
' service, show it in a grid, and export or print it. On load, captions are set through LR and the
' lookup is filled with a fixed list of VrsteDokumenata values, each paired with a localized name.
' The refresh button calls PopulateDG only once a kind is selected. PopulateDG fetches the data,
' may blank the NC column depending on the user's rights, and binds the first returned table to
' GControl. Export and print do nothing until the grid has rows.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraWaitForm
Imports System.Data.SqlClient
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Public Class CRMVrstaDokumentaForm

    Friend myVD As Short = 0

    Private Sub CRMVrstaDokumentaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCBOVrstaDokumenta()
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        colVPC.DisplayFormat.FormatString = "n" & CInt(gZ)
    End Sub

    Private Sub Resursi()

        ' The form title joins the fixed prefix "CRM-" with two localized strings separated by a
        ' space.
        Text = "CRM-" & LR(938, -1) & " " & LR(2652, -1)

        lblVD.Text = LR(938, -1)
        colDOK.Caption = LR(451, -1)
        colDATUM.Caption = LR(261, -1)
        colBARKOD.Caption = LR(339, -1)
        colSifra.Caption = LR(181, -1)
        colNaziv.Caption = LR(336, -1)

        btnExport.Text = "Export"
        btnPrint.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)

        colUlaz.Caption = LR(209, -1)
        colIzlaz.Caption = LR(56, -1)
        colVPC.Caption = LR(1215, -1)
        colMPC.Caption = LR(1216, -1)
        colNC.Caption = LR(1081, -1)
        colSkladiste.Caption = LR(1040, -1)
        colPartner.Caption = LR(452, -1)

    End Sub

    Private Sub PopulateCBOVrstaDokumenta()
        ' VM holds the enum value as a Short and is what the lookup returns as EditValue; DM holds
        ' the localized text the user sees.
        Dim dt As New DataTable
        dt.Columns.Add("VM", GetType(Short))
        dt.Columns.Add("DM", GetType(String))
        dt.AcceptChanges()
        Dim dr As DataRow
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.NarudzbePremaDobavljacima
        dr.Item("DM") = LR(2715, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.NarudzbeOdKupacaVel
        dr.Item("DM") = LR(1071, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.NarudzbeOdKupacaMal
        dr.Item("DM") = LR(1070, -1)
        dt.Rows.Add(dr)
        'faktura
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.VeleprodajneFakture
        dr.Item("DM") = LR(465, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajneFakture
        dr.Item("DM") = LR(468, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.ProizvodneFakture
        dr.Item("DM") = LR(1489, -1)
        dt.Rows.Add(dr)
        'predracun
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.VeleprodajniPredracuni
        dr.Item("DM") = LR(1463, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajniPredracuni
        dr.Item("DM") = LR(1464, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.ProizvodniPredracuni
        dr.Item("DM") = LR(1491, -1)
        dt.Rows.Add(dr)
        'prijenos
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.VeleprodajnePrijenosnice
        dr.Item("DM") = LR(1476, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajnePrijenosnice
        dr.Item("DM") = LR(1477, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.ProizvodnePrijenosnice
        dr.Item("DM") = LR(1478, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.VeleprodajneKalkulacije
        dr.Item("DM") = LR(464, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajneKalkulacije
        dr.Item("DM") = LR(467, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.ProizvodneKalkulacije
        dr.Item("DM") = LR(1211, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajneNivelacije
        dr.Item("DM") = LR(1320, -1)
        dt.Rows.Add(dr)
        'inventura
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.VeleprodajnaInventura
        dr.Item("DM") = LR(1336, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.MaloprodajnaInventura
        dr.Item("DM") = LR(1337, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.ProizvodnaInvetura
        dr.Item("DM") = LR(1338, -1)
        dt.Rows.Add(dr)
        'OSTALI DOKUMENTI
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.OstaliDokumentiVeleprodaje
        dr.Item("DM") = LR(1358, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.OstaliDokumentiMaloprodaje
        dr.Item("DM") = LR(1359, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.OstaliDokumentiProizvodnje
        dr.Item("DM") = LR(1360, -1)
        dt.Rows.Add(dr)
        'RADNI NALOG
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.RadniNalog
        dr.Item("DM") = LR(381, -1)
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("VM") = VrsteDokumenata.RadniNalogServisa
        dr.Item("DM") = LR(1402, -1)
        dt.Rows.Add(dr)


        ' Every row was added in this method, so accepting changes leaves the table with no
        ' pending edits before it is bound.
        dt.AcceptChanges()

        cboVrstaDokumenta.Properties.DataSource = dt
        cboVrstaDokumenta.Properties.ValueMember = "VM"
        cboVrstaDokumenta.Properties.DisplayMember = "DM"
        ' Adding only the DM column makes the drop-down list show just the names and hide the
        ' numeric VM.
        Dim col As New LookUpColumnInfo("DM", "DM", 100)
        cboVrstaDokumenta.Properties.Columns.Add(col)

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnOsvjezi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOsvjezi.Click
        ' EditValue stays Nothing until the user picks a kind, so this stops a service call with
        ' no kind chosen.
        If cboVrstaDokumenta.EditValue IsNot Nothing Then
            PopulateDG()
        End If
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If GView.RowCount > 0 Then
            Dim CONTROLNAME As String = "Export.xls"
            ' This passes the DataTable bound by PopulateDG, so the export holds the table's rows
            ' rather than what the grid view shows.
            Export_DT_Excel(GControl.DataSource, CONTROLNAME, Nothing, False)

        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click

        If GView.RowCount > 0 Then
            Dim header1 As String = "lorneTra EDI - " & GetFirma.FirmaIme

            Dim header2 As String = Me.Text
            Dim header3 As String = cboVrstaDokumenta.Text
            Dim footer1 As String = My.Application.Info.Copyright
            Dim footer2 As String = "[Page # of Pages #]"
            ' The footer is the first name plus the first letter of the surname and a period; the
            ' If below rebuilds it and appends the current date and time when the company setting
            ' DatumNaDokumentima is on.
            Dim footer3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            If GetFirma.DatumNaDokumentima Then
                footer3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
            Else
                footer3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If

            Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            ' Clearing first keeps repeated prints from stacking old header and footer text onto
            ' the new strings.
            pageHF.Header.Content.Clear()
            pageHF.Footer.Content.Clear()
            ' The three strings fill the left, centre and right sections in order; "[Page # of
            ' Pages #]" is a DevExpress placeholder filled in with the page numbers.
            pageHF.Header.Content.AddRange(New String() {header1, header2, header3})
            pageHF.Footer.Content.AddRange(New String() {footer1, footer2, footer3})

            ' The document is rebuilt before the preview, so the preview shows the grid's current
            ' data and the new headers.
            PrintableComponentLink1.CreateDocument()
            PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

        End If
    End Sub

    Private Sub PopulateDG()
        Dim dsVD As New DataSet
        Dim WSVD As New CloudArtikli.CloudArtikliClient

        ' isSuccess turns True only after Close succeeds, so any failure before that reaches the
        ' Finally block and aborts the channel instead of leaving it open.
        Dim isSuccess = False
        Dim ErrorMsg As String = String.Empty

        WSVD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSVD.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The endpoint comes from Get_BL_Service_URI at run time and replaces whatever address the
        ' client was built with.
        WSVD.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try

            dsVD = WSVD.CRM_VrstaDokumenta_Journal(gFirmaGUID, CInt(cboVrstaDokumenta.EditValue), gLanguage, ErrorMsg)
            WSVD.Close()
            isSuccess = True

            ' The service reports its own errors through the ByRef ErrorMsg; when one is set the
            ' user is warned and the grid keeps its previous contents.
            If Not String.IsNullOrEmpty(ErrorMsg) Then
                WarningMessage(ErrorMsg)
                Exit Sub
            End If

        Catch ex As Exception
            ' Exceptions are passed to GlobalServiceMessage under a fixed prefix plus this
            ' method's name, and the grid is left unchanged.
            GlobalServiceMessage("CRMArtikalForm-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Exit Sub
        Finally
            If (Not isSuccess) Then
                WSVD.Abort()
            End If
        End Try

        ' Users whose profit rights are No get every row's NC value set to zero before binding, so
        ' that column shows 0 throughout the grid and in exports and printouts made from it.
        If GetUser.UserRights(gFirmaGUID).Profit = ProfitRestrictionLevel.No Then
            'zero the NC
            For i = 0 To dsVD.Tables(0).Rows.Count - 1
                dsVD.Tables(0).Rows(i)("NC") = 0D
            Next
            ' Accepting changes after zeroing keeps the edited rows from being marked as modified
            ' in the bound table.
            dsVD.Tables(0).AcceptChanges()
            dsVD.AcceptChanges()

        End If

        ' Only the first table of the returned DataSet is shown; the Export and Print handlers
        ' work from this binding.
        GControl.DataSource = dsVD.Tables(0)

    End Sub

End Class
