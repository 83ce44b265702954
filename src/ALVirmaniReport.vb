Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa izabranih virmana (niz VI_VIRMANID odvojen zarezima) kroz CloudAlati Virmani_Print:
''' svaki virman na svojoj strani, polje ispod polja kako ih servis vrati.
''' </summary>
Public Class ALVirmaniReport

    Public Sub New(ByVal NizVirmana As String)
        Me.New(NizVirmana, True)
    End Sub

    ''' <summary>
    ''' SaNazivima False prints only the values, for a pre-printed form: no field names, no firm header.
    ''' </summary>
    Protected Sub New(ByVal NizVirmana As String, ByVal SaNazivima As Boolean)
        MyBase.New()
        InitializeComponent()
        ReportHeader.Visible = SaNazivima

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
            GlobalServiceMessage(Me.GetType.Name, ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        txtMojaFirma.Text = GetFirma.FirmaIme
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        Dim dt As DataTable = ds.Tables(0)
        ' One payment order per page: a caption and its bound value for every column.
        Dim y As Single = 0
        For Each c As DataColumn In dt.Columns
            If SaNazivima Then Detail.Controls.Add(New XRLabel With {.Text = c.ColumnName, .LocationFloat = New DevExpress.Utils.PointFloat(0, y), .SizeF = New SizeF(200, 20),
                                                  .Font = New Font("Tahoma", 8.0!, FontStyle.Bold)})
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
