' Builds promotional price labels for one warehouse, either from a pricing policy ID or from a
' policy name. The article table is sent to a cloud service, which returns label report data.
' Price columns and caption texts are then adjusted, and the result is copied into the form's
' Izvjestaji1 dataset.
Imports System.ServiceModel

Public Class RMLabelePopust2x4

    Public Sub New(ByVal SkladID As Integer, ByVal PolitikaID_or_Naziv As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim oIzvjestaji1 As DataSet = New DataSet("Izvjestaji1")
        Dim oTmpIzvjestaji As DataSet = New DataSet("Izvjestaj")

        Dim oCloudService As CloudRMServisi2.CloudRMServisi2Client = New CloudRMServisi2.CloudRMServisi2Client()
        Dim vErrMsg As String = String.Empty

        oCloudService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oCloudService.ClientCredentials.UserName.Password = gAutoLoginPassword
        oCloudService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Dim tblAkcijskeLabele As DataTable = New DataTable("AkcijskeLabeleDT")
        Dim DatumOd As Date
        Dim DatumDo As Date

        ' A numeric string such as "125" is treated as a policy ID. Any other text is treated as a
        ' policy name.
        If IsNumeric(PolitikaID_or_Naziv) Then
            'ako je poslani parametar PolitikaID
            Dim CurrentPolRow As System.Data.DataRow = classPolitike.cachePolitike.Rows.Find(PolitikaID_or_Naziv)
            If CurrentPolRow IsNot Nothing Then
                ' Formatting as a short date and converting back drops the time of day, so only
                ' the date part remains.
                DatumOd = CDate(FormatDateTime(CDate(CurrentPolRow("POL_VRIJEDIOD")), DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(CDate(CurrentPolRow("POL_VRIJEDIDO")), DateFormat.ShortDate))
            End If

            tblAkcijskeLabele = classPolitike.DajArtikleZaOdlukuLINQ_PolID(CInt(PolitikaID_or_Naziv))
        Else
            'ako je poslani parametar naziv
            tblAkcijskeLabele = classPolitike.DajArtikleZaOdlukuLINQ_Naziv(PolitikaID_or_Naziv, DatumOd, DatumDo, CStr(SkladID))

        End If

        oTmpIzvjestaji.Tables.Add(tblAkcijskeLabele)

        Try

            ' The service reports errors through vErrMsg, passed by reference. The client is
            ' closed right after this single call.
            oIzvjestaji1 = oCloudService.PrintReports_LabeleAkcijske(gFirmaGUID, oTmpIzvjestaji, CShort(SkladID), vErrMsg)
            oCloudService.Close()

            If Not String.IsNullOrEmpty(vErrMsg) Then
                WarningMessage(vErrMsg)
                Exit Sub
            End If

            If oIzvjestaji1 IsNot Nothing AndAlso oIzvjestaji1.Tables.Count > 0 Then

                For i As Integer = 0 To oIzvjestaji1.Tables(0).Rows.Count - 1
                    ' This reuses OJ_NAZIV to hold the retail price (MPC) formatted to two
                    ' decimals, so 12.5 becomes "12.50". It must run before MPC is overwritten
                    ' with VPC on the next line.
                    oIzvjestaji1.Tables(0).Rows(i).Item("OJ_NAZIV") = FormatNumber(oIzvjestaji1.Tables(0).Rows(i).Item("MPC"), 2)
                    oIzvjestaji1.Tables(0).Rows(i).Item("MPC") = oIzvjestaji1.Tables(0).Rows(i).Item("VPC")

                    ' The captions are set inside the loop, so they change only when at least one
                    ' row came back.
                    lblPopust.Visible = True
                    lblPopust2.Visible = True
                    lblPopust.Text = "Cijena za gotovinsko plaćanje:"
                    lblPopust2.Text = "Popust za gotovinu se obračunava na kasi."

                    lblKM.Text = "Cijena (JM/" & GetFirma.DomVal & ")"
                Next

                Izvjestaji1.Tables.Clear()
                ' The table is copied because a DataTable can belong to only one DataSet.
                Izvjestaji1.Tables.Add(oIzvjestaji1.Tables("AkcijskeLabeleDT").Copy())

            End If

        Catch ex As Exception
            ' Abort is used instead of Close because the channel may be faulted.
            oCloudService.Abort()
            GlobalServiceMessage("RMLabelePopustReport", ex.Message)
            Exit Sub
        End Try

        If oIzvjestaji1 IsNot Nothing Then oIzvjestaji1.Dispose()
    End Sub

End Class
