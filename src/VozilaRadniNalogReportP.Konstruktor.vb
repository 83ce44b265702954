' Builds a printable work-order report from rows returned by the cloud vehicle-service client. The
' constructor runs the whole flow in order: it configures the client, fetches one table, and
' tidies the partner description on each row. It then copies the first twenty rows into fixed
' quantity, code and name labels and replaces the report's dataset contents with the fetched
' table. If the service call fails, the title label shows the exception text and the constructor
' returns before the labels or the dataset change.
Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Konstruktor"
    ''' <summary>
    ''' The optional last argument defaults to 0 and is passed unchanged to the service call. It has
    ''' no other effect in this constructor.
    ''' </summary>
    Public Sub New(ByVal ZagID As Integer, ByVal VS As Short, Optional ByVal Izdatnica_Nula_RN_MinusJedan_Prijemni As Short = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Starts as an empty table and is replaced by the service result. On failure the
        ' constructor exits before the table is read, so the empty instance never reaches the
        ' dataset.
        Dim dt As DataTable = New DataTable

        ' Credentials and the endpoint address must be set before the first call on the client,
        ' because they configure the channel it opens.
        Dim DataAdapter As LineWin.CloudServisiVozila.CloudServisiVozilaClient = New LineWin.CloudServisiVozila.CloudServisiVozilaClient
        DataAdapter.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        DataAdapter.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        ' The endpoint comes from a helper keyed by the service name "CloudServisiVozila", not
        ' from the configured address.
        DataAdapter.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudServisiVozila"))

        ' These three values are set to zero before they are passed to the report call below.
        Dim M1 As Integer = 0
        Dim month_amount As Integer = 0
        Dim oldVrstaID As Integer = 0
        Try
            ' Only the first table of the returned dataset is used. Copy detaches it from that
            ' dataset, because a DataTable can belong to only one DataSet and it is added to the
            ' report's dataset later.
            dt = DataAdapter.Report_RadniNalog(modConstants.gFirmaGUID, ZagID, Izdatnica_Nula_RN_MinusJedan_Prijemni, modConstants.gLanguage, modConstants.gServisiVozilaObjekatID, M1, month_amount, oldVrstaID).Tables(0).Copy

            ' The client is closed on this path. The Catch aborts it before exiting.
            DataAdapter.Close()
        Catch ex As Exception
            DataAdapter.Abort()
            ' The full exception text, stack trace included, replaces the title. The labels and
            ' the dataset keep their designer state.
            lblTitle.Text = ex.ToString
            Exit Sub
        End Try
        ' Every row is visited, but only rows 1 to 20 have label slots. With 25 rows, slots 1 to
        ' 20 are filled, and rows 21 to 25 get only the description cleanup and remain in the
        ' dataset.
        For i = 0 To dt.Rows.Count - 1
            ' The description is passed through NullToPrazno and each CRLF pair is replaced by a
            ' space, so a multi-line partner description prints on one line. A lone CR or LF is
            ' left as is.
            dt.Rows(i).Item("PARTNEROPIS") = NullToPrazno(dt.Rows(i).Item("PARTNEROPIS")).Replace(vbCrLf, " ")

            ' Converts the zero-based row index to a one-based slot number: row index 0 fills the
            ' s1 labels and index 19 fills the s20 labels.
            Select Case i + 1
                Case 1
                    ' Only slot 1 catches errors and shows them in the title. A failure partway through leaves that slot
                    ' partly filled and the loop goes on. In slots 2 to 20 the same error leaves
                    ' the constructor.
                    Try
                        ' Formats the quantity with two decimals using regional settings for the
                        ' leading zero, negative style and grouping. For example, 1234.5 shows as
                        ' "1,234.50" under en-US.
                        Me.s1Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        ' SIFRA is assigned as-is, while NAZIV below goes through NullToPrazno
                        ' first.
                        Me.s1Sifra.Text = dt.Rows(i).Item("SIFRA")
                        Me.s1Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                    Catch ex As Exception
                        lblTitle.Text = ex.ToString
                    End Try
                Case 2
                    ' Slots 2 to 20 repeat the slot 1 pattern without a Try. Adding a slot needs a
                    ' new Case here and matching labels in the designer.
                    Me.s2Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s2Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s2Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 3
                    Me.s3Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s3Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s3Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 4
                    Me.s4Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s4Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s4Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 5
                    Me.s5Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s5Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s5Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 6
                    Me.s6Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s6Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s6Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 7
                    Me.s7Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s7Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s7Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 8
                    Me.s8Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s8Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s8Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 9
                    Me.s9Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s9Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s9Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 10
                    Me.s10Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s10Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s10Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 11
                    Me.s11Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s11Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s11Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 12
                    Me.s12Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s12Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s12Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 13
                    Me.s13Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s13Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s13Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 14
                    Me.s14Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s14Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s14Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 15
                    Me.s15Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s15Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s15Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 16
                    Me.s16Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s16Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s16Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 17
                    Me.s17Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s17Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s17Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 18
                    Me.s18Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s18Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s18Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 19
                    Me.s19Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s19Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s19Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))
                Case 20
                    Me.s20Kol.Text = FormatNumber(dt.Rows(i).Item("KOL"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.s20Sifra.Text = dt.Rows(i).Item("SIFRA")
                    Me.s20Naziv.Text = NullToPrazno(dt.Rows(i).Item("NAZIV"))

            End Select
        Next
        ' Marks the PARTNEROPIS edits as committed, so every row is in the Unchanged state when
        ' the table is handed to the report.
        dt.AcceptChanges()
        ' The copy added below carries this name, so lookups by table name in DS_VozilaReport1
        ' find it under DT_RadniNalog.
        dt.TableName = "DT_RadniNalog"

        ' Removes every designer-created table, leaving the fetched table as the dataset's only
        ' content.
        Me.DS_VozilaReport1.Tables.Clear()

        ' The report receives a copy. The local table is disposed right after, and only the copy
        ' stays in use.
        Me.DS_VozilaReport1.Tables.Add(dt.Copy)
        dt.Dispose()

    End Sub
#End Region
End Class
