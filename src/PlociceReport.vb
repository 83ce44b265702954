' Builds a tile report: the constructor calls the CloudGK service with the stored auto-login
' credentials, passing the firm GUID and an encrypted form of Par1. A service error is shown as a
' warning, and a thrown exception goes to GlobalServiceMessage. When isNapomene is set, the notes
' replace column F4 and the second label's caption changes to match. The first returned table
' becomes the report's data source.
Imports DevExpress.XtraReports.UI

Public Class PlociceReport
    Sub New(ByVal Par1 As String, Optional ByVal isNapomene As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim sError As String = String.Empty
        Dim pDataSet As New DataSet("DS_Reports1")
        Dim bLines As Integer = 0

        Dim pCloudKG As New CloudGK.CloudGKClient
        pCloudKG.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        pCloudKG.ClientCredentials.UserName.Password = gAutoLoginPassword
        pCloudKG.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim sSzSecur As String = String.Empty
        Dim sSzParEncrypt As String = String.Empty
        sSzSecur = String.Empty
        If String.IsNullOrWhiteSpace(Par1) = False Then
            ' A blank Par1 is sent as an empty string; otherwise whatever EncryptString leaves in
            ' sSzSecur is prefixed to the encrypted text.
            sSzParEncrypt = modPomocneFunkcije.EncryptString(Par1, sSzSecur)
            sSzParEncrypt = sSzSecur & sSzParEncrypt
        End If

        Try
            pDataSet = pCloudKG.StalnaPlocice(gFirmaGUID, sSzParEncrypt, sError)

            If String.IsNullOrWhiteSpace(sError) = False Then
                WarningMessage(sError)
            Else
                If isNapomene = True Then
                    For bLines = 0 To pDataSet.Tables(0).Rows.Count - 1
                        ' Overwriting F4 with NAPOMENA shows notes wherever F4 is bound, without a
                        ' separate layout.
                        pDataSet.Tables(0).Rows(bLines)("F4") = pDataSet.Tables(0).Rows(bLines)("NAPOMENA")
                    Next
                    pDataSet.AcceptChanges()
                End If

            End If
        Catch ex As Exception
            modPomocneFunkcije.GlobalServiceMessage("PlociceReport", ex.ToString)
        Finally
            pCloudKG.Close()
        End Try

        lblSifra.Text = LR(181, -1) & ":"
        lblObrJed.Text = LR(932, -1) & ":"
        If isNapomene = True Then
            lblObrJed.Text = LR(290, -1) & ":"
        End If

        ' If the call threw, pDataSet is still the empty set from construction, so no source is
        ' bound.
        If pDataSet.Tables.Count > 0 Then
            DataSource = pDataSet.Tables(0)
            DataMember = "DTFIELED5"
        End If

        pDataSet.Dispose()


    End Sub

End Class
