' Loads the norm-building form: on Load it sets captions, then fills the grids from the CloudBuild
' service. Each fetch creates its own client, authenticated with the auto-login credentials and
' pointed at the endpoint from Get_BL_Service_URI. The work-type grid GCVrste is filled first
' because PopulateGridNorme reads its focused row to choose which norms to fetch. Each fetch shows
' an hourglass and closes the client on success. On failure it aborts the client and leaves the
' grid as it was.
Imports LineWin.CloudBuild
Imports System.Net
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Write-only, so callers can hand in the delegate but cannot read it back; the value is kept
    ''' in _SetNormeCallBack.
    ''' </summary>
    Public WriteOnly Property SetNormeCallBack As SetNormeDelegat
        Set(value As SetNormeDelegat)
            _SetNormeCallBack = value
        End Set
    End Property

    Private Sub BuildNormeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' IsLoading stays True through every population step below and is cleared only after
        ' PopulateCijene returns.
        IsLoading = True
        LoadUserSettings()
        UserRights()
        PopulateComboOpcije()
        Resursi()
        ' Must run before PopulateGridNorme, which reads the focused row of GCVrste to decide what
        ' to load.
        PopulateGridVrsteRadova()
        PopulateGridNorme()
        PopulateGridRad()
        PopulateGridMaterijal()
        PopulateGridMasine()
        PopulateCijene()
        IsLoading = False

    End Sub

    ''' <summary>
    ''' Sets the window title to MyTitle and takes most captions from LR; the roman numerals,
    ''' "Total" and the NS labels are fixed text.
    ''' </summary>
    Private Sub Resursi()
        Text = MyTitle

        ' Pressing Escape on the form clicks btnIzlaz.
        Me.CancelButton = Me.btnIzlaz
        col_VrstaRadaID.Caption = " "
        col_Naziv.Caption = LR(1364, -1)
        col_NormaID.Caption = LR(1365, -1)
        col_Opis.Caption = LR(337, -1)
        col_JM.Caption = LR(338, -1)
        col_RBr.Caption = LR(481, -1)
        col_OpisRad.Caption = LR(337, -1)
        col_NS2.Caption = "II"
        col_NS3.Caption = "III"
        col_NS4.Caption = "IV"
        col_NS5.Caption = "V"
        col_NS6.Caption = "VI"
        col_NS7.Caption = "VII"
        col_NS8.Caption = "VIII"
        col_NST.Caption = "Total"
        col_MaterijalID.Caption = LR(1382, -1)
        col_NazivMat.Caption = LR(336, -1)
        col_JMMat.Caption = LR(338, -1)
        col_Normativ.Caption = LR(1365, -1)
        col_MasinaID.Caption = LR(1852, -1)
        col_NazivMas.Caption = LR(336, -1)
        col_JMMas.Caption = LR(338, -1)
        col_NormativMas.Caption = LR(1365, -1)

        btnIzlaz.Text = LR(56, 1)
        btnNewNorma.Text = LR(157, 0)
        btnModifyNorma.Text = LR(158, 0)
        btnNewRad.Text = LR(157, 0)
        btnModifyRad.Text = LR(158, 0)
        btnNewMaterijal.Text = LR(157, 0)
        btnModifyMat.Text = LR(158, 0)
        btnNewMas.Text = LR(157, 0)
        btnModifyMas.Text = LR(158, 0)


        PNLNorma.Text = LR(1365, -1)
        lblNormaSifra.Text = LR(1365, -1)
        lblNormaOpis.Text = LR(337, -1)
        lblNormaJM.Text = LR(338, -1)
        btnSaveNorma.Text = LR(162, -1)
        btnCancelNorma.Text = LR(15, -1)

        PNLRad.Text = LR(1374, -1)
        lblRBr.Text = LR(481, -1)
        lblOpisRad.Text = LR(337, -1)
        lblNS2.Text = "NS 2:"
        lblNS3.Text = "NS 3:"
        lblNS4.Text = "NS 4:"
        lblNS5.Text = "NS 5:"
        lblNS6.Text = "NS 6:"
        lblNS7.Text = "NS 7:"
        lblNS8.Text = "NS 8:"
        lblNST.Text = LR(557, -1)
        btnSaveRad.Text = LR(162, -1)
        btnCancelRad.Text = LR(15, -1)

        PNLMat.Text = LR(1382, -1)
        lblMat.Text = LR(1383, -1)
        lblNormativ.Text = LR(1365, -1)
        btnSaveMat.Text = LR(162, -1)
        btnCancelMat.Text = LR(15, -1)


        PNLMas.Text = LR(1852, -1)
        lblMas.Text = LR(1852, -1)
        lblNormativMas.Text = LR(1365, -1)
        btnSaveMas.Text = LR(162, -1)
        btnCancelMas.Text = LR(15, -1)

    End Sub

    Private Sub UserRights()

        Dim uNorme As Boolean
        uNorme = (GetUser.UserRights(gFirmaGUID).mnuBuild = 1) Or (gOnlineOffLine = OnlineOffLine.OffLine)

    End Sub

    Private Sub PopulateGridVrsteRadova()

        SetHourGlass(True)

        Dim ds As New DataSet
        Dim client As New CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim ErrString As String = String.Empty

        Try
            ' A non-empty ErrString from the service only raises a warning; the returned DataSet
            ' is still bound to the grid below.
            ds = client.Norme_PopulateGridVrsteRadova(gFirmaGUID, LR(1959, -1), ErrString)
            client.Close()

            If Not String.IsNullOrWhiteSpace(ErrString) Then
                WarningMessage(ErrString)
            End If

        Catch ex As WebException
            ' Abort is used instead of Close because the channel may be faulted; the hourglass is
            ' reset here since Exit Sub skips the end of the method.
            client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("BuildNormeForm-PopulateGridVrsteRadova", ex.ToString)
            Exit Sub
        Catch ex As Exception
            client.Abort()
            SetHourGlass(False)
            ' ErrString is put in front so that any service message it already holds is shown
            ' together with the exception.
            WarningMessage(ErrString & " " & ex.ToString)
            Exit Sub
        End Try
        Me.GCVrste.DataSource = ds.Tables(0)
        ds.Dispose()
        SetHourGlass(False)
    End Sub

    Private Sub PopulateGridNorme()
        Dim gv As ColumnView
        gv = Me.GCVrste.FocusedView
        ' The focused work type selects the norms; with no focused row or an empty ID, the norm
        ' grid is emptied and the title loses its count.
        Dim VrstaRadaID As String = gv.GetRowCellValue(gv.FocusedRowHandle, col_VrstaRadaID)
        VrstaRadaID = NullToPrazno(VrstaRadaID)
        If VrstaRadaID = "" Then
            Me.GCNorme.DataSource = Nothing
            Me.Text = MyTitle
            Exit Sub
        End If

        SetHourGlass(True)

        Dim ds As New DataSet
        Dim client As New CloudBuildClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim ErrString As String = String.Empty
        Dim Response() As Byte

        Try
            ' The norms come back as a byte array, which UnZip_MS_HDD turns into a DataSet after
            ' the call.
            Response = client.Norme_PopulateGridNorme_Byte(gFirmaGUID, VrstaRadaID, ErrString)
            client.Close()

            If Not String.IsNullOrWhiteSpace(ErrString) Then
                WarningMessage(ErrString)
            End If

        Catch ex As WebException
            client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("classBuildPonude-PopulateGridNorme", ex.ToString)
            Exit Sub
        Catch ex As Exception
            client.Abort()
            SetHourGlass(False)
            WarningMessage(ErrString & " " & ex.ToString)
            Exit Sub
        End Try

        ds = UnZip_MS_HDD(New IO.MemoryStream(Response))
        Me.GCNorme.DataSource = ds.Tables(0)
        ' The title shows the row count; for example, 12 norms give MyTitle followed by " (12)".
        Me.Text = MyTitle & " (" & ds.Tables(0).Rows.Count & ")"

        ds.Dispose()
        SetHourGlass(False)
    End Sub

End Class
