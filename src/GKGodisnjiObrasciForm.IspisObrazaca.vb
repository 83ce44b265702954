' Downloads a blank annual-forms workbook for the selected year from the cloud document service,
' and builds combined print previews of the checked financial or budget reports. The download
' handler picks the file extension from the year, calls the service with the auto-login
' credentials and saves the returned bytes through a save dialog. Printaj and Printaj_Budzet share
' one pattern: they default the period dates, build each checked report, and make the first one
' built the base document. The pages of every later report are appended to that base in a fixed
' order, and the merged document opens in a ribbon preview.
#Region "Option's"
Option Explicit On
Option Infer Off
Imports LineWin
#End Region

#Region "Imports"
Imports LineWin.Shared
Imports System.ServiceModel
Imports LineWin.CloudDocumentManager
Imports System.IO
Imports Microsoft.Win32
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraScheduler.Dialogs
Imports DevExpress.XtraBars.Ribbon
#End Region

Partial Public Class GKGodisnjiObrasciForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"


#End Region

#Region "Form Cool Buttons Events"
    ''' <summary>
    ''' Nothing happens unless a year is selected. The selected year decides both the file name and
    ''' the file format, and it is also the year passed to the service.
    ''' </summary>
    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        If cboGodina.Text <> "" Then
            Dim fName As String = ""
            Dim cGod As Integer = CInt(cboGodina.EditValue)
            ' Years before 2018 use the old Excel format and later years use the Open XML format.
            ' For example, 2017 gives "GO_2017.xls" and 2018 gives "GO_2018.xlsx". The same cutoff
            ' sets the save dialog's extension and filter below, so all three must change
            ' together.
            If cGod < 2018 Then
                fName = "GO_" & cboGodina.EditValue.ToString & ".xls"
            Else
                fName = "GO_" & cboGodina.EditValue.ToString & ".xlsx"
            End If

            Dim l As Byte() = Nothing

            ' A new service client is created on every click. It carries the auto-login user name
            ' and password, and its endpoint address is looked up under the "CloudDocumentManager"
            ' key rather than taken from configuration.
            Dim Req As New CloudDocumentManagerClient

            Req.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            Req.ClientCredentials.UserName.Password = gAutoLoginPassword
            Req.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

            Dim Greska As String = ""
            ' The blank template is requested for the current firm and year. Close is called only
            ' after a normal return. Both catch branches call Abort instead, because a faulted WCF
            ' channel cannot be closed gracefully.
            Try
                l = Req.GO_DownLoad_Prazan(gFirmaGUID, CInt(cboGodina.EditValue.ToString), Greska)
                Req.Close()

                ' A non-empty Greska after the call is treated as a service-side error: it is
                ' shown as a warning and nothing is saved, even if bytes were returned.
                If Greska <> String.Empty Then
                    WarningMessage(Greska)
                    Exit Sub
                End If
            Catch exWebException As Net.WebException
                Req.Abort()
                GlobalServiceMessage("GKGodisnjiObrasciForm-btnDownload_Click", exWebException.ToString)
                Exit Sub
            Catch ex As Exception
                Req.Abort()
                WarningMessage(Greska & " " & ex.ToString)
                Exit Sub
            End Try

            ' If the service returned no bytes and no error text, the click ends silently without
            ' opening the save dialog.
            If Not l Is Nothing Then
                With SaveFD
                    .Title = "Save Excel..."
                    If cGod < 2018 Then
                        .DefaultExt = "xls"
                    Else
                        .DefaultExt = "xlsx"
                    End If

                    .FileName = fName
                    If cGod < 2018 Then
                        .Filter = "Excel Files (*.xls)|*.xls"
                    Else
                        .Filter = "Excel Files (*.xlsx)|*.xlsx"
                    End If

                    ' Cancelling the dialog discards the download. On OK, File.WriteAllBytes
                    ' replaces any existing file at the chosen path.
                    If .ShowDialog = DialogResult.OK Then
                        File.WriteAllBytes(SaveFD.FileName, l)
                    End If
                    ' The byte array is released after the dialog closes, whether the user saved
                    ' or cancelled.
                    l = Nothing
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds one combined preview from the four checked financial statements. Prvi records whether
    ''' a base report exists yet. The first checked report, whatever its type, is stored in
    ''' IzvjestajBS. Every later checked report goes into its own variable and is later appended to
    ''' IzvjestajBS, so appending never targets an empty base.
    ''' </summary>
    Private Sub Printaj()
        Dim Prvi As Boolean = False

        ' Empty period fields are filled before any report reads them. "From" becomes 1 January of
        ' the current year and "to" becomes today. Day and month are both 1 in "1/1/yyyy", so
        ' CDate gives the same date under either day-first or month-first culture settings.
        If dePeriodOd.EditValue = Nothing Then
            dePeriodOd.EditValue = FMDT(CDate("1/1/" & CStr(Year(Now()))), DateFormat.ShortDate)
        End If

        If dePeriodDo.EditValue = Nothing Then
            dePeriodDo.EditValue = FMDT(Now(), DateFormat.ShortDate)
        End If

        Me.Text = "Pripremam..."
        Dim IzvjestajBS As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBU As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajGTD As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajGTI As DevExpress.XtraReports.UI.XtraReport = Nothing

        ' Each step writes its name into the form title as a progress indicator while the report
        ' is built.
        If ceBS.Checked Then
            Me.Text = "Pripremam...Bilans stanja..."
            IzvjestajBS = New GKBilansStanjaReport(CDate(dePeriodDo.EditValue))
            Prvi = True
        End If

        If ceBU.Checked Then
            Me.Text = "Pripremam...Bilans uspjeha..."
            ' Example: only ceBU and ceGotivisnkiIndirektna are checked. The income statement
            ' becomes the base in IzvjestajBS and the indirect cash-flow report goes into
            ' IzvjestajGTI. The preview then shows the income statement's pages followed by the
            ' indirect cash-flow pages.
            If Prvi = False Then
                IzvjestajBS = New GKBilansUspjehaReport(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBS.CreateDocument()
                Prvi = True
            Else
                IzvjestajBU = New GKBilansUspjehaReport(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBU.CreateDocument()
            End If
        End If

        If ceGotivisnkiTokovi.Checked Then
            Me.Text = "Pripremam...Gotovinske tokove...Direktna..."
            If Prvi = False Then
                IzvjestajBS = New GKGotovinskiTokovi(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBS.CreateDocument()
                Prvi = True
            Else
                IzvjestajGTD = New GKGotovinskiTokovi(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajGTD.CreateDocument()
            End If
        End If

        If ceGotivisnkiIndirektna.Checked Then
            Me.Text = "Pripremam...Gotovinske tokove...Indirektna..."
            If Prvi = False Then
                IzvjestajBS = New GKGotovinskiIndirektna(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBS.CreateDocument()
                Prvi = True
            Else
                IzvjestajGTI = New GKGotovinskiIndirektna(CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajGTI.CreateDocument()
            End If
        End If

        ' Pages are appended in the same order as the check blocks above. Each appended report
        ' must already have run CreateDocument, because only generated pages are copied.
        If Not IzvjestajBU Is Nothing Then IzvjestajBS.Pages.AddRange(IzvjestajBU.Pages)
        If Not IzvjestajGTD Is Nothing Then IzvjestajBS.Pages.AddRange(IzvjestajGTD.Pages)
        If Not IzvjestajGTI Is Nothing Then IzvjestajBS.Pages.AddRange(IzvjestajGTI.Pages)

        If Not IzvjestajBS Is Nothing Then
            ' Continuous numbering makes the page numbers run through the whole merged document
            ' instead of restarting for each appended report.
            IzvjestajBS.PrintingSystem.ContinuousPageNumbering = True

            Me.Text = "Pripremam...Konačni izvještaj..."
            Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool

            printTool = New DevExpress.XtraReports.UI.ReportPrintTool(IzvjestajBS, False)

            ' ShowRibbonPreview does not block, so the title is restored as soon as the preview
            ' opens. BringToFront keeps the preview above this form.
            printTool.ShowRibbonPreview()
            printTool.PreviewRibbonForm.BringToFront()

            Me.Text = myTitile
        Else
            ' If no box was checked, no base report exists. The title is restored and the user is
            ' told that nothing was selected.
            Me.Text = myTitile
            MsgBox("Nije ništa selektirano")
        End If
    End Sub
    ''' <summary>
    ''' Builds the same kind of merged preview for up to sixteen budget forms. IzvjestajBD1 is the
    ''' base document and Prvi marks whether it has been filled. Most forms share a few report
    ''' classes and are told apart by the code string passed first, such as "1", "BS", "KIF" or
    ''' "R13". Both period dates are passed to every report.
    ''' </summary>
    Private Sub Printaj_Budzet()
        Dim Prvi As Boolean = False

        If dePeriodOd.EditValue = Nothing Then
            dePeriodOd.EditValue = FMDT(CDate("1/1/" & CStr(Year(Now()))), DateFormat.ShortDate)
        End If

        If dePeriodDo.EditValue = Nothing Then
            dePeriodDo.EditValue = FMDT(Now(), DateFormat.ShortDate)
        End If

        Me.Text = "Pripremam..."

        Dim IzvjestajBPlaće As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD3 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD2 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD1 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD8 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD4 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBTBS As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBTPR As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBD7 As DevExpress.XtraReports.UI.XtraReport = Nothing

        Dim IzvjestajBNT As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBKIF As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBGIB As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBA As DevExpress.XtraReports.UI.XtraReport = Nothing

        Dim IzvjestajBN_R13 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBN_R14 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBN_R15 As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim IzvjestajBN_R16 As DevExpress.XtraReports.UI.XtraReport = Nothing

        ' Obrazac 1 is checked first, so when it is selected it is always the base and needs no
        ' Prvi test.
        If budzet_Obrazac1.Checked Then
            Me.Text = "Pripremam...Obrazac 1..."

            IzvjestajBD1 = New BudzetObrazac1Report("1", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
            IzvjestajBD1.CreateDocument()
            Prvi = True
        End If
        If budzet_Obrazac2.Checked Then
            Me.Text = "Pripremam...Obrazac 2..."

            ' Example: only Obrazac 2 and KIF are checked. The "2" report becomes IzvjestajBD1,
            ' the "KIF" report goes into IzvjestajBKIF, and KIF's pages are appended after Obrazac
            ' 2's pages.
            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("2", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBD2 = New BudzetObrazac1Report("2", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD2.CreateDocument()
            End If
        End If
        If budzet_Obrazac8.Checked Then
            Me.Text = "Pripremam...Obrazac 8..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("8", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBD8 = New BudzetObrazac1Report("8", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD8.CreateDocument()
            End If
        End If
        If budzet_BilansStanja.Checked Then
            Me.Text = "Pripremam...Obrazac Bilans Stanja..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazacBSReport("BS", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBTBS = New BudzetObrazacBSReport("BS", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBTBS.CreateDocument()
            End If
        End If
        If budzet_Obrazac4.Checked Then
            Me.Text = "Pripremam...Obrazac 4..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("4", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBD4 = New BudzetObrazac1Report("4", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD4.CreateDocument()
            End If
        End If
        If budzet_RacunPrihodaRashoda.Checked Then
            Me.Text = "Pripremam...Obrazac Bilans Uspjeha PR..."
            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazacBSReport("PR", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBTPR = New BudzetObrazacBSReport("PR", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBTPR.CreateDocument()
            End If
        End If
        If budzet_Obrazac7.Checked Then
            Me.Text = "Pripremam...Obrazac 7..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac7Report("7", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBD7 = New BudzetObrazac7Report("7", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD7.CreateDocument()
            End If
        End If


        ' This block and the Obrazac 3 block below both build the report with code "3". When both
        ' boxes are checked, two separate instances are generated: the salary-data pages are
        ' appended first and the Obrazac 3 pages second.
        If budzet_PosebniPlace.Checked Then
            Me.Text = "Pripremam...Obrazac Posebni podaci o plaćama..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("3", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBPlaće = New BudzetObrazac1Report("3", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBPlaće.CreateDocument()
            End If
        End If

        If budzet_Obrazac3.Checked Then
            Me.Text = "Pripremam...Obrazac 3..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("3", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBD3 = New BudzetObrazac1Report("3", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD3.CreateDocument()
            End If
        End If

        If budzet_NovcaniTokovi.Checked Then
            Me.Text = "Pripremam...Novčani Tokovi..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazacNTReport("NT", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBNT = New BudzetObrazacNTReport("NT", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBNT.CreateDocument()
            End If

        End If

        If budzet_KapitalniIzdaciFinansiranje.Checked Then
            Me.Text = "Pripremam...KIF..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazacBSReport("KIF", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBKIF = New BudzetObrazacBSReport("KIF", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBKIF.CreateDocument()
            End If
        End If

        If budzet_IzvrsenjeBudzeta.Checked Then
            Me.Text = "Pripremam...GIB..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazac1Report("GIB", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBGIB = New BudzetObrazac1Report("GIB", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBGIB.CreateDocument()
            End If
        End If

        If budzet_A_OstaliStalna.Checked Then
            Me.Text = "Pripremam...A..."

            If Prvi = False Then
                IzvjestajBD1 = New BudzetObrazacAReport("A", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBA = New BudzetObrazacAReport("A", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue))
                IzvjestajBA.CreateDocument()
            End If
        End If

        ' The R13 to R16 reports also take the note text and the accounts checkbox. Both are read
        ' at the moment each report is built, so changing them has no effect on a preview that is
        ' already open.
        If bn_Prihodi_Konsolidovani.Checked Then
            Me.Text = "Pripremam...R13..."

            If Prvi = False Then
                IzvjestajBD1 = New BudgetObrazac1316Report("R13", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBN_R13 = New BudgetObrazac1316Report("R13", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBN_R13.CreateDocument()
            End If
        End If

        If bn_Rashodi_Konsolidovani.Checked Then
            Me.Text = "Pripremam...R14..."

            If Prvi = False Then
                IzvjestajBD1 = New BudgetObrazac1316Report("R14", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBN_R14 = New BudgetObrazac1316Report("R14", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBN_R14.CreateDocument()
            End If
        End If

        If bn_Prihodi_FFS.Checked Then
            Me.Text = "Pripremam...R15..."

            If Prvi = False Then
                IzvjestajBD1 = New BudgetObrazac1316Report("R15", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBN_R15 = New BudgetObrazac1316Report("R15", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBN_R15.CreateDocument()
            End If
        End If

        If bn_Rashodi_FFS.Checked Then
            Me.Text = "Pripremam...R16..."

            If Prvi = False Then
                IzvjestajBD1 = New BudgetObrazac1316Report("R16", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBD1.CreateDocument()
                Prvi = True
            Else
                IzvjestajBN_R16 = New BudgetObrazac1316Report("R16", CDate(dePeriodOd.EditValue), CDate(dePeriodDo.EditValue), txtBudgetNapomena.Text, ceBudgetKonta.Checked)
                IzvjestajBN_R16.CreateDocument()
            End If
        End If

        ' The appending order here decides the page order in the final document, and it follows
        ' the order of the check blocks above. A new form needs both a check block and a matching
        ' line here, or its pages are built but never shown.
        If Not IzvjestajBD2 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBD2.Pages)
        If Not IzvjestajBD8 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBD8.Pages)
        If Not IzvjestajBTBS Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBTBS.Pages)
        If Not IzvjestajBD4 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBD4.Pages)
        If Not IzvjestajBTPR Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBTPR.Pages)
        If Not IzvjestajBD7 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBD7.Pages)

        If Not IzvjestajBPlaće Is Nothing Then
            IzvjestajBD1.Pages.AddRange(IzvjestajBPlaće.Pages)
        End If

        If Not IzvjestajBD3 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBD3.Pages)
        If Not IzvjestajBNT Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBNT.Pages)
        If Not IzvjestajBKIF Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBKIF.Pages)
        If Not IzvjestajBGIB Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBGIB.Pages)
        If Not IzvjestajBA Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBA.Pages)

        If Not IzvjestajBN_R13 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBN_R13.Pages)
        If Not IzvjestajBN_R14 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBN_R14.Pages)
        If Not IzvjestajBN_R15 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBN_R15.Pages)
        If Not IzvjestajBN_R16 Is Nothing Then IzvjestajBD1.Pages.AddRange(IzvjestajBN_R16.Pages)

        ' The finishing steps match Printaj: continuous page numbering, a non-blocking ribbon
        ' preview brought to the front, and the title restored. If nothing was checked, a message
        ' is shown instead.
        If Not IzvjestajBD1 Is Nothing Then
            IzvjestajBD1.PrintingSystem.ContinuousPageNumbering = True

            Me.Text = "Pripremam...Konačni izvještaj..."
            Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool

            printTool = New DevExpress.XtraReports.UI.ReportPrintTool(IzvjestajBD1, False)

            printTool.ShowRibbonPreview()
            printTool.PreviewRibbonForm.BringToFront()

            Me.Text = myTitile
        Else
            Me.Text = myTitile
            MsgBox("Nije ništa selektirano")
        End If
    End Sub
#End Region

End Class
