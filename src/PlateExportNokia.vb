Public Class PlateExportNokia
    Friend PLZID As Integer
    Friend GODINA As Short
    Friend MJESEC As Integer
    Friend ENTITET As Short
    Friend DIO As String
    ''' <summary>
    ''' Set only by btnBrowse_Click after a workbook with a different file name is loaded;
    ''' btnFillData_Click refuses to run while it is False, and nothing in this class sets it back
    ''' to False.
    ''' </summary>
    Dim ucitaoTemplate As Boolean = False

    Private Sub PlateExportNokia_Load(sender As Object, e As EventArgs) Handles Me.Load
        RESURSI()
        ' Load runs once, so the subtraction applies to whatever MJESEC holds when the form first
        ' loads; for example 803 becomes 3, which then gives "03" in the save name and 3 in cell
        ' B5.
        MJESEC = MJESEC - 800
    End Sub
    Private Sub RESURSI()
        Me.Text = "NOKIA EXPORT SOX"
        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' The file name is captured before LoadDocument so that a cancelled dialog, which leaves
        ' the name unchanged, does not mark the template as loaded.
        Dim prethodnaDatoteka As String = ExcelKontrola.Options.Save.CurrentFileName
        ExcelKontrola.LoadDocument()
        ' A new name counts as a loaded template; reopening the file with the same path does not
        ' set the flag.
        If ExcelKontrola.Options.Save.CurrentFileName <> prethodnaDatoteka Then
            ucitaoTemplate = True
        End If
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        SFD.Filter = "XLSX Files (*.xlsx)|*.xlsx"
        Dim MjesecString As String
        ' The Integer month is converted to its string form implicitly, so a single-digit month
        ' needs the leading zero added below.
        MjesecString = MJESEC
        If MjesecString.Length = 1 Then
            MjesecString = "0" + MjesecString
        End If
        ' With GODINA 2017 and MJESEC 3 the suggested name is PYVT_CC80_201703_1.xlsx; months 10
        ' to 12 already have two digits and are used as they are.
        SFD.FileName = "PYVT_CC80_" & GODINA & MjesecString & "_1.xlsx"
        'PYVT_CC80_201703_1
        If SFD.ShowDialog() = DialogResult.OK Then
            ' Saves the whole workbook as it stands in the control, including any rows written by
            ' btnFillData_Click.
            ExcelKontrola.SaveDocument(SFD.FileName)
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnFillData_Click(sender As Object, e As EventArgs) Handles btnFillData.Click
        Dim Sheets As DevExpress.Spreadsheet.Worksheet
        ' This first-sheet reference is replaced by the second worksheet before any cell is
        ' written.
        Sheets = ExcelKontrola.Document.Worksheets(0)
        ' The check runs before any service call, so no data is requested until a template has
        ' been loaded.
        If ucitaoTemplate = False Then
            WarningMessage("Prvo učitajte NOKIA Template sheet!")
            Exit Sub
        End If

        ' The client is built fresh on each click, with credentials and the endpoint address taken
        ' from global settings.
        Dim MainService As New SolreRel.SolreRelClient
        MainService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MainService.ClientCredentials.UserName.Password = gAutoLoginPassword
        MainService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim PlateData As New DataSet("Plate")
        Dim OperacijaUspjesna As Boolean = False
        ' On failure the error is logged and the channel is aborted rather than closed, and
        ' PlateData stays as the empty "Plate" DataSet with no tables, so the table-count check
        ' below shows the warning.
        Try
            PlateData = MainService.Plate_ExportPriprema(gFirmaGUID, PLZID)
            MainService.Close()
            OperacijaUspjesna = True
        Catch ex As Exception
            GlobalServiceMessage("PlaceExportNokia-FillData", ex.ToString)
        Finally
            If Not OperacijaUspjesna Then
                MainService.Abort()
            End If
        End Try

        ' Exactly four tables are expected, addressed by the names Zaglavlje, Stavke, Osnovice and
        ' Radnici; any other count ends in the warning message.
        If PlateData.Tables.Count = 4 Then
            ' Setting a primary key fails if the key column holds duplicates; the Radnici key on
            ' P_SIFRA is what lets Rows.Find look up a worker below.
            PlateData.Tables("Zaglavlje").PrimaryKey = New DataColumn() {PlateData.Tables("Zaglavlje").Columns("PLZ_ID")}
            PlateData.Tables("Stavke").PrimaryKey = New DataColumn() {PlateData.Tables("Stavke").Columns("PLS_ID")}
            PlateData.Tables("Osnovice").PrimaryKey = New DataColumn() {PlateData.Tables("Osnovice").Columns("ID")}
            PlateData.Tables("Radnici").PrimaryKey = New DataColumn() {PlateData.Tables("Radnici").Columns("P_SIFRA")}

            Dim relZaglavljeStavke As DataRelation
            Dim ColZaglavlje = PlateData.Tables("Zaglavlje").Columns("PLZ_ID")
            Dim ColStavke = PlateData.Tables("Stavke").Columns("PLZ_ID")
            ' Passing False for createConstraints builds the navigation link without adding
            ' foreign-key or unique constraints, so child rows whose parent is absent are allowed.
            relZaglavljeStavke = New DataRelation("ZaglavljeStavke", ColZaglavlje, ColStavke, False)
            PlateData.Relations.Add(relZaglavljeStavke)

            Dim relStavkeOsnovice As DataRelation
            ColStavke = PlateData.Tables("Stavke").Columns("PLS_ID")
            Dim ColOsnovice = PlateData.Tables("Osnovice").Columns("PLS_ID")
            ' Links each item to its base rows through PLS_ID; an item with no Osnovice rows
            ' produces no spreadsheet row at all.
            relStavkeOsnovice = New DataRelation("StavkeOsnovice", ColStavke, ColOsnovice, False)
            PlateData.Relations.Add(relStavkeOsnovice)

            Dim relStavkeRadnici As DataRelation
            ColStavke = PlateData.Tables("Stavke").Columns("PLS_RADNIK")
            Dim ColRadnici = PlateData.Tables("Radnici").Columns("P_SIFRA")
            ' Links items to workers by matching PLS_RADNIK to P_SIFRA.
            relStavkeRadnici = New DataRelation("StavkeRadnici", ColStavke, ColRadnici, False)
            PlateData.Relations.Add(relStavkeRadnici)

            Dim chRadnik As DataRow
            Dim childRadnik As DataRow
            Dim chOsnovice As DataRow
            ' Output starts at row 3 of the second worksheet, and one row is written for each
            ' Osnovice row reached through header and item.
            Dim thisRow As Integer = 3
            Dim cellref As String
            Dim FirstName As String = ""
            Dim LastName As String = ""
            Dim SpacePosition As Integer = -1
            Dim PunoIme As String = ""
            Sheets = ExcelKontrola.Document.Worksheets(1)
            ' Month goes to B5 and year to B6, both written once before the data rows.
            Sheets.Cells("B5").Value = MJESEC
            Sheets.Cells("B6").Value = GODINA

            For Each ZagRow As DataRow In PlateData.Tables("Zaglavlje").Rows
                For Each chRadnik In ZagRow.GetChildRows(relZaglavljeStavke)
                    ' The worker is looked up by the P_SIFRA primary key, using the item's
                    ' PLS_RADNIK value.
                    childRadnik = PlateData.Tables("Radnici").Rows.Find(chRadnik("PLS_RADNIK"))
                    For Each chOsnovice In chRadnik.GetChildRows(relStavkeOsnovice)
                        cellref = "D" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(chRadnik("PLS_RADNIK"))
                        PunoIme = childRadnik("P_NAZIV")
                        ' The name is split at the first space only, so "A B C" gives first name
                        ' "A" and last name "B C".
                        SpacePosition = PunoIme.IndexOf(" ")
                        If SpacePosition <> -1 Then
                            FirstName = PunoIme.Substring(0, SpacePosition)
                            LastName = PunoIme.Substring(SpacePosition + 1)
                        Else
                            ' A name with no space gets the placeholder pair "N/A" and "N/AA"
                            ' instead of a split.
                            FirstName = "N/A"
                            LastName = "N/AA"
                        End If
                        cellref = "E" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(FirstName)
                        cellref = "F" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(LastName)
                        cellref = "G" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(childRadnik("P_OBRJED"))
                        cellref = "H" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(chOsnovice("PLOS_VEZA"))
                        cellref = "I" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(chOsnovice("PLSO_NAZIV"))
                        cellref = "J" + thisRow.ToString
                        Sheets.Cells(cellref).SetValue(chOsnovice("PLSO_IZNOS"))
                        cellref = "K" + thisRow.ToString
                        ' Column K always receives the constant currency text "KM".
                        Sheets.Cells(cellref).SetValue("KM")
                        thisRow += 1
                    Next
                Next
            Next
        Else
            WarningMessage("Podaci se nisu učitali.")
            Exit Sub
        End If
    End Sub
End Class

''' <summary>
''' Holds one order's values through the P01 to P10 properties and can insert them as a new row into
''' the local tbrNarudzbe table.
''' </summary>
Public Class classNarudzbe
    Implements IDisposable
    Private _narID As Integer
    Private _Stol As Short
    Private _broj As String
    Private _konobar As String
    Private _ekran As String
    ''' <summary>
    ''' Status is not sent by the insert, which always writes the literal 0.
    ''' </summary>
    Private _status As Byte
    Private _rmz_ID As Integer
    Private _htmlTekstArtikala As String
    ''' <summary>
    ''' The two time fields are not sent either; the start time comes from the server's GetDate()
    ''' instead.
    ''' </summary>
    Private _vrijemeNarudzbe As DateTime
    Private _vrijemeIzrade As DateTime

    Public Sub New()

    End Sub

    Public Property P01_NarID As Integer
        Get
            Return _narID
        End Get
        Set(value As Integer)
            _narID = value
        End Set
    End Property
    Public Property P02_Stol As Short
        Get
            Return _Stol
        End Get
        Set(value As Short)
            _Stol = value
        End Set
    End Property
    Public Property P03_Broj As String
        Get
            Return _broj
        End Get
        Set(value As String)
            _broj = value
        End Set
    End Property
    Public Property P04_Konobar As String
        Get
            Return _konobar
        End Get
        Set(value As String)
            _konobar = value
        End Set
    End Property
    Public Property P05_Ekran As String
        Get
            Return _ekran
        End Get
        Set(value As String)
            _ekran = value
        End Set
    End Property
    Public Property P06_Status As Byte
        Get
            Return _status
        End Get
        Set(value As Byte)
            _status = value
        End Set
    End Property
    Public Property P07_Rmz_ID As Integer
        Get
            Return _rmz_ID
        End Get
        Set(value As Integer)
            _rmz_ID = value
        End Set
    End Property
    Public Property P08_HtmlTekstArtikala As String
        Get
            Return _htmlTekstArtikala
        End Get
        Set(value As String)
            _htmlTekstArtikala = value
        End Set
    End Property
    Public Property P09_VrijemeNarudzbe As DateTime
        Get
            Return _vrijemeNarudzbe
        End Get
        Set(value As DateTime)
            _vrijemeNarudzbe = value
        End Set
    End Property
    Public Property P10_VrijemeIzrade As DateTime
        Get
            Return _vrijemeIzrade
        End Get
        Set(value As DateTime)
            _vrijemeIzrade = value
        End Set
    End Property
    ''' <summary>
    ''' Builds a parameterised INSERT from six of the properties, runs it on a connection from
    ''' GetDBLokalniPOS, passes any error to the caller, and closes and disposes the connection in
    ''' every case.
    ''' </summary>
    Friend Sub SnimiNovuNarudzbu_LokalniSQL_Samo()
        'ovo radimo isključivo u slučaju da je leaf node odbio zapis novog računa
        Dim SQLConn As New SqlClient.SqlConnection(GetDBLokalniPOS)
        ' SET NOCOUNT ON stops SQL Server sending the affected-row count, so ExecuteNonQuery
        ' returns -1 rather than 1.
        Dim s As String = "SET NOCOUNT ON " & vbNewLine
        s += "INSERT INTO dbo.tbrNarudzbe ( " & vbNewLine
        s += "NAR_STOL,NAR_BROJ,NAR_KONOBAR,NAR_EKRAN, NAR_STATUS, NAR_RMZ_ID, NAR_ARTIKLI, NAR_VRIJEME_POCETKA) " & vbNewLine
        s += " VALUES ( " & vbNewLine
        s += "@NAR_STOL,@NAR_BROJ,@NAR_KONOBAR,@NAR_EKRAN, 0,@NAR_RMZ_ID,@NAR_ARTIKLI,GetDate()) " & vbNewLine
        Dim SQLComm As New SqlClient.SqlCommand(s, SQLConn)
        SQLComm.CommandType = CommandType.Text
        Dim SQLParam As SqlClient.SqlParameter
        ' Parameter types and sizes follow the column list: SmallInt for the table, NVarChar of
        ' 50, 50, 10 and 2000 for the text fields, and Int for RMZ ID.
        SQLParam = New SqlClient.SqlParameter("@NAR_STOL", SqlDbType.SmallInt)
        SQLParam.Value = P02_Stol
        SQLComm.Parameters.Add(SQLParam)
        SQLParam = New SqlClient.SqlParameter("@NAR_BROJ", SqlDbType.NVarChar, 50)
        SQLParam.Value = P03_Broj
        SQLComm.Parameters.Add(SQLParam)
        SQLParam = New SqlClient.SqlParameter("@NAR_KONOBAR", SqlDbType.NVarChar, 50)
        SQLParam.Value = P04_Konobar
        SQLComm.Parameters.Add(SQLParam)
        SQLParam = New SqlClient.SqlParameter("@NAR_EKRAN", SqlDbType.NVarChar, 10)
        SQLParam.Value = P05_Ekran
        SQLComm.Parameters.Add(SQLParam)
        SQLParam = New SqlClient.SqlParameter("@NAR_RMZ_ID", SqlDbType.Int)
        SQLParam.Value = P07_Rmz_ID
        SQLComm.Parameters.Add(SQLParam)
        SQLParam = New SqlClient.SqlParameter("@NAR_ARTIKLI", SqlDbType.NVarChar, 2000)
        SQLParam.Value = P08_HtmlTekstArtikala
        SQLComm.Parameters.Add(SQLParam)
        Try
            SQLConn.Open()
            SQLComm.ExecuteNonQuery()
            SQLComm.Dispose()
        Catch ex As Exception
            ' Rethrowing with a bare Throw keeps the original stack trace, and the Finally block
            ' still runs first.
            Throw
        Finally
            ' The State check closes only a connection that actually opened, and Dispose runs
            ' whether or not Open succeeded.
            If SQLConn.State = ConnectionState.Open Then
                SQLConn.Close()
            End If
            SQLConn.Dispose()
        End Try

    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Records that Dispose has run at least once.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ''' <summary>
    ''' The body inside the guard is empty, so a call only sets disposedValue; no connection or
    ''' other resource is held by instances to release.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then

        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' SuppressFinalize tells the garbage collector that no finalizer needs to run for this
        ' instance after an explicit Dispose.
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
