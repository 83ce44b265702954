Public Class SefSingleReport

    Sub New(ByVal ID As Integer)

        InitializeComponent()

        ' This call comes after InitializeComponent because it fills HotelReportsDS1, which the
        ' designer code sets up.
        DataBase(ID)

    End Sub

    Private Sub SefSingleReport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' The footer uses Now(), so the printed time is the time this event fires, not the time
        ' the report was built.
        Resursi()
    End Sub

    Private Sub DataBase(ByVal ID As Integer)
        Dim ds As New DataSet
        Dim bl As New LineWin.CloudHotel.CloudHotelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim sMessage As String = ""
        Try
            ds = bl.Safe_Print(gFirmaGUID, ID)
            bl.Close()
            If sMessage <> "" Then
                WarningMessage("sMessage:" & sMessage)
                Exit Sub
            End If
        Catch exw As System.Net.WebException
            GlobalServiceMessage("exw:RatesForm-PopulateGridRates", exw.ToString)
            ' Abort is used instead of Close because a failed channel can throw again when closed.
            bl.Abort()
            Exit Sub
        Catch ex As Exception
            WarningMessage("ex:" & ex.ToString)
            bl.Abort()
            Exit Sub
        End Try

        ' Clear is reached only after a successful call, since every failure path exits the method
        ' above.
        HotelReportsDS1.Tables.Clear()
        ' The designer bindings and DataMember all use the table name "SefSingle", so the first
        ' returned table must carry it or no field is shown. The service must return at least one
        ' table.
        ds.Tables(0).TableName = "SefSingle"
        ' A copy is added because a DataTable can belong to only one DataSet.
        HotelReportsDS1.Tables.Add(ds.Tables(0).Copy)

        ds.Dispose()
    End Sub

    Private Sub Resursi()
        txtFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = LR(2014, -1)

        txtPrimljeno.Text = LR(209, -1)
        txtVraceno.Text = LR(56, -1)

        txtDatumIn.Text = LR(261, -1)
        txtUserIn.Text = LR(256, -1)
        txtOpisIn.Text = LR(337, -1)

        txtDatumOut.Text = LR(261, -1)
        txtUserOut.Text = LR(256, -1)
        txtOpisOut.Text = LR(337, -1)

        ' The four signature captions all follow this pattern, changing only the second key (256
        ' or 203) and the last key (209 or 56).
        txtPotpisUserIn.Text = "(" & LR(864, -1) & " " & LR(256, -1) & " - " & LR(209, -1) & ")"
        txtPotpisUserOut.Text = "(" & LR(864, -1) & " " & LR(256, -1) & " - " & LR(56, -1) & ")"

        txtPotpisGostIn.Text = "(" & LR(864, -1) & " " & LR(203, -1) & " - " & LR(209, -1) & ")"
        txtPotpisGostOut.Text = "(" & LR(864, -1) & " " & LR(203, -1) & " - " & LR(56, -1) & ")"

        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
