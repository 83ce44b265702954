' Creates automatic invoices for one grid object by calling the CloudReal web service with the
' focused row, a month and year, and a document date. On load the form sets its captions, fills
' the grid and preselects the previous month. The create button makes sure a date is set and then
' runs the service call. The form closes only on success; a returned message or an exception
' leaves it open.
Imports DevExpress.XtraEditors

Public Class RealAutoFaktureSELRENEX

    Private Sub RealAutoFaktureSELRENEX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGridObjekti()
        ' January rolls back to December of the prior year, e.g. January 2025 gives month 12 and
        ' year 2024.
        If Month(Now) = 1 Then
            seMjesec.EditValue = 12
            seGodina.EditValue = Year(Now) - 1
        Else
            seMjesec.EditValue = Month(Now) - 1
            seGodina.EditValue = Year(Now)
        End If
        deNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Private Sub Resursi()
        Text = LR(2699, -1)
        lblMjesec.Text = LR(813, -1)
        lblGodina.Text = LR(853, -1)
        lblNaDan.Text = LR(261, -1)
        btnKreiraj.Text = LR(508, 0)
        btnIzlaz.Text = LR(56, 1)
        col_ID.Caption = LR(369, -1)
        col_Naziv.Caption = LR(2693, -1)
        col_Konto.Caption = LR(1040, -1)
    End Sub

    Private Sub PopulateGridObjekti()
        GCObjekti.DataSource = classRealObjekti.PopulateGrid("").Tables(0)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        SetHourGlass(True)
        ' An empty date becomes today, so the CDate conversion in Kreiraj has a value to read.
        If deNaDan.Text = "" Then deNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)
        Kreiraj()
        SetHourGlass(False)
    End Sub

    Private Sub Kreiraj()
        Dim MS As String = "", Komitovano As Boolean = False
        Dim BLFirma As New CloudRealEstate.CloudRealClient

        Dim dt As New DataTable
        ' The default payment method table is sent to the service inside dataset "DS" under the
        ' table name "DT".
        dt = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.VeleprodajnoSkladiste)
        dt.TableName = "DT"

        Dim ds As New DataSet("DS")
        ds.Tables.Add(dt)

        Try
            BLFirma.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BLFirma.ClientCredentials.UserName.Password = gAutoLoginPassword
            BLFirma.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

            Dim OB_ID As String = CStr(GView.GetFocusedRowCellValue(col_ID))
            ' The Konto column of the focused row is passed as the warehouse number.
            Dim OB_Skladiste As Short = CShort(GView.GetFocusedRowCellValue(col_Konto))

            MS = BLFirma.AutoFakture_SELRENEX_Kreiraj(gFirmaGUID, OB_ID, OB_Skladiste, CDate(deNaDan.EditValue), CInt(seMjesec.EditValue), CInt(seGodina.EditValue), ds, gLanguage)

            BLFirma.Close()
            ' This is set only after Close succeeds, so Finally aborts the client whenever the
            ' call or Close threw.
            Komitovano = True

            ' A non-empty reply is a message for the user, and the form stays open.
            If MS <> "" Then
                WarningMessage(MS)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("RealAutoFaktureSELRENEX_Kreiraj", ex.ToString)
            Exit Sub
        Finally
            If Not Komitovano Then
                BLFirma.Abort()
            End If
        End Try

        ds.Dispose()
        Sviraj("IZLAZ")
        Close()
        MsgBox("Zavrseno Kreiranje")

    End Sub

End Class
