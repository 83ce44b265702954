Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa izabranih virmana (niz VI_VIRMANID odvojen zarezima) kroz CloudAlati Virmani_Print na
''' prazan (predstampani) obrazac: svaki virman na svojoj strani, samo vrijednosti polja, bez
''' naziva polja i zaglavlja firme.
''' </summary>
Public Class ALVirmaniReportBlank

    Public Sub New(ByVal NizVirmana As String)
        MyBase.New()
        InitializeComponent()

        Dim ds As DataSet = Nothing
        Dim sMessage As String = String.Empty
        SetHourGlass(True)
        Dim Proxy As New CloudAlati.CloudAlatiClient()
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            ds = Proxy.Virmani_Print(gFirmaGUID, NizVirmana, sMessage)
            Proxy.Close()
        Catch ex As Exception
            GlobalServiceMessage("ALVirmaniReportBlank", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        Dim dt As DataTable = ds.Tables(0)
        ' One payment order per page: only the bound value of every column, for a pre-printed form.
        Dim y As Single = 0
        For Each c As DataColumn In dt.Columns
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(210, y), .SizeF = New SizeF(440, 20), .Font = New Font("Tahoma", 9.0!)}
            If c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double) Then
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName, "{0:n2}"))
            ElseIf c.DataType Is GetType(Date) Then
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName, "{0:dd.MM.yyyy}"))
            Else
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName))
            End If
            Detail.Controls.Add(polje)
            y += 22
        Next
        Detail.HeightF = y
        Detail.PageBreak = PageBreak.AfterBandExceptLastEntry
        Me.DataSource = dt
    End Sub

End Class
