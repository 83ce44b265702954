Imports System.ServiceModel

''' <summary>
''' The general ledger journal's service calls (CloudGK): lines and tree of the journal, the
''' journals of a period, the year lists, journal renumbering, the compensation journal, the bank
''' statement rules, the yearly forms' data, the virman mark of an entry, the journal import and
''' the e-mails of reports and archived documents. An instance loads the journal years on a
''' thread for CallClientCallback.
''' </summary>
Partial Public Class classGKDnevni

    Private _CallCallback As PravilaIzvodaDelegat

    Public Sub New()
    End Sub

    ''' <summary>The form's callback that gets the year table.</summary>
    Public WriteOnly Property CallClientCallback() As PravilaIzvodaDelegat
        Set(ByVal value As PravilaIzvodaDelegat)
            _CallCallback = value
        End Set
    End Property

    Private Shared Function GK() As CloudGK.CloudGKClient
        Dim client As New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return client
    End Function

    Private Shared Function PrvaTablica(ByVal ds As DataSet) As DataTable
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
        Return ds.Tables(0)
    End Function

#Region "Godine"
    ''' <summary>The years of the general ledger journal, to the callback.</summary>
    Friend Sub PopulateCBOGodina()
        Dim dt As New DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            dt = PrvaTablica(client.PopulateCBOGodina(gFirmaGUID, gLanguage))
            client.Close()
        Catch ex As Exception
            client.Abort()
        End Try
        If _CallCallback IsNot Nothing Then _CallCallback.Invoke(dt)
    End Sub

    ''' <summary>The years of the fixed-asset journal, to the callback.</summary>
    Friend Sub PopulateCBOGodinaSS()
        Dim dt As New DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            dt = PrvaTablica(client.PopulateCBOGodinaSS(gFirmaGUID, gLanguage))
            client.Close()
        Catch ex As Exception
            client.Abort()
        End Try
        If _CallCallback IsNot Nothing Then _CallCallback.Invoke(dt)
    End Sub

    ''' <summary>The years of the journal queries: this year first, back to 2010.</summary>
    Friend Shared Function PopulateCboGodineKufKif() As String()
        Dim godine As New List(Of String)
        For g As Integer = Now.Year To 2010 Step -1
            godine.Add(CStr(g))
        Next
        Return godine.ToArray
    End Function
#End Region

#Region "Nalozi"
    ''' <summary>The lines of a journal (Knjizeno: 0 all, else posted only).</summary>
    Friend Shared Function PopulateGrid(ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            PopulateGrid = PrvaTablica(client.PopulateGrid(gFirmaGUID, VN, Nalog, Godina, Knjizeno))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-PopulateGrid", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The journals for the tree (Vrsta, month, year).</summary>
    Friend Shared Function PopulateTreeListView(ByVal Vrsta As Short, ByVal Mjesec As Short, ByVal Godina As Short) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            PopulateTreeListView = PrvaTablica(client.PopulateTreeListView(gFirmaGUID, Vrsta, Mjesec, Godina, sMessage))
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-PopulateTreeListView", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The journals of a period (yyyyMM).</summary>
    Friend Shared Function PopulateGridNaloga(ByVal Period As String) As DataSet
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            PopulateGridNaloga = client.PopulateGridNaloga(gFirmaGUID, Period, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-PopulateGridNaloga", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>Gives a journal a new number; True when the service did.</summary>
    Friend Shared Function PromjenaBrojaNaloga(ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String) As Boolean
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            PromjenaBrojaNaloga = client.GKPromjenaBrojaNaloga(gFirmaGUID, VN, Nalog, DatNalog, NoviBroj)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-PromjenaBrojaNaloga", ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Makes the compensation journal of the partners of a type; the answer is shown.</summary>
    Friend Shared Function Kompenzacijski_Nalog(ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal TipPartnera As String) As String
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Kompenzacijski_Nalog = client.GK_KompenzacijskiNalog(gFirmaGUID, VN, Nalog, FormatDateTime(DatNalog, DateFormat.ShortDate), TipPartnera)
            client.Close()
            If Not String.IsNullOrEmpty(Kompenzacijski_Nalog) Then WarningMessage(Kompenzacijski_Nalog)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Kompenzacijski_Nalog", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>Marks an entry with the virman text (Galrania import).</summary>
    Friend Shared Sub Galrania_Update_Virman(ByVal GKM_ID As Integer, ByVal Tekst As String)
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            client.Galrania_Update_Virman(gFirmaGUID, GKM_ID, Tekst)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Galrania_Update_Virman", ex.ToString)
        End Try
    End Sub
#End Region

#Region "Izvodi i obrasci"
    ''' <summary>The bank statement import rules of a bank (Tip).</summary>
    Friend Shared Function ImportIzvoda_pravila(ByVal Tip As Short) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            ImportIzvoda_pravila = PrvaTablica(client.ImportIzvoda_Pravila(gFirmaGUID, Tip))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-ImportIzvoda_pravila", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The firm's data for the yearly forms (POM_*).</summary>
    Friend Shared Function GodisnjiObraci_Load() As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            GodisnjiObraci_Load = PrvaTablica(client.GK_GodisnjiObrasci_Load(gFirmaGUID))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-GodisnjiObraci_Load", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>Saves the yearly forms' data row.</summary>
    Friend Shared Function GodisnjiObrasci_Save(ByVal Red As DataRow) As Boolean
        Dim ds As New DataSet
        Dim dt As DataTable = Red.Table.Clone
        dt.ImportRow(Red)
        ds.Tables.Add(dt)
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            GodisnjiObrasci_Save = client.GK_GodisnjiObrasci_Snimi(gFirmaGUID, ds)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-GodisnjiObrasci_Save", ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>The data of the yearly forms' Excel workbook for the period.</summary>
    Friend Shared Function GodisnjiObrasci_ExcelPriprema(ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal NizKontaVoda As String) As DataSet
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            GodisnjiObrasci_ExcelPriprema = client.GK_GodisnjiObrasci_ExcelPriprema(gFirmaGUID, DatumOd, DatumDo, NizKontaVoda)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-GodisnjiObrasci_ExcelPriprema", ex.ToString)
            Return New DataSet
        End Try
    End Function
#End Region

#Region "Uvoz naloga i slanje izvjestaja"
    ''' <summary>
    ''' Imports the journal of the data set (its XML export); SaBrisanjem replaces an existing one,
    ''' ProsireniFormat reads the extended layout. True when the service had nothing to report.
    ''' </summary>
    Friend Shared Function ImportNaloga(ByVal DS As DataSet, ByVal SaBrisanjem As Boolean, ByVal ProsireniFormat As Boolean) As Boolean
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim poruka As String = client.GKNalog_ImportXML(gFirmaGUID, DS, SaBrisanjem, ProsireniFormat)
            client.Close()
            If Not String.IsNullOrEmpty(poruka) Then
                WarningMessage(poruka)
                Return False
            End If
            Return True
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-ImportNaloga", ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Whether the journal is already there: 0 when not, as the service counts it.</summary>
    Friend Shared Function ImportNaloga_Provjera(ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As Short
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            ImportNaloga_Provjera = client.GKNalog_ImportXML_ProvjeraPostojanja(gFirmaGUID, VN, Nalog, DatNalog)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-ImportNaloga_Provjera", ex.ToString)
            Return -1
        End Try
    End Function

    Private Shared Function Izvjestaji() As CloudReports.CloudReportsClient
        Dim client As New CloudReports.CloudReportsClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReports"))
        Return client
    End Function

    ''' <summary>
    ''' The service makes the report (DXReportName with its arguments) as a PDF named PDFName and
    ''' mails it; the service's answer, its message shown. Elektronski (the e-invoice send) is not a
    ''' parameter of the operation and is not sent.
    ''' </summary>
    Friend Shared Function Slanje_Emaila_Reporta(ByVal DXReportName As String, ByVal Argumenti As Object(), ByVal PDFName As String, ByVal Email As String,
                                                 ByVal Subject As String, ByVal Body As String, ByVal CCLista As String, ByVal Elektronski As Boolean) As String
        Dim client As CloudReports.CloudReportsClient = Izvjestaji()
        Try
            Dim sMessage As String = String.Empty
            Slanje_Emaila_Reporta = client.OpenReportCloud_SendMail(gFirmaGUID, DXReportName, PDFName, Argumenti, gLanguage, 0, Email, Subject, Body, CCLista, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Slanje_Emaila_Reporta", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>The same report mailed by the service to each addressee its arguments name; the answer.</summary>
    Friend Shared Function Slanje_Emaila_reporta_Pojedinacno(ByVal DXReportName As String, ByVal Argumenti As Object(), ByVal PDFName As String) As String
        Dim client As CloudReports.CloudReportsClient = Izvjestaji()
        Try
            Dim sMessage As String = String.Empty
            Slanje_Emaila_reporta_Pojedinacno = client.OpenReportCloud_SendMail_Pojedinacno(gFirmaGUID, DXReportName, PDFName, Argumenti, gLanguage, 0, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Slanje_Emaila_reporta_Pojedinacno", ex.ToString)
            Return ex.Message
        End Try
    End Function
#End Region

    ''' <summary>Sends an archived document by e-mail; the service's answer.</summary>
    Friend Shared Function Slanje_Emaila_Dokument(ByVal DocName As String, ByVal DDC As String, ByVal Email As String, ByVal Subject As String, ByVal Body As String, ByVal CCLista As String) As String
        Dim client As CloudReports.CloudReportsClient = Izvjestaji()
        Try
            Slanje_Emaila_Dokument = client.Slanje_Emaila_Dokument(gFirmaGUID, DocName, DDC, Email, Subject, Body, CCLista)
            client.Close()
            If Not String.IsNullOrEmpty(Slanje_Emaila_Dokument) Then WarningMessage(Slanje_Emaila_Dokument)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Slanje_Emaila_Dokument", ex.ToString)
            Return ex.Message
        End Try
    End Function

#Region "Preknjizavanje"
    ' Rules that move journal amounts from one account to another (PRE_SAKONTA to PRE_NAKONTO).
    Private Delegate Sub PreknjizavanjeSnimiEnd(ByVal stariID As Integer, ByVal NoviID As Integer, ByVal Poruka As String)
    Private _PreForm As GKPreknjizavanje
    Private _PreIsNew As Boolean
    Private _PreID As Integer
    Private _PreRow As DataRow

    ''' <summary>For Preknjizavanje_Snimi on a thread: the form, whether the rule is new, its id and grid row.</summary>
    Public Sub New(ByVal ClientApp As GKPreknjizavanje, ByVal isNew As Boolean, ByVal ID As Integer, ByVal dRow As DataRow)
        _PreForm = ClientApp
        _PreIsNew = isNew
        _PreID = ID
        _PreRow = dRow
    End Sub

    ''' <summary>The rules; Filter 1 only the active ones, 0 all. Keyed on PRE_ID for the form's Rows.Find.</summary>
    Friend Shared Function Preknjizavanje_PopulateGrid(ByVal Filter As Short) As DataTable
        Dim dt As New DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = ""
            dt = PrvaTablica(client.Preknjizavanje_PopulateGrid(gFirmaGUID, Filter, sMessage))
            client.Close()
            If Not String.IsNullOrWhiteSpace(sMessage) Then ErrorMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Preknjizavanje_PopulateGrid", ex.ToString)
        End Try
        If dt.Columns.Contains("PRE_ID") Then dt.PrimaryKey = New DataColumn() {dt.Columns("PRE_ID")}
        Return dt
    End Function

    ''' <summary>
    ''' Saves the rule's row on the service (run on a thread) and hands the old id, the stored id
    ''' and any error text to the form's SnimiEnd on the form's thread.
    ''' </summary>
    Friend Sub Preknjizavanje_Snimi()
        Dim NoviID As Integer = 0
        Dim Poruka As String = ""
        Dim ds As New DataSet("Preknjizavanje")
        Dim dt As DataTable = _PreRow.Table.Clone
        dt.ImportRow(_PreRow)
        ds.Tables.Add(dt)
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            NoviID = client.Preknjizavanje_Snimi(gFirmaGUID, ds, _PreIsNew)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = ex.Message
        End Try
        ds.Dispose()
        _PreForm.Invoke(New PreknjizavanjeSnimiEnd(AddressOf _PreForm.SnimiEnd), New Object() {_PreID, NoviID, Poruka})
    End Sub

    ''' <summary>Deletes a rule; True when the service deleted it.</summary>
    Friend Shared Function Preknjizavanje_Brisi(ByVal ID As Integer) As Boolean
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Preknjizavanje_Brisi = client.Preknjizavanje_Brisi(gFirmaGUID, ID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Preknjizavanje_Brisi", ex.ToString)
            Preknjizavanje_Brisi = False
        End Try
    End Function

    ''' <summary>Runs the transfer by the active rules; the service's message is shown.</summary>
    Friend Shared Sub Preknjizavanje_Preknjizi()
        Dim Poruka As String = ""
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Poruka = client.Preknjizavanje_Preknjizi_SaPorukom(gFirmaGUID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classGKDnevni-Preknjizavanje_Preknjizi", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(Poruka) Then InfoMessage(Poruka)
    End Sub
#End Region

End Class
