' Builds the report by sending an encrypted contract list to the SolreRel service and copying the
' first returned table into the report's dataset; errors are shown as warnings and are never
' thrown.
Imports System.ServiceModel

Partial Public Class UgovorSpecifikacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal nizUgovora As String)
        InitializeComponent()

        Dim ws As New SolreRel.SolreRelClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is set at run time from the SolreRel service URI and replaces any
        ' configured address.
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim strMessage As String = String.Empty
        Dim ds As DataSet

        Dim nizUgovoraSecure As String = String.Empty
        nizUgovora = EncryptString(nizUgovora, nizUgovoraSecure)
        ' The value EncryptString leaves in nizUgovoraSecure is put in front of the encrypted
        ' string.
        nizUgovora = nizUgovoraSecure & nizUgovora

        Try
            ds = ws.UgovoriOD_Specifikacija(gFirmaGUID, nizUgovora, strMessage)
            If Not String.IsNullOrEmpty(strMessage) Then
                WarningMessage(strMessage)
            End If
            ' Only the first row's DATUM is read; an empty table throws here, and the Catch below
            ' reports it as a warning.
            If ds.Tables(0).Rows(0)("DATUM") IsNot Nothing AndAlso Not IsDBNull(ds.Tables(0).Rows(0)("DATUM")) Then
                FiksniResursi(CShort(Month(CDate(ds.Tables(0).Rows(0)("DATUM")))), CShort(Year(CDate(ds.Tables(0).Rows(0)("DATUM")))))
            End If
            PlateDataSet1.Tables.Clear()
            ' The table is copied because a DataTable can belong to only one DataSet.
            PlateDataSet1.Tables.Add(ds.Tables(0).Copy())
            ds.Dispose()
        Catch ex As Exception
            WarningMessage(ex.ToString)
        Finally
            ' A faulted channel is aborted because closing it would throw.
            If ws.State = System.ServiceModel.CommunicationState.Faulted Then ws.Abort() Else ws.Close()
        End Try
    End Sub
End Class
