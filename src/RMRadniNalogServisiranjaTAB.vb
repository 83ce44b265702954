' Builds a tabular report for one service work order. It fetches the order's rows from the cloud
' service, reshapes the warranty and name columns according to the two flags, and binds the table
' as "RNServisa". It then creates six header and detail labels in code, laid out left to right. A
' service error, a warning or a null result leaves the report without a data source.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Radni nalog servisiranja ID u obliku tabele (Report_RadniNaloziServisa, tabela RNServisa): sifra, naziv,
''' jedinica mjere, serijski broj, garancija i oznaka. Stranice se dodaju iza RMRadniNalogServisiranja.
''' </summary>
Public Class RMRadniNalogServisiranjaTAB

    Sub New(ByVal ID As Integer, Optional ByVal isPoGaranciji As Boolean = False, Optional ByVal isSaOpisom As Boolean = False)
        InitializeComponent()
        Dim CloudService As New CloudRMServisi2.CloudRMServisi2Client()
        Dim ErrorMessage As String = String.Empty
        CloudService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudService.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Dim tblRNServisa As DataTable
        Try
            ' ErrorMessage is filled by the service. The client is closed before the message is
            ' checked, so it is closed on the warning path too.
            tblRNServisa = CloudService.Report_RadniNaloziServisa(gFirmaGUID, ID, ErrorMessage)
            CloudService.Close()
            If Not String.IsNullOrEmpty(ErrorMessage) Then
                WarningMessage(ErrorMessage)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("RMRadniNalogServisiranjaTAB", ex.Message)
            Exit Sub
        End Try
        If tblRNServisa Is Nothing Then Exit Sub

        ' The copy is renamed and added to a new DataSet below, which works even if the returned
        ' table already belongs to a DataSet.
        tblRNServisa = tblRNServisa.Copy
        tblRNServisa.TableName = "RNServisa"
        For Each dr As DataRow In tblRNServisa.Rows
            ' The column checks keep a missing column from throwing. Without the warranty flag,
            ' every row's GARANCIJA is blanked.
            If Not isPoGaranciji AndAlso tblRNServisa.Columns.Contains("GARANCIJA") Then dr("GARANCIJA") = ""
            ' With the description flag, the extra description goes on a new line under the name:
            ' "Pump" and "seal replaced" print as two lines in one cell.
            If isSaOpisom AndAlso tblRNServisa.Columns.Contains("RMS_DODATNIOPIS") Then dr("ART_NAZIV") = dr("ART_NAZIV") & vbCrLf & NullToPrazno(dr("RMS_DODATNIOPIS"))
        Next
        ' Accepting the edits leaves the rows unmodified before they are bound.
        tblRNServisa.AcceptChanges()

        txtMojaFirma.Text = GetFirma().FirmaIme
        txtTitle.Text = LR(1423, -1)
        ' An empty table or a missing RMZ_DOK column leaves the subtitle as designed.
        If tblRNServisa.Rows.Count > 0 AndAlso tblRNServisa.Columns.Contains("RMZ_DOK") Then txtSubTitle.Text = NullToPrazno(tblRNServisa.Rows(0)("RMZ_DOK"))

        Dim ds As New DataSet
        ds.Tables.Add(tblRNServisa)
        Me.DataSource = ds
        Me.DataMember = "RNServisa"

        ' x is the running left edge of the next column.
        Dim x As Single = 0
        ' Each triple is column, header text and width. The widths add up to 727, and both bands
        ' use the same widths so the headers line up with the values.
        For Each p As Object() In {New Object() {"RMS_SIFRA", LR(181, -1), 110}, New Object() {"ART_NAZIV", LR(336, -1), 260}, New Object() {"ART_JM", LR(338, -1), 50},
                                   New Object() {"RMS_SERBR", LR(1273, -1), 120}, New Object() {"GARANCIJA", LR(1414, -1), 90}, New Object() {"OZNAKA", LR(526, -1), 97}}
            Dim sirina As Single = CSng(p(2))
            Dim naslov As New XRLabel With {.Text = CStr(p(1)), .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                            .Borders = DevExpress.XtraPrinting.BorderSide.All}
            PageHeader.Controls.AddRange(New XRControl() {naslov})
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                           .Borders = DevExpress.XtraPrinting.BorderSide.All}
            ' The path "RNServisa.<column>" must match the table name and DataMember set above.
            ' Renaming the table would break every binding.
            polje.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "RNServisa." & CStr(p(0)))})
            Detail.Controls.AddRange(New XRControl() {polje})
            ' For example, the third column starts at 110 + 260 = 370.
            x += sirina
        Next
    End Sub

End Class
