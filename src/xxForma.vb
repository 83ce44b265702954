' Form of test buttons that move invoice data between local files and remote WCF services. One
' handler loads an XML file into sourceDS and shows the table at index iTbl in the GCC grid. A
' second handler serializes that same DataSet and uploads it, so the load must run first. Another
' handler builds a two-table sample DataSet and writes it with its schema to disk, and the rest
' call template and incoming-invoice operations. The generated clients take their credentials and
' endpoint from globals, while BtnFibulaService builds its own channel from the ICloudWMS contract
' declared at the end.
Imports System.ServiceModel
Imports System.IO
Public Class xxForma
    Dim dtTLV As New DataTable
    Dim dvTLV As DataView
    ''' <summary>
    ''' Holds the DataSet read by btnMalImport_Click. btnMALPripremaFajla_Click uploads whatever it
    ''' contains, and each import replaces it with a fresh DataSet.
    ''' </summary>
    Friend sourceDS As DataSet
    Dim isLoading As Boolean
    ''' <summary>
    ''' Index of the table shown and inspected after import. 1 means the second table, so the
    ''' imported file must yield at least two tables or Tables(iTbl) throws.
    ''' </summary>
    Dim iTbl As Integer = 1

    Private Sub xxForma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        isLoading = True
        isLoading = False
    End Sub

    Private Sub PopulateTLV()

    End Sub

    Private Sub PopulateGrid(ByVal Tip As Int16, ByVal puniNaziv As String)

    End Sub

    Private Sub btnMalImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMalImport.Click
        sourceDS = New DataSet()
        ' Auto mode uses an inline schema when the file has one, as files written by
        ' SimpleButton1_Click do, and otherwise infers the tables from the elements with string
        ' columns.
        sourceDS.ReadXml("e:\temp\aNarudzba.xml", XmlReadMode.Auto)
        GCC.DataSource = sourceDS.Tables(iTbl)

        Label1.Text = sourceDS.Tables(0).Rows.Count

        ' Only the first row's RMS_IZLAZ value is checked. An empty table throws on Rows(0), and a
        ' missing column makes Item throw an ArgumentException.
        If IsNumeric(sourceDS.Tables(iTbl).Rows(0).Item("RMS_IZLAZ")) Then
            ' CDec runs only after IsNumeric passes, so text such as "abc" goes to the Else branch
            ' instead of raising a cast error.
            Label1.Text = "jeste:" & FMDec(CDec(sourceDS.Tables(iTbl).Rows(0).Item("RMS_IZLAZ")), 3)
        Else
            Label1.Text = "Nije: " & sourceDS.Tables(iTbl).Rows(0).Item("RMS_IZLAZ")
        End If
    End Sub

    ''' <summary>
    ''' sourceDS is Nothing until btnMalImport has loaded a file, and until then this does nothing.
    ''' WriteXml runs outside the Try, so any exception there is not caught.
    ''' </summary>
    Private Sub btnMALPripremaFajla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMALPripremaFajla.Click
        If sourceDS Is Nothing Then Return
        Dim DS5 As New CloudRMServisi5.CloudRMServisi5Client

        DS5.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        DS5.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and address have to be set before the first call, because the client opens
        ' its channel on first use and cannot change them afterwards.
        DS5.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Dim DS As String = ""
        Dim DataStream As Byte()
        Dim dsStream As New MemoryStream()
        ' IgnoreSchema sends only the row data, so the service receives element text without
        ' column types.
        sourceDS.WriteXml(dsStream, XmlWriteMode.IgnoreSchema)
        dsStream.Position = 0
        DataStream = dsStream.ToArray()

        Try
            ' DS is passed for the service to fill with a message. An empty or Nothing result is
            ' treated as success and shows nothing.
            DS5.Faktura_UF_Elsavan(gFirmaGUID, DataStream, DS)
            DS5.Close()
            If Not String.IsNullOrEmpty(DS) Then WarningMessage(DS)
        Catch ex As Exception
            ' Abort is used instead of Close because closing a faulted channel raises another
            ' exception.
            DS5.Abort()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' The names given to the DataSet and its tables become the XML root and row element names
        ' in the written file.
        Dim dsXML As New DataSet("Fakture")
        Dim dtZaglavlja As New DataTable("Zaglavlja")
        Dim dtStavke As New DataTable("Stavke")

        dtZaglavlja.Columns.Add("zagid", GetType(Integer))
        dtZaglavlja.Columns.Add("skladiste", GetType(Int16))
        dtZaglavlja.Columns.Add("datumdokumenta", GetType(Date))
        dtZaglavlja.Columns.Add("brojdokumenta", GetType(String))
        dtZaglavlja.Columns.Add("obracunskajedinica", GetType(String))
        dtZaglavlja.Columns.Add("vrstadokumenta", GetType(Int16))
        dtZaglavlja.Columns.Add("podvd", GetType(String))
        dtZaglavlja.Columns.Add("napomena", GetType(String))
        dtZaglavlja.Columns.Add("kupac", GetType(String))
        dtZaglavlja.Columns.Add("primalac", GetType(String))
        dtZaglavlja.Columns.Add("dpo", GetType(Date))
        dtZaglavlja.Columns.Add("bf", GetType(String))
        dtZaglavlja.Columns.Add("rf", GetType(String))
        dtZaglavlja.Columns.Add("nacinplacanja", GetType(Int16))
        dtZaglavlja.Columns.Add("uplata", GetType(Decimal))
        dtZaglavlja.Columns.Add("oznaka", GetType(String))


        dtStavke.Columns.Add("staid", GetType(Integer))
        ' zagid links each Stavke row to the Zaglavlja row with the same zagid. No DataRelation is
        ' added, so the link rests only on matching values.
        dtStavke.Columns.Add("zagid", GetType(Integer))
        dtStavke.Columns.Add("sifra", GetType(String))
        dtStavke.Columns.Add("izlaz", GetType(Decimal))
        dtStavke.Columns.Add("vpc", GetType(Decimal))
        dtStavke.Columns.Add("mpc", GetType(Decimal))
        dtStavke.Columns.Add("tarifa", GetType(String))
        dtStavke.Columns.Add("popustpos", GetType(Decimal))
        dtStavke.Columns.Add("dodatniopis", GetType(String))

        Dim drZaglavlja As DataRow

        drZaglavlja = dtZaglavlja.NewRow()
        drZaglavlja("zagid") = 1
        drZaglavlja("skladiste") = 1
        ' FormatDateTime gives a date-only string, which the Date column converts back, so the
        ' stored value has no time part. This relies on the current culture parsing its own short
        ' date format.
        drZaglavlja("datumdokumenta") = FormatDateTime(Now, DateFormat.ShortDate)
        drZaglavlja("brojdokumenta") = "01245/15"
        drZaglavlja("obracunskajedinica") = "00"
        drZaglavlja("vrstadokumenta") = 22
        drZaglavlja("podvd") = "0"
        drZaglavlja("napomena") = "Ovo je napomena na fakturi"
        drZaglavlja("kupac") = "SifraKupca"
        drZaglavlja("primalac") = "PrimalacSif"
        ' The dpo date is 15 days after today, so a document on day 1 gets day 16.
        drZaglavlja("dpo") = FormatDateTime(DateAdd(DateInterval.Day, 15, Now), DateFormat.ShortDate)
        drZaglavlja("bf") = "1507"
        drZaglavlja("rf") = ""
        drZaglavlja("nacinplacanja") = 1
        drZaglavlja("uplata") = 50.5D
        drZaglavlja("oznaka") = "FR"

        dtZaglavlja.Rows.Add(drZaglavlja)

        Dim drStavke As DataRow

        drStavke = dtStavke.NewRow()
        drStavke("staid") = 1
        drStavke("zagid") = 1
        drStavke("sifra") = "U93243"
        drStavke("izlaz") = 1.5D
        drStavke("vpc") = 10D
        drStavke("mpc") = 11.7D
        drStavke("tarifa") = "E"
        drStavke("popustpos") = 3D
        drStavke("dodatniopis") = "Ovo je stavka sa 3% popusta"

        dtStavke.Rows.Add(drStavke)

        drStavke = dtStavke.NewRow()
        drStavke("staid") = 2
        drStavke("zagid") = 1
        drStavke("sifra") = "F400"
        drStavke("izlaz") = 5D
        drStavke("vpc") = 14D
        drStavke("mpc") = 14D
        drStavke("tarifa") = "K"
        drStavke("popustpos") = 0D
        drStavke("dodatniopis") = "Ovo je stavka bez poreza po K stopi"

        dtStavke.Rows.Add(drStavke)

        ' The second document mirrors the first with podvd "1", rf "4" and uplata -50.5. Its items
        ' have negated quantities; for example, izlaz 1.5 for U93243 becomes -1.5.
        drZaglavlja = dtZaglavlja.NewRow()
        drZaglavlja("zagid") = 2
        drZaglavlja("skladiste") = 1
        drZaglavlja("datumdokumenta") = FormatDateTime(Now, DateFormat.ShortDate)
        drZaglavlja("brojdokumenta") = "01246/15"
        drZaglavlja("obracunskajedinica") = "00"
        drZaglavlja("vrstadokumenta") = 22
        drZaglavlja("podvd") = "1"
        drZaglavlja("napomena") = "Ovo je napomena na reklamiranoj fakturi"
        drZaglavlja("kupac") = "SifraKupca"
        drZaglavlja("primalac") = "PrimalacSif"
        drZaglavlja("dpo") = FormatDateTime(DateAdd(DateInterval.Day, 15, Now), DateFormat.ShortDate)
        drZaglavlja("bf") = "1507"
        drZaglavlja("rf") = "4"
        drZaglavlja("nacinplacanja") = 1
        drZaglavlja("uplata") = -50.5D
        drZaglavlja("oznaka") = "RR"

        dtZaglavlja.Rows.Add(drZaglavlja)

        drStavke = dtStavke.NewRow()
        drStavke("staid") = 3
        drStavke("zagid") = 2
        drStavke("sifra") = "U93243"
        drStavke("izlaz") = -1.5D
        drStavke("vpc") = 10D
        drStavke("mpc") = 11.7D
        drStavke("tarifa") = "E"
        drStavke("popustpos") = 3D
        drStavke("dodatniopis") = "Ovo je stavka sa 3% popusta-reklamirana kolicina"

        dtStavke.Rows.Add(drStavke)

        drStavke = dtStavke.NewRow()
        drStavke("staid") = 4
        drStavke("zagid") = 2
        drStavke("sifra") = "F400"
        drStavke("izlaz") = -5D
        drStavke("vpc") = 14D
        drStavke("mpc") = 14D
        drStavke("tarifa") = "K"
        drStavke("popustpos") = 0D
        drStavke("dodatniopis") = "Ovo je stavka bez poreza po K stopi-reklamirana kol."

        dtStavke.Rows.Add(drStavke)

        ' Tables are added in this order, so Zaglavlja is index 0 and Stavke is index 1 when the
        ' file is read back. With iTbl = 1, importing this file would show Stavke.
        dsXML.Tables.Add(dtZaglavlja)
        dsXML.Tables.Add(dtStavke)

        ' WriteSchema embeds the column types, so a later ReadXml in Auto mode restores Integer,
        ' Decimal and Date columns rather than strings.
        dsXML.WriteXml("E:\Temp\PrimjerImportaFakture.xml", XmlWriteMode.WriteSchema)
        MsgBox("GOTOVO")
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim DS5 As New CloudRMServisi5.CloudRMServisi5Client
        DS5.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        DS5.ClientCredentials.UserName.Password = gAutoLoginPassword
        DS5.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Dim dsFaktureIncoming As New DataSet("etoo")
        Try
            ' The returned DataSet replaces the empty one created above, and only its first
            ' table's row count is shown. A result with no tables throws inside the Try and is
            ' reported in the Catch.
            dsFaktureIncoming = DS5.Primaoci_UF_Elsavan(gFirmaGUID)
            DS5.Close()

            MsgBox(dsFaktureIncoming.Tables(0).Rows.Count)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim TS As New CloudTemplates.CloudTemplatesClient
        TS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        TS.ClientCredentials.UserName.Password = gAutoLoginPassword
        TS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudTemplates"))

        ' ReadAllBytes runs outside the Try, so a missing file raises before any service call is
        ' made.
        Dim fajlbytes As Byte() = File.ReadAllBytes("E:\TEMP\JedanMailMerge.rtf")
        Dim iTemplate As Integer = 0
        Try
            iTemplate = TS.SnimiTemplate(gFirmaGUID, -1, 1, "Template Ugovora", fajlbytes)
            TS.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' iTemplate stays 0 when the call throws, so 0 in the message means no value came back.
        MsgBox(CStr(iTemplate))

    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim TS As New CloudTemplates.CloudTemplatesClient
        TS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        TS.ClientCredentials.UserName.Password = gAutoLoginPassword
        TS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudTemplates"))

        Dim dtSpisak As New DataTable("Spisak")

        Dim Greska As String = ""
        Try
            ' The service result replaces the DataTable created above, and Greska is passed for
            ' the service to fill.
            dtSpisak = TS.DajTemplateJedneVrste(gFirmaGUID, 1, Greska)
            TS.Close()

            ' Binding to DefaultView feeds the grid through a DataView, replacing whatever the
            ' import put there.
            GCC.DataSource = dtSpisak.DefaultView

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub BtnFibulaService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFibulaService.Click
        ' The factory is declared outside the Try so the Catch can abort one that was created
        ' before the failure.
        Dim myChannelFactory As ChannelFactory(Of ICloudWMS) = Nothing
        Dim fibuladata As Byte() = Nothing

        Try

            Dim binding As New WSHttpBinding

            ' MTOM sends the byte array as a binary attachment instead of base64 text, and the
            ' service binding must use the same encoding.
            binding.MessageEncoding = WSMessageEncoding.Mtom
            ' This is Int32.MaxValue, the largest allowed value, so large replies are not rejected
            ' for size.
            binding.MaxReceivedMessageSize = 2147483647

            ' HTTPS secures the transport while the user name travels in the SOAP message. With
            ' EstablishSecurityContext set to False there is no secure-conversation session, so
            ' each call carries the credentials.
            binding.Security.Mode = SecurityMode.TransportWithMessageCredential
            binding.Security.Transport.ClientCredentialType = HttpClientCredentialType.None
            binding.Security.Message.ClientCredentialType = MessageCredentialType.UserName
            binding.Security.Message.EstablishSecurityContext = False

            Dim endpointaddress As New EndpointAddress("https://services.example/bl/CloudWMS.svc")

            myChannelFactory = New ChannelFactory(Of ICloudWMS)(binding, endpointaddress)

            myChannelFactory.Credentials.UserName.UserName = "<user>"
            myChannelFactory.Credentials.UserName.Password = "<password>"

            ' CreateChannel opens the factory implicitly, and the proxy shares the factory's
            ' lifetime, so it is closed along with it below.
            Dim serviceproxy As ICloudWMS = myChannelFactory.CreateChannel

            Dim GreskaVracanje As String = serviceproxy.Invoices_Fibula("<company-id>", fibuladata)
            myChannelFactory.Close()

            MsgBox(GreskaVracanje)

        Catch ex As Exception
            If (Not myChannelFactory Is Nothing) Then myChannelFactory.Abort()
            MessageBox.Show(ex.ToString())
        End Try


    End Sub

    ''' <summary>
    ''' The contract is declared locally for use with a ChannelFactory instead of a generated
    ''' client, so its operation name and parameter order must match the service.
    ''' </summary>
    <ServiceContract()> _
    Public Interface ICloudWMS
        <OperationContract()> _
        Function Invoices_Fibula(ByVal CompanyID As String, ByVal Data As Byte()) As String
    End Interface

End Class
