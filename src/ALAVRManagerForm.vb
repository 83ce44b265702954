' Shows the current company's AVR/PVR entries from the CloudGK web service and lets the user
' settle one entry or post the whole grid as an order. The service call is filtered by the
' rgAVRPVR choice. Each service call builds a new client with the auto-login credentials and the
' endpoint from Get_BL_Service_URI, and closes it after the call returns. Errors go to
' WarningMessage. The myLoading flag keeps the radio group from reloading the grid while Load
' fills the controls. Printing fills the footer of PrintableComponentLink1, and the header is
' drawn in its CreateReportHeaderArea handler.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Public Class ALAVRManagerForm
    ''' <summary>
    ''' Starts True so selection events raised while the form is built do not call the service; Load
    ''' clears it only after every control is filled.
    ''' </summary>
    Private myLoading As Boolean = True


    Private Sub ALAVRManagerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True

        ' Captions are set first, then the grid and the order-type lookup are filled. PopulateVN
        ' runs once, because each call adds another DM column to the lookup.
        Call Resursi()
        Call PopulateGRID()
        Call PopulateVN(True)
        deDatumNaloga.EditValue = FMDT(Now, DateFormat.ShortDate)

        myLoading = False

    End Sub

    ''' <summary>
    ''' Most captions come from LR by resource number; the Razgraničeno column and the form title
    ''' use fixed text.
    ''' </summary>
    Private Sub Resursi()

        Me.Text = "AVR/PVR"

        btnIzlaz.Text = LR(15, 1)
        btnKnjizi.Text = LR(457, 0)

        colGKM_KONTO.Caption = LR(145, -1)
        colGKM_PARTNER.Caption = LR(452, -1)
        colGKM_DOK.Caption = LR(451, -1)
        colGKM_DATDOK.Caption = LR(261, -1)
        colGKM_DUGUJE.Caption = LR(709, -1)
        colRAZGRANICENO.Caption = "Razgraničeno"
        colOSTALO.Caption = LR(283, -1)
        colGKM_GALRANIA2.Caption = LR(1900, -1)
        colGKM_OPIS.Caption = LR(112, -1)
        colGKM_PROTUKONTO.Caption = LR(459, -1)
        colGKM_OBRJED.Caption = LR(932, -1)
        GCNalog.Text = LR(489, -1)
        lblVN.Text = LR(171, -1) & ":"
        lblBrojNaloga.Text = LR(455, -1) & ":"
        lblDatumNaloga.Text = LR(443, -1) & ":"

    End Sub

    Private Sub PopulateGRID()
        Dim myCloudGKClient As New CloudGK.CloudGKClient
        myCloudGKClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudGKClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudGKClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim MyDataSet As New DataSet("Grid")
        Dim MyErrorMessage As String = ""

        Try
            ' The service returns a DataSet, and its first table becomes the grid source.
            MyDataSet = myCloudGKClient.AVR_PopulateGRID(gFirmaGUID, rgAVRPVR.EditValue)
            myCloudGKClient.Close()

            If MyErrorMessage <> "" Then
                WarningMessage(MyErrorMessage)
                Return
            End If


            GControl.DataSource = MyDataSet.Tables(0)

        Catch ex As Exception
            ' Abort tears down the channel without the graceful shutdown that Close attempts,
            ' which matters when the call itself failed.
            myCloudGKClient.Abort()
            WarningMessage(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Delete on a focused grid row settles that single entry through Razduzi.
    ''' </summary>
    Private Sub GView_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode

            Case Keys.Delete
                Call Razduzi()

        End Select

    End Sub

    Private Sub Razduzi()

        ' ShowYesNo reports the answer through the global gYesNo rather than a return value.
        ShowYesNo("Da li ste sigurni da želite razdužiti selektirani AVR/PVR?", "", "lorneTra EDI", False)
        If gYesNo = ENUM_YES_NO.NO Then Return

        Dim IDAVR As Integer = 0

        ' The no-row handle and the auto-filter row hold no entry, so there is nothing to settle.
        If GView.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GView.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
            Return
        End If
        IDAVR = GView.GetFocusedRowCellValue(colGKM_ID)

        ' An ID below 1 is treated as no saved entry, and no service call is made.
        If IDAVR < 1 Then
            Return
        End If

        Dim myCloudGKClient As New CloudGK.CloudGKClient
        myCloudGKClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudGKClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudGKClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))


        Dim MyErrorMessage As String = ""

        Try
            ' The service returns an empty string on success; any other text is the reason it
            ' refused, and the grid is left unchanged.
            MyErrorMessage = myCloudGKClient.AVR_Razduzi(gFirmaGUID, IDAVR)
            myCloudGKClient.Close()

            If MyErrorMessage <> "" Then
                WarningMessage(MyErrorMessage)
                Return
            End If


        Catch ex As Exception
            WarningMessage(ex.Message)
            Return
        End Try


        ' The grid is reloaded so it shows the server's state after the settlement.
        Call PopulateGRID()

    End Sub


#Region "DATA"

    Private Sub PopulateVN(ByVal bSamoAktivne As Boolean)

        ' The lookup stores VM as its value and shows DM; bSamoAktivne is passed through to limit
        ' the list.
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"

        Dim NewItem As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        NewItem = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(NewItem)

    End Sub

#End Region

    Private Sub LookUpVN_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles LookUpVN.Validating

        ' Clearing the order type also clears the number and date, so no stale pair stays behind
        ' for Knjizi.
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
            Return
        End If

        ' The order number is filled from GetZadnjiNalog for the chosen type.
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
        ' For a working year earlier than the current one, the date defaults to 31 December of
        ' that year. CDate parses by culture, so day/month order is tried first and month/day is
        ' the fallback if that parse throws.
        If gUserGodina < Now.Year Then
            Try
                deDatumNaloga.EditValue = FMDT(CDate("31/12/" & gUserGodina), DateFormat.ShortDate)
            Catch ex As Exception
                deDatumNaloga.EditValue = FMDT(CDate("12/31/" & gUserGodina), DateFormat.ShortDate)
            End Try
        Else
            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
        End If

    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub rgAVRPVR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgAVRPVR.SelectedIndexChanged

        ' Ignored during Load; afterwards, each change of the AVR/PVR choice refetches the grid.
        If myLoading = True Then
            Return
        End If

        Call PopulateGRID()

    End Sub

    Private Sub Knjizi()

        Dim MyMessage As String = ""

        ' Every missing item is collected into one message, one per line, so the user sees all
        ' problems at once.
        If txtBrojNaloga.Text = "" Then MyMessage += "Nedostaje Broj Naloga" & vbCrLf
        If LookUpVN.Text = "" Then MyMessage += "Nedostaje Vrsta Naloga" & vbCrLf
        If deDatumNaloga.EditValue Is Nothing Then MyMessage += "Nedostaje Datum Naloga" & vbCrLf
        If GView.RowCount = 0 Then MyMessage += "Ne postoje AVR/PVR knjiženja" & vbCrLf


        If MyMessage <> "" Then
            WarningMessage(MyMessage)
            Return
        End If


        Dim MyCloudGKClient As New CloudGK.CloudGKClient
        MyCloudGKClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyCloudGKClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyCloudGKClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim MyDataSet As New DataSet("Grid")
        ' A DataTable can belong to only one DataSet, and the grid's table already belongs to the
        ' one from PopulateGRID, so a copy is sent.
        MyDataSet.Tables.Add(CType(GControl.DataSource, DataTable).Copy)
        Dim MyErrorMessage As String = ""

        Try
            ' Sends the order type, number, date, all grid rows and the AVR/PVR choice in one
            ' call; an empty result means the posting succeeded.
            MyErrorMessage = MyCloudGKClient.AVR_Knjizi(gFirmaGUID, LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, MyDataSet, rgAVRPVR.EditValue)
            MyCloudGKClient.Close()

            If MyErrorMessage <> "" Then
                WarningMessage(MyErrorMessage)
                Return
            End If

            GControl.DataSource = MyDataSet.Tables(0)
        Catch ex As Exception
            WarningMessage(ex.Message)
            Return
        End Try

        ' The form closes only after a successful posting; on any error it stays open with its
        ' data.
        Me.Close()


    End Sub

    Private Sub btnPrint_Click_1(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        Dim ApplicationName As String = "lorneTra EDI" + " - " & GetFirma.FirmaIme
        Dim ReportName = Me.Text
        Dim PoweredBy As String = My.Application.Info.Copyright
        Dim PageField As String = "[Page # of Pages #]"
        ' The owner field is the first name plus the surname's initial; the date and time are
        ' appended when the company prints dates on documents.
        Dim OwnerField As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        If GetFirma.DatumNaDokumentima = True Then
            OwnerField = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            OwnerField = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
        Dim Footer As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        Footer.Header.Content.Clear()
        Footer.Footer.Content.Clear()
        Footer.Footer.Content.AddRange(New String() {PoweredBy, PageField, OwnerField})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub PrintableComponentLink1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea

        Dim myTextBrick As DevExpress.XtraPrinting.TextBrick = Nothing
        Dim Headline As String = LR(148, -1) + " - " + LR(109, -1)
        ' Integer division centres the headline box: on an 800-unit page it starts at 240 and is
        ' 400 wide and 40 high.
        Dim HeaderRect As New RectangleF((e.Graph.ClientPageSize.Width) \ 4 + 40, 0, (e.Graph.ClientPageSize.Width) \ 2, 40)

        myTextBrick = e.Graph.DrawString(Headline, Color.Navy, HeaderRect, DevExpress.XtraPrinting.BorderSide.None)
        myTextBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        myTextBrick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

        Dim FirmaBrick As DevExpress.XtraPrinting.TextBrick
        ' The company name is drawn in a fixed 150 by 25 box at the top-left corner, left-aligned.
        FirmaBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        FirmaBrick.Font = New Font("Tahoma", 8.25, FontStyle.Regular)

        FirmaBrick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)

    End Sub


End Class
