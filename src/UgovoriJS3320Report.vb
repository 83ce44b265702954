' Builds a printable form report for a list of contracts: the constructor fetches one data table
' from the SolreRel web service and fills the form's fixed header through FiksniResursi. It then
' pads the table with blank rows, numbers every row and replaces each partner's address with its
' city's municipality code, taken from the partner and city caches. The finished table is copied
' into PlateDataSet1, which the report binds to. Any failure is caught and its text is shown in
' the report title instead.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.API.Native
Imports system.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Linq
Imports LineWin.SolreRel

Partial Public Class UgovoriJS3320Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Label controls of the report layout, declared WithEvents so Handles clauses can attach to
    ''' them; the P2 names parallel the month, year and day boxes.
    ''' </summary>
    Friend WithEvents lblOsnov2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd4P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd3P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio3Count As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio4Dat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio5Osnov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel

    Public Sub New(ByVal NizUgovora As String)
        InitializeComponent()

        ' The client logs in with the global auto-login credentials, and its endpoint is resolved
        ' at run time instead of coming from configuration.
        Dim ws As SolreRelClient = New SolreRelClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim ds As DataSet
        Dim WSMessage As String = String.Empty

        Try
            ' WSMessage is passed ByRef, so the service can return a message that ends up in the
            ' title even when the call succeeds.
            ds = ws.UgovoriOD_PrintObrazaca(gFirmaGUID, 9, NizUgovora, WSMessage)
            ws.Close()

            ' An empty table makes Rows(0) throw, and the Catch below then shows the exception
            ' text in the title.
            If Not IsDBNull(ds.Tables(0).Rows(0).Item("DATUM")) Then
                ' A missing payment date falls back to DATUM, so the CDate conversion in the next
                ' call cannot fail on it.
                If NullToPrazno(ds.Tables(0).Rows(0).Item("DATUMISPLATE")) = "" Then
                    ds.Tables(0).Rows(0).Item("DATUMISPLATE") = ds.Tables(0).Rows(0).Item("DATUM")
                End If
                ' The row count is taken before padding, so the header shows the real number of
                ' contracts.
                FiksniResursi(CShort(Month(CDate(ds.Tables(0).Rows(0).Item("DATUM")))), CShort(Year(CDate(ds.Tables(0).Rows(0).Item("DATUM")))), CDate(ds.Tables(0).Rows(0).Item("DATUM")), CDate(ds.Tables(0).Rows(0).Item("DATUMISPLATE")), ds.Tables(0).Rows.Count)
            End If

            Dim i As Integer
            Dim row As DataRow
            Dim _rowMain As DataRow()
            Dim _rowGrad As DataRow

            ' VB evaluates the For bound once, so this adds 9 minus Count rows: 3 rows gives i =
            ' 0..5, six blanks, nine in total. A table that already has 8 rows is left unchanged.
            If ds.Tables(0).Rows.Count < 8 Then
                For i = 0 To (8 - ds.Tables(0).Rows.Count)
                    row = ds.Tables(0).NewRow
                    ' An empty PartnerJMB marks a padding row, and the lookup loop below skips it.
                    row("PartnerJMB") = ""
                    ds.Tables(0).Rows.Add(row)
                Next
                ds.Tables(0).AcceptChanges()
            End If

            Dim Col As System.Data.DataColumn = New System.Data.DataColumn("BROJ", GetType(Integer))
            ' BROJ is added after padding, so the blank rows are numbered too.
            Col.DefaultValue = 0
            ds.Tables(0).Columns.Add(Col)
            ds.Tables(0).AcceptChanges()

            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Numbering is 1-based, so the first row gets 1.
                ds.Tables(0).Rows(i).Item("BROJ") = CInt(i + 1)
                If Not String.IsNullOrWhiteSpace(CStr(ds.Tables(0).Rows(i).Item("PartnerJMB"))) Then
                    ' Single quotes are doubled so that a JMB containing one cannot break the
                    ' DataTable.Select filter expression.
                    _rowMain = classPartneri.cachePartneri.Select("P_JIB='" & Replace(CStr(ds.Tables(0).Rows(i).Item("PartnerJMB")), "'", "''") & "'")
                    If Not _rowMain Is Nothing AndAlso _rowMain.Count > 0 Then
                        ' Rows.Find needs a primary key on cacheGradovi. The lookup uses only the
                        ' first matching partner.
                        _rowGrad = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(_rowMain(0).Item("P_GRADID"))
                        If Not _rowGrad Is Nothing Then
                            ' PartnerAdresa is overwritten with the municipality code. It keeps
                            ' the service value when the partner or the city is not found.
                            ds.Tables(0).Rows(i).Item("PartnerAdresa") = _rowGrad("G_SIFOPCINA")
                        End If
                    End If
                End If
            Next
            PlateDataSet1.Tables.Clear()
            ' A copy is added because a DataTable can belong to only one DataSet at a time, and
            ' the original is disposed next.
            PlateDataSet1.Tables.Add(ds.Tables(0).Copy())
            ds.Dispose()
        Catch ex As Exception
            ' Abort is used instead of Close because a faulted channel cannot be closed cleanly.
            ws.Abort()
            WSMessage = ex.ToString
        End Try

        If WSMessage <> "" Then
            Me.txtTitle.Text = WSMessage
        End If
    End Sub

    ''' <summary>
    ''' Writes the company details and the period into the form's one-character boxes.
    ''' </summary>
    Private Sub FiksniResursi(Mjesec As Short, Godina As Short, Datum As Date, DatumIsplate As Date, RowCount As Integer)

        txtFirma.Text = GetFirma.FirmaIme
        txtAdresa.Text = GetFirma.Adresa
        txtGradAndPosBroj.Text = GetFirma.GradIme & " " & GetFirma.ZIP
        txtTelefon.Text = GetFirma.Tel
        txtEmail.Text = GetFirma.Email

        ' Splits the code into three boxes only when it has exactly three characters; otherwise
        ' the boxes stay as designed.
        If GetFirma.SifOpcine.Length = 3 Then
            lblSifraOp1.Text = GetFirma.SifOpcine.Substring(0, 1)
            lblSifraOp2.Text = GetFirma.SifOpcine.Substring(1, 1)
            lblSifraOp3.Text = GetFirma.SifOpcine.Substring(2, 1)
        End If

        txtDrugiDio3Count.Text = RowCount.ToString


        Dim strJIB As String = GetFirma.JIB
        ' Fills the thirteen boxes only when the JIB is exactly 13 characters long.
        If strJIB.Length = 13 Then
            lblJIB1.Text = strJIB.Substring(0, 1)
            lblJIB2.Text = strJIB.Substring(1, 1)
            lblJIB3.Text = strJIB.Substring(2, 1)
            lblJIB4.Text = strJIB.Substring(3, 1)
            lblJIB5.Text = strJIB.Substring(4, 1)
            lblJIB6.Text = strJIB.Substring(5, 1)
            lblJIB7.Text = strJIB.Substring(6, 1)
            lblJIB8.Text = strJIB.Substring(7, 1)
            lblJIB9.Text = strJIB.Substring(8, 1)
            lblJIB10.Text = strJIB.Substring(9, 1)
            lblJIB11.Text = strJIB.Substring(10, 1)
            lblJIB12.Text = strJIB.Substring(11, 1)
            lblJIB13.Text = strJIB.Substring(12, 1)
        End If

        Dim rslt As String = CStr(CInt(Mjesec))
        ' Zero-pads the month: 3 becomes "03", which fills the boxes with "0" and "3".
        If rslt.Length = 1 Then rslt = "0" & rslt

        lblMjesecOd1.Text = rslt.Substring(0, 1)
        lblMjesecOd2.Text = rslt.Substring(1, 1)

        rslt = CStr(CInt(Godina))
        ' A two-digit year is prefixed with "20". A year from a Date normally has four digits, and
        ' four characters are needed for the Substring(3, 1) below.
        If rslt.Length = 2 Then rslt = "20" & rslt

        lblGodinaOd1.Text = rslt.Substring(0, 1)
        lblGodinaOd2.Text = rslt.Substring(1, 1)
        lblGodinaOd3.Text = rslt.Substring(2, 1)
        lblGodinaOd4.Text = rslt.Substring(3, 1)

    End Sub

End Class
