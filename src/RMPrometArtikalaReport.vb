' Builds an article turnover report. The constructor fetches a dataset from the cloud report
' service and copies its "RobnoTablica" table into the report's own dataset. It then fills
' captions, the footer via FixedResursi, and the number formats. If the service returns a message
' or throws, the constructor stops before binding any data.
Imports DevExpress.XtraTab
Imports System.Data
Public Class RMPrometArtikalaReport
    Sub New(ByVal Skladiste As Short, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal SaDnevnomObradom As Boolean, ByVal SamoSaKase As Short, ByVal samoFiskalizirani As Short, Optional ByVal myVrsta As Short = 0, Optional ByVal VrstaJM As Short = 0)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ds As New DataSet("RMIzvjestaji1")
        Dim myServiceClient As New CloudRMServisi.CloudRMServisiClient
        Dim myMessage As String = ""
        myServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        myServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Try
            ' myVrsta is not sent to the service and only changes the title below. A non-empty
            ' myMessage ends the constructor after the channel is closed.
            ds = myServiceClient.Report_PrometArtikala(gFirmaGUID, Skladiste, odDatuma, doDatuma, SaDnevnomObradom, SamoSaKase, samoFiskalizirani, VrstaJM, myMessage)
            myServiceClient.Close()
            If myMessage <> "" Then
                MsgBox(myMessage)
                Exit Sub
            End If
        Catch e As Exception
            ' A faulted WCF channel cannot be closed gracefully, so it is aborted instead.
            myServiceClient.Abort()
            GlobalServiceMessage("RMPrometArtikalaReport", e.ToString)
            Exit Sub
        End Try

        Me.RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so a copy is added before ds is disposed.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()
        If SamoSaKase < 0 Then GHKasa.Visible = False
        FixedResursi()
        txtTitle.Text = LR(2832, -1)
        txtSubTitle2.Text = LR(608, -1) & " " & odDatuma & " " & LR(609, -1) & " " & doDatuma
        lblSifra.Text = LR(181, -1)
        lblNaziv.Text = LR(1118, -1)
        lblIzlaz.Text = LR(929, -1)
        lblVPC.Text = LR(1215, -1)
        lblMPC.Text = LR(1216, -1)
        lblPopust.Text = LR(1077, -1)
        lblMPV.Text = LR(1210, -1)
        lblValuta.Text = GetFirma.DomVal
        lblUkupno.Text = LR(557, -1)

        ' Decimal places come from gK for fldIzlaz and from gZ for the other two fields. For
        ' example, gZ = 2 gives "{0:n2}".
        Me.fldIzlaz.DataBindings(0).FormatString = "{0:n" & CInt(gK) & "}"
        Me.fldPopust.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
        Me.fldVPC.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
        If myVrsta = 2 Then
            txtTitle.Text = LR(604, -1)
            Me.lblSkladiste.Text = "Promet Usluga"
        Else
            ' If no row has this key, Find returns Nothing and the indexer throws.
            Me.lblSkladiste.Text = classSklad.cacheSklad.Rows.Find(Skladiste)("SKL_NAZIV")
        End If
    End Sub
    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' When DatumNaDokumentima is set, the current date and time follow the user's first name
        ' and surname initial.
        If GetFirma.DatumNaDokumentima Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
