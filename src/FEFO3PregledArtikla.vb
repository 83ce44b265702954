''' <summary>
''' Lets the user browse stock rows for one item in one warehouse and hand a chosen item code back
''' to the caller through a callback. The caller sets the callback, code, warehouse and quantity
''' fields before showing the form, since Load reads them at once. Load sets the captions and item
''' label, then asks the CloudRMServisi3 service for the item's stock and binds the first returned
''' table to the grid. Save passes the focused row's code to the callback, Exit passes an empty
''' code, and both then close the form.
''' </summary>
Public Class FEFO3PregledArtikla

    Friend myCallBack As Fefo3SaveDelegat = Nothing
    Friend mySifra As String = ""
    Friend mySklad As Integer = 0
    Friend myKol As Decimal = 0

    Private Sub FEFO3PregledArtikla_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGrid()
    End Sub

    Private Sub Resursi()
        Me.Text = "Pregled Artikla"
        btnIzlaz.Text = LR(15, -1)
        btnSnimi.Text = LR(162, -1)

        colART_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(1073, -1)
        colROK.Caption = LR(1663, -1)
        colSTANJE.Caption = LR(921, -1)
        lblSifra.Text = ""

        Dim classArt As New classArtikal(mySifra)
        If classArt IsNot Nothing Then
            lblSifra.Text = classArt.Sifra & " " & classArt.Naziv & " " & classArt.JM & "    Kol: " & FormatNumber(myKol, gK)
        End If
        classArt.Dispose()
    End Sub
    Private Sub PopulateGrid()
        Dim bs As New CloudRMServisi3.CloudRMServisi3Client
        bs.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bs.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint is resolved at run time by service name, and credentials come from the
        ' global auto-login settings.
        bs.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim myDS As New DataSet("DS")
        ' CloseOK becomes True only after Close succeeds, so the Finally block aborts the channel
        ' on any exception.
        Dim CloseOK As Boolean = False
        Dim sMessage As String = ""

        Try
            myDS = bs.FEFO3_StanjeArtikla(gFirmaGUID, mySifra, mySklad, sMessage)
            bs.Close()
            CloseOK = True
            ' A non-empty service message leaves the grid unbound and returns early.
            If sMessage <> "" Then
                WarningMessage("sMessage:" & sMessage)
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage("ex:" & ex.Message)
            Exit Sub
        Finally
            If CloseOK = False Then
                bs.Abort()
            End If
        End Try

        GControl.DataSource = myDS.Tables(0)
        myDS.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' An empty code tells the caller that nothing was chosen.
        If myCallBack IsNot Nothing Then myCallBack.Invoke("", "", "", True)
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Call Snimi()
    End Sub

    Private Sub Snimi()
        Dim Sifra As String = CStr(GView.GetFocusedRowCellValue(colART_SIFRA))

        ' The callback gets the code read from the focused grid row, with empty strings in the
        ' middle two arguments.
        If myCallBack IsNot Nothing Then myCallBack.Invoke(Sifra, "", "", True)
        Me.Close()
    End Sub
End Class
