' Lets the user choose a date and enter a customer or unit code, fetches a table for them from the
' CloudGK web service, and shows it in the grid. Load sets the date to today. The refresh button
' calls PopulateGRID, which picks one of four service operations from a company setting and the
' ceObrJed checkbox. Printing puts company, user and form details into the page header and footer,
' then opens a ribbon preview of the grid.
Imports System.ServiceModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview

Public Class DospPotDokForm

    Private Sub DospPotDokForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The date starts as today, formatted by FMDT; PopulateGRID turns it back into a date with
        ' CDate.
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGRID()
    End Sub

#Region "Service"
    ''' <summary>
    ''' The company's ZatvaranjeHronoloski flag picks the chronological or non-chronological pair of
    ''' calls, and ceObrJed picks the multi-partner variant within that pair. For example, flag
    ''' False with the box checked calls DospPotDok_MultiPartner_NeHronoloski.
    ''' </summary>
    Private Sub PopulateGRID()
        Cursor.Current = Cursors.WaitCursor

        Dim dt As New DataTable("Cesije")
        Dim MsgServer As String = ""

        Dim ws As New CloudGK.CloudGKClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        ' bSuccess becomes True only after the call and Close both finish, so the Finally block
        ' aborts the channel on any failure.
        Dim bSuccess As Boolean = False

        Try
            If GetFirma.ZatvaranjeHronoloski Then
                If ceObrJed.Checked = True Then
                    dt = ws.DospPotDok_MultiPartner(gFirmaGUID, txtKupac.Text, CDate(deDatum.EditValue), MsgServer).Tables(0)
                Else
                    dt = ws.DospPotDok(gFirmaGUID, txtKupac.Text, CDate(deDatum.EditValue), MsgServer).Tables(0)
                End If
            Else
                If ceObrJed.Checked = True Then
                    dt = ws.DospPotDok_MultiPartner_NeHronoloski(gFirmaGUID, txtKupac.Text, CDate(deDatum.EditValue), MsgServer).Tables(0)
                Else
                    dt = ws.DospPotDok_NeHronoloski(gFirmaGUID, txtKupac.Text, CDate(deDatum.EditValue), MsgServer).Tables(0)
                End If
            End If

            ws.Close()
            bSuccess = True
            ' A non-empty server message is shown as a warning, but the returned table is still
            ' bound.
            If MsgServer <> "" Then
                Cursor.Current = Cursors.Default
                WarningMessage(MsgServer)
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            GlobalServiceMessage("DospPotDokForm-PopulateGRID", ex.ToString)
            ' On failure the grid keeps its previous data.
            Exit Sub
        Finally
            If Not bSuccess Then
                ws.Abort()
            End If
        End Try

        ' The grid gets a copy, so the fetched table can be disposed right away.
        GControl.DataSource = dt.Copy
        dt.Dispose()
        Cursor.Current = Cursors.Default
    End Sub

#End Region

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        Dim systemInfo As String = "Line.System - " & GetFirma.FirmaIme
        Dim rptTitle As String = Me.Text & " " & txtKupac.Text & " " & deDatum.Text
        Dim rptSubTitle As String = txtKupac.Text
        Dim copyrightInfo As String = My.Application.Info.Copyright
        Dim pagingInfo As String = "[Page # of Pages #]"
        Dim TS As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The current date and time are added to the user stamp only when the company's
        ' DatumNaDokumentima setting is on.
        If GetFirma.DatumNaDokumentima = True Then
            TS = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            TS = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim ph As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Clearing first stops repeated prints from stacking header and footer entries.
        ph.Header.Content.Clear()
        ph.Footer.Content.Clear()
        ph.Header.Content.AddRange(New String() {systemInfo, rptTitle, rptSubTitle})
        ph.Footer.Content.AddRange(New String() {copyrightInfo, pagingInfo, TS})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub ceObrJed_CheckedChanged(sender As Object, e As EventArgs) Handles ceObrJed.CheckedChanged
        ' Only the label changes here; the checkbox state is read again on refresh to choose the
        ' service call.
        If ceObrJed.Checked = True Then
            lblPartner.Text = "Obr. Jedinica"
        Else
            lblPartner.Text = "Kupac"
        End If
    End Sub
End Class
