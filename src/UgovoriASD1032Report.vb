' Fills a printable report from one service call. The constructor sends the firm GUID, Tip and
' NizUgovora to the SolreRel service, shows any returned message as a warning, and loads the first
' returned table into PlateDataSet1. A non-null DATUM in that table's first row fills the header
' through FiksniResursi. For Croatian, label wording is adjusted afterwards.
Imports System
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class  UgovoriASD1032Report

    Public Sub New(NizUgovora As String, Tip As Byte)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim proxy As New LineWin.SolreRel.SolreRelClient

        proxy.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("SolreRel"))

        Dim poruka As String = String.Empty

        Try

            Dim Ds As DataSet = proxy.UgovoriOD_PrintObrazaca(modConstants.gFirmaGUID, Tip, NizUgovora, poruka)

            If Not String.IsNullOrEmpty(poruka) Then
                LineWin.modPomocneFunkcije.WarningMessage(poruka)
            End If
            ' If the first table is empty, Rows(0) throws; the Catch shows the error and
            ' PlateDataSet1 keeps its existing tables.
            If Not IsDBNull(Ds.Tables(0).Rows(0).Item("DATUM")) Then
                FiksniResursi(Month(Ds.Tables(0).Rows(0).Item("DATUM")), Year(Ds.Tables(0).Rows(0).Item("DATUM")))
            End If

            PlateDataSet1.Tables.Clear()
            ' The table is copied so it outlives the disposed Ds.
            PlateDataSet1.Tables.Add(Ds.Tables(0).Copy)
            Ds.Dispose()

        Catch ex As Exception
            LineWin.modPomocneFunkcije.WarningMessage(ex.ToString)
        Finally
            ' Calling Close on a faulted channel throws, so a faulted proxy is aborted instead.
            If proxy.State = System.ServiceModel.CommunicationState.Faulted Then proxy.Abort() Else proxy.Close()
        End Try

        If gLanguage.ToLower = "hrvatski" Then
            Text22.Text = Text22.Text.Replace("isplatiocu", "isplatitelju")
            Text38.Text = Text38.Text.Replace("isplatioca", "isplatitelja")
            Text9.Text = Text9.Text.Replace("isplatioca", "isplatitelja")
            Text10.Text = Text10.Text.Replace("tačni", "točni")
        End If

    End Sub

    Private Sub FiksniResursi(Mjesec As Short, Godina As Short)

        txtFirma.Text = GetFirma.FirmaIme
        txtAdresa.Text = GetFirma.Adresa
        txtJIB.Text = GetFirma.JIB
        ' The month is zero-padded, so month 3 gives "03/" followed by the year.
        Dim oz As String = Mjesec
        If oz.Length = 1 Then
            oz = "0" & oz
        End If
        oz += "/" & Godina
        txtPeriod.Text = oz

    End Sub
     
End Class
