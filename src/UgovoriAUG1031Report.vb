' Builds a printable form for the given contracts: the constructor fetches a dataset from the
' SolreRel service, fills header fields from the first row's DATUM and company data, then loads
' the first table into PlateDataSet1. Service messages and errors appear as warnings, not
' exceptions.
Imports DevExpress.XtraReports.UI
Imports LineWin.SolreRel

Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.ServiceModel

Public Class UgovoriAUG1031Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal NizUgovora As String, ByVal Tip As Byte)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Credentials and endpoint must be set before the first service call opens the channel.
        Dim bl As New LineWin.SolreRel.SolreRelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim poruka As String = String.Empty
        Try
            Dim dtSource As DataSet = bl.UgovoriOD_PrintObrazaca(gFirmaGUID, Tip, NizUgovora, poruka)
            If Not String.IsNullOrEmpty(poruka) Then WarningMessage(poruka)

            ' Only the first row's DATUM sets the period. An empty first table throws here and
            ' lands in the Catch below.
            If Not IsDBNull(dtSource.Tables(0).Rows(0).Item("DATUM")) Then
                FiksniResursi(Month(dtSource.Tables(0).Rows(0).Item("DATUM")), Year(dtSource.Tables(0).Rows(0).Item("DATUM")))
            End If

            PlateDataSet1.Tables.Clear()
            ' Copy is needed because a table owned by dtSource cannot join another DataSet.
            PlateDataSet1.Tables.Add(dtSource.Tables(0).Copy)

            dtSource.Dispose()

        Catch ex As Exception
            WarningMessage(ex.ToString)
        Finally
            ' Close on a faulted channel throws, so Abort handles that state.
            If bl.State = System.ServiceModel.CommunicationState.Faulted Then bl.Abort() Else bl.Close()
        End Try

        If gLanguage.ToLower = "hrvatski" Then
            Text22.Text = Text22.Text.Replace("isplatiocu", "isplatitelju")
            Text38.Text = Text38.Text.Replace("isplatioca", "isplatitelja")
            Text9.Text = Text9.Text.Replace("isplatioca", "isplatitelja")
            Text10.Text = Text10.Text.Replace("tačni", "točni")
        End If
    End Sub

    Private Sub FiksniResursi(ByVal Mjesec As Short, ByVal Godina As Short)
        txtFirma.Text = GetFirma.FirmaIme
        txtAdresa.Text = GetFirma.Adresa
        txtJIB.Text = GetFirma.JIB
        ' Month 3 becomes 03, month 11 stays 11, then a slash and the year.
        Dim periodPrijave As String = Mjesec
        If periodPrijave.Length = 1 Then periodPrijave = "0" & periodPrijave
        periodPrijave = periodPrijave & "/" & Godina
        txtPeriod.Text = periodPrijave
    End Sub
End Class
