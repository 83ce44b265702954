' Lets the user pick a date range, a price and an object row from a grid, then passes them to the
' CloudReal service operation RealUskladjivanjeTroskova. Load sets the captions, fills the grid
' and applies defaults. Clicking create reapplies the defaults, and only a nonzero price leads to
' the service call. The form closes only after the service returns an empty string.
Imports DevExpress.XtraEditors
Imports LineWin.CloudRealEstate
Public Class RealUskladjivanjeFrom
    Private Sub RealUskladjivanjeFrom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGridObjekti()
        Defaults()
        ButtonsEnabled()

    End Sub

    Private Sub Resursi()
        Me.Text = LR(2709, -1) 'Uskladjivanje troskova
        Me.lblOdDat.Text = LR(568, -1) 'od dat 
        Me.lblDoDat.Text = LR(569, -1) 'do datum
        Me.lblCijena.Text = LR(1998, -1) + " " + GetFirma().DomVal 'cijena
        Me.btnKreiraj.Text = LR(508, 0) 'kreiraj
        Me.btnIzlaz.Text = LR(56, 1) 'izlaz
        Me.col_ID.Caption = LR(369, -1) 'id
        Me.col_Naziv.Caption = LR(2693, -1) 'naziv
        Me.col_Konto.Caption = LR(1040, -1) 'konto

    End Sub
    Private Sub ButtonsEnabled()

    End Sub
    Private Sub Defaults()
        ' An empty start date becomes 1 January of the current year, and an empty end date becomes
        ' today.
        If deOdDat.Text = "" Then deOdDat.EditValue = FMDT(CDate("01-01-" & Year(Now())), DateFormat.ShortDate)
        If deDoDat.Text = "" Then deDoDat.EditValue = FMDT(Now(), DateFormat.ShortDate)
        ' A blank or non-numeric price is reset to zero, which btnKreiraj_Click treats as nothing
        ' to do.
        If ceCijena.Text = "" OrElse Not IsNumeric(ceCijena.Text) Then ceCijena.EditValue = FormatNumber(0, gZ)

    End Sub
    Private Sub PopulateGridObjekti()
        GCObjekti.DataSource = classRealObjekti.PopulateGrid("").Tables(0)

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        ' Defaults runs first so EditValue holds a number before it is compared with zero.
        Defaults()
        If Not ceCijena.EditValue = 0 Then
            SetHourGlass(True)
            Kreiraj()
            SetHourGlass(False)
        End If
    End Sub

    Private Sub Kreiraj()
        Dim ret As String = "", status As Boolean = False
        Dim client As New CloudRealClient()
        Dim dt As New DataTable
        ' The default payment method for the wholesale warehouse type is sent to the service with
        ' the request.
        dt = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.VeleprodajnoSkladiste)
        Try
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
            Dim g_Date As Date = CDate(deOdDat.EditValue)
            Dim d_Date As Date = CDate(deDoDat.EditValue)
            ' The object id and account come from the focused grid row, and a failed conversion
            ' lands in the Catch.
            Dim obj_id As String = CStr(GView.GetFocusedRowCellValue(col_ID))
            Dim cijena As Decimal = CDec(ceCijena.EditValue)
            Dim konto As Integer = CInt(GView.GetFocusedRowCellValue(col_Konto))
            ret = client.RealUskladjivanjeTroskova(gFirmaGUID, g_Date, d_Date, obj_id, cijena, CStr(konto), gLanguage, dt)
            client.Close()
            ' Status becomes True only after Close succeeds, so Finally aborts the client on any
            ' earlier failure.
            status = True
            ' A non-empty return is shown as a warning and leaves the form open.
            If ret <> "" Then
                WarningMessage(ret)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("RealUskladjivanjeFrom_Kreiraj", ex.ToString)
            Exit Sub
        Finally
            If status = False Then
                client.Abort()
            End If
        End Try

        dt.Dispose()
        Sviraj("IZLAZ")
        MsgBox("Zavrseno Kreiranje")
        Me.Close()

    End Sub

End Class
