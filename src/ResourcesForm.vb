' Shows hotel room availability for a date range in a DevExpress pivot grid (PG), fetched from the
' CloudHotel web service, along with two grids: one of rates for the type and category in the
' focused pivot row, and one of the structure of the focused rate. The chain always runs in the
' same order: a PG fill method, then PopulateGV (reads PG's focused row), then PopulateGVStruktura
' (reads the rates grid's focused row). Load and every option or date change re-run this chain,
' and isLoading keeps the handlers idle while Load sets controls. Prenesi returns the chosen room,
' rate and dates through a callback delegate that the caller must set first. Print, occupancy
' report and CSV export all count the pivot's day cells per row.
Option Explicit On

Imports LineWin
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.HScrollBar
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors.HScrollBar.Painter
Imports DevExpress.XtraEditors.ScrollableControl
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI

Public Class ResourcesForm

    ''' <summary>
    ''' On load, "Soba" opens the per-room view. "FrontDesk" hides the transfer button both on load
    ''' and after every option change.
    ''' </summary>
    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' A value left as Nothing is replaced on load: the start becomes today and the end becomes ten
    ''' days later.
    ''' </summary>
    Friend MyOdDat As Date = Nothing
    Friend MyDoDat As Date = Nothing
    ''' <summary>
    ''' Starts True so the EditValueChanged and CheckedChanged handlers, which fire while Load
    ''' assigns control values, return without querying the service. Load clears it just before the
    ''' first pivot fill.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' When True, the quantity group is shown in the type/category view. The per-room view always
    ''' hides it.
    ''' </summary>
    Friend isKol As Boolean = False
    ''' <summary>
    ''' MyTip and MyKat are passed unchanged as filters to every pivot web-service call.
    ''' </summary>
    Friend MyTip As String = ""
    Friend MyKat As String = ""
    ''' <summary>
    ''' Optional reservations from the caller. PopulatePG_Po_Sobama removes day rows covered by its
    ''' rows whose BAZAFLAG is 0.
    ''' </summary>
    Friend MyDS As DataSet

    ' Name and Location of the Layout XML File
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ResourcesForm_PG.xml"

#Region "Form Events"

    ''' <summary>
    ''' Startup order matters. Dates are set before the views are filled, captions and options are
    ''' set up, and the flag is cleared only right before the first fill, so exactly one service
    ''' round-trip is made per grid.
    ''' </summary>
    Private Sub ResourcesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mark Do Not Redraw
        isLoading = True

        ' HotelStatusi
        PG.ValueImages = imlHotelStatusi

        ' Check Values
        If MyOdDat = Nothing Then MyOdDat = FormatDateTime(Now(), DateFormat.ShortDate)
        ' FormatDateTime with ShortDate gives a date-only string that converts back to a Date at
        ' midnight. The default end is ten days later, so a start on day 5 gives an end on day 15.
        If MyDoDat = Nothing Then MyDoDat = DateAdd(DateInterval.Day, 10, MyOdDat)

        ' Set the Values
        cboOdDat.EditValue = MyOdDat
        ' The start is assigned before the end because cboDoDat_EditValueChanging rejects an end
        ' that is not later than cboOdDat's current value. Both change handlers exit here because
        ' isLoading is still True.
        cboDoDat.EditValue = MyDoDat

        ' Load User Settings
        LoadUserSettings()

        ' Resources
        Resursi()

        ' Populate Opcije
        PopulateComboOpcije()

        ' Populate Resources PG u Ovisnosti od Posiljaoca
        If myPosiljalac = "Soba" Then
            ' Checked is set while isLoading is True, so ceSobe_CheckedChanged returns at once and
            ' does not trigger a second fill.
            ceSobe.Checked = True
            isLoading = False
            PopulatePG_Po_Sobama()
        Else
            ceSobe.Checked = False
            isLoading = False
            ' The type/category view reuses the per-room query and then hides the per-room fields.
            PopulatePG_Po_TipKat2()
        End If

        If isKol = True Then
            gcKol.Visible = True
        Else
            gcKol.Visible = False
        End If

        ' Provjera da li se radi o front desk-u
        If myPosiljalac = "FrontDesk" Then
            btnTransfer.Visible = False
        End If

        ' Populate GV
        PopulateGV()

        ' Populate GV Struktura
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Every visible caption comes from the LR lookup. The window title adds the current property
    ''' name.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1256) & " - " & gHotel_ObjekatNaziv

        Me.lblOdDat.Text = LR(568) '"od:"
        Me.lblDoDat.Text = LR(569) '"do:"

        Me.btnClose.Text = LR(56) 'cancel
        Me.btnTransfer.Text = LR(2224) 'prenesi

        Me.lblKol.Text = LR(929) & " " & LR(2692) 'Kolicina

        Me.col_RAT_SIFRA.Caption = LR(347) '"Sifra"
        Me.col_ART_NAZIV.Caption = LR(336) '"Naziv"
        Me.col_SKC_CIJENASA.Caption = LR(922) '"Cijena"

        Me.col_Artikal2.Caption = LR(347) '"Sifra"
        Me.col_Naziv2.Caption = LR(336) '"Naziv"
        Me.col_Freq.Caption = LR(1589) '"Freq"
        Me.col_UCijeni.Caption = LR(1590) '"UCijeni"
        Me.col_KOL.Caption = LR(929) '"Kol"

        Me.f_Tip.Caption = LR(2695) ' "Tip"
        Me.f_Kategorija.Caption = LR(1125) '"Kat"
        Me.f_Broj.Caption = LR(197) '"Broj"

        Me.ceSobe.Text = LR(1868)  '"Po Sobama"
        Me.ceOverBooking.Text = LR(1871)  '"OverBooking"
        Me.ceSve.Text = LR(2424)  '"Sve"
        Me.ceBoravci.Text = LR(1695)  '"Prenesi Boravci"


    End Sub

#End Region

#Region "Populate PG"

    ''' <summary>
    ''' Makes the room-number, HC and MT fields visible and sets Brojac to Sum before the isLoading
    ''' check, so those view settings apply even when no query runs. PopulatePG_Po_TipKat2 depends
    ''' on this by hiding the fields again afterwards.
    ''' </summary>
    Private Sub PopulatePG_Po_Sobama()

        Dim Rezultat As New DataTable

        Me.f_Broj.Visible = True
        Me.f_HC.Visible = True
        Me.f_MT.Visible = True
        Me.f_Brojac.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.PG.OptionsView.ShowAllTotals()


        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        ' WS Parameters OUT
        Dim OutputParam As String = ""

        ' Web Service Object
        Dim WSR As LineWin.CloudHotel.CloudHotelClient = New LineWin.CloudHotel.CloudHotelClient
        ' Credentials
        WSR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSR.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is resolved on every call, and the client authenticates with the
        ' global auto-login user name and password.
        WSR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        ' Call The WS
        Try

            ' The service fills OutputParam with a message when it fails. Any non-empty value is
            ' treated as an error, and PG keeps its previous data source.
            Rezultat = WSR.Resources_PopulatePG_Po_Sobama(gFirmaGUID, gHotel_ObjekatID, Me.ceSve.Checked, Me.MyTip, Me.MyKat, Me.cboOdDat.EditValue, Me.cboDoDat.EditValue, gLanguage, Me.ceBoravci.Checked, OutputParam).Tables(0)

            ' The client is closed on success before OutputParam is checked. The Finally block
            ' aborts it on every path where it is still open, including after exceptions.
            WSR.Close()

            ' Provjera da li je OK
            If OutputParam <> "" Then
                WarningMessage(OutputParam)
                Exit Sub
            End If

        Catch ex As Net.WebException
            ' Standard Error WS
            GlobalServiceMessage("ResourcesForm-PopulatePG_Po_Sobama", ex.ToString)
            ' Network failures go to the shared service-error handler with a method tag. Any other
            ' exception is shown as raw text. Both leave PG unchanged.
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If WSR.State <> System.ServiceModel.CommunicationState.Closed Then WSR.Abort()
        End Try


        ' Ukljuci zauzetost iz MyDS
        If Not MyDS Is Nothing Then
            ' Trebamo napuniti MyDS rezervacijama koje se ne prenose na front desk!!!
            For JJ As Integer = MyDS.Tables(0).Rows.Count - 1 To 0 Step -1
                ' Both loops run backwards so that RemoveAt(II) does not shift rows that the inner
                ' loop has yet to visit. The outer loop order does not matter for correctness.
                For II As Integer = Rezultat.Rows.Count - 1 To 0 Step -1

                    ' Zauzeto ili raspolozivo sa asistecijom
                    If MyDS.Tables(0).Rows(JJ)("BAZAFLAG") = 0 Then

                        ' Slobodan Dan Sa Asistecijom - Ukloni
                        Try
                            ' A day row is removed when its ID, Tip and Kategorija match the
                            ' reservation and its Datum lies in a half-open range. The range is
                            ' POSS_ODREZ to POSS_DOREZ when POSS_ODBOR is empty, otherwise
                            ' POSS_ODBOR to POSS_DOBOR. For example, ODREZ on day 10 and DOREZ on
                            ' day 13 removes days 10, 11 and 12 but keeps day 13. Any comparison
                            ' that throws, such as on a DBNull value, is ignored and the row
                            ' stays.
                            If Rezultat.Rows(II)("ID") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_ID") And Rezultat.Rows(II)("Tip") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_TIP") And Rezultat.Rows(II)("Kategorija") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_KAT") And Rezultat.Rows(II)("Datum") >= FormatDateTime(MyDS.Tables(0).Rows(JJ)("POSS_ODREZ"), DateFormat.ShortDate) And Rezultat.Rows(II)("Datum") < FormatDateTime(MyDS.Tables(0).Rows(JJ)("POSS_DOREZ"), DateFormat.ShortDate) And NullToPrazno(MyDS.Tables(0).Rows(JJ)("POSS_ODBOR")) = "" Then
                                Rezultat.Rows.RemoveAt(II)
                            ElseIf Rezultat.Rows(II)("ID") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_ID") And Rezultat.Rows(II)("Tip") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_TIP") And Rezultat.Rows(II)("Kategorija") = MyDS.Tables(0).Rows(JJ)("POSS_SOB_KAT") And Rezultat.Rows(II)("Datum") >= FormatDateTime(MyDS.Tables(0).Rows(JJ)("POSS_ODBOR"), DateFormat.ShortDate) And Rezultat.Rows(II)("Datum") < FormatDateTime(MyDS.Tables(0).Rows(JJ)("POSS_DOBOR"), DateFormat.ShortDate) And NullToPrazno(MyDS.Tables(0).Rows(JJ)("POSS_ODBOR")) <> "" Then
                                Rezultat.Rows.RemoveAt(II)
                            End If
                        Catch ex As Exception

                        End Try

                    End If

                Next
            Next

        End If


        ' An empty result is replaced by a one-row placeholder that has the same column names, so
        ' the pivot fields still find their columns.
        If Rezultat.Rows.Count > 0 Then
            Me.PG.DataSource = Rezultat
        Else
            Me.PG.DataSource = DummyDataTable()
        End If

        Rezultat.Dispose()

    End Sub

    ''' <summary>
    ''' Fetches the same per-room data and then hides the room number, HC and MT fields, so the
    ''' pivot sums Brojac per type and category. The fields are hidden after the call because
    ''' PopulatePG_Po_Sobama makes them visible at its start.
    ''' </summary>
    Private Sub PopulatePG_Po_TipKat2()

        ' Proracun Dostupnosti
        PopulatePG_Po_Sobama()

        Me.f_Broj.Visible = False
        Me.f_HC.Visible = False
        Me.f_MT.Visible = False
    End Sub

    ''' <summary>
    ''' Overbooking variant of the per-room view. It calls a separate service method without the
    ''' ceBoravci flag, and MyDS reservations are not removed from its result.
    ''' </summary>
    Private Sub PopulatePG_Po_Sobama_OverBooking()
        Me.f_Broj.Visible = True
        Me.f_HC.Visible = True
        Me.f_MT.Visible = True
        Me.f_Brojac.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum


        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        ' Populate Resources PG
        Dim Rezultat As New DataTable

        ' WS Parameters OUT
        Dim OutputParam As String = ""

        ' Web Service Object
        Dim WSR As LineWin.CloudHotel.CloudHotelClient = New LineWin.CloudHotel.CloudHotelClient
        ' Credentials
        WSR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSR.ClientCredentials.UserName.Password = gAutoLoginPassword
        WSR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        ' Call The WS
        Try

            Rezultat = WSR.Resources_PopulatePG_Po_Sobama_OverBooking(gFirmaGUID, gHotel_ObjekatID, Me.ceSve.Checked, Me.MyTip, Me.MyKat, Me.cboOdDat.EditValue, Me.cboDoDat.EditValue, gLanguage, OutputParam).Tables(0)

            WSR.Close()

            ' Provjera da li je OK
            If OutputParam <> "" Then
                WarningMessage(OutputParam)
                Exit Sub
            End If

        Catch ex As Net.WebException
            ' Standard Error WS
            GlobalServiceMessage("ResourcesForm-PopulatePG_Po_Sobama_OverBooking", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If WSR.State <> System.ServiceModel.CommunicationState.Closed Then WSR.Abort()
        End Try


        ' Populate Resources PG
        If Rezultat.Rows.Count > 0 Then
            Me.PG.DataSource = Rezultat
        Else
            Me.PG.DataSource = DummyDataTable()
        End If

        Rezultat.Dispose()


    End Sub

    ''' <summary>
    ''' Overbooking data already grouped by type and category on the server. The per-room fields are
    ''' hidden before the query, and an empty result falls back to the placeholder table.
    ''' </summary>
    Private Sub PopulatePG_Po_TipKat_OverBooking()

        Me.f_Broj.Visible = False
        Me.f_HC.Visible = False
        Me.f_MT.Visible = False
        Me.f_Brojac.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum


        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        ' Populate Resources PG
        Dim Rezultat As New DataTable

        ' WS Parameters OUT
        Dim OutputParam As String = ""

        ' Web Service Object
        Dim WSR As LineWin.CloudHotel.CloudHotelClient = New LineWin.CloudHotel.CloudHotelClient
        ' Credentials
        WSR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSR.ClientCredentials.UserName.Password = gAutoLoginPassword
        WSR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        ' Call The WS
        Try

            Rezultat = WSR.Resources_PopulatePG_Po_TipKat_OverBooking(gFirmaGUID, gHotel_ObjekatID, Me.ceSve.Checked, Me.MyTip, Me.MyKat, Me.cboOdDat.EditValue, Me.cboDoDat.EditValue, gLanguage, OutputParam).Tables(0)

            WSR.Close()

            ' Provjera da li je OK
            If OutputParam <> "" Then
                WarningMessage(OutputParam)
                Exit Sub
            End If

        Catch ex As Net.WebException
            ' Standard Error WS
            GlobalServiceMessage("ResourcesForm-PopulatePG_Po_TipKat", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If WSR.State <> System.ServiceModel.CommunicationState.Closed Then WSR.Abort()
        End Try


        ' Populate Resources PG
        If Rezultat.Rows.Count > 0 Then
            Me.PG.DataSource = Rezultat
        Else
            Me.PG.DataSource = DummyDataTable()
        End If

        Rezultat.Dispose()


    End Sub

    ''' <summary>
    ''' Builds a single placeholder day (today) so the pivot keeps its layout when the service
    ''' returns no rows. The columns use the names the rest of the form reads: Datum, ID, Broj, Tip,
    ''' Kategorija and the date-part columns.
    ''' </summary>
    Private Function DummyDataTable() As DataTable

        Dim Rezultat As DataTable
        Dim Row1 As DataRow
        Dim Datum As Date
        Datum = FormatDateTime(Now(), DateFormat.ShortDate)

        Rezultat = New DataTable

        Rezultat.Columns.Add("Datum", System.Type.GetType("System.DateTime"))
        Rezultat.Columns.Add("ID", System.Type.GetType("System.Int32"))
        Rezultat.Columns.Add("Broj", System.Type.GetType("System.String"))
        Rezultat.Columns.Add("Tip", System.Type.GetType("System.String"))
        Rezultat.Columns.Add("Kategorija", System.Type.GetType("System.String"))
        Rezultat.Columns.Add("Brojac", System.Type.GetType("System.Int16"))
        Rezultat.Columns.Add("Godina", System.Type.GetType("System.Int16"))
        Rezultat.Columns.Add("MjesecOpisno", System.Type.GetType("System.String"))
        Rezultat.Columns.Add("DanBroj", System.Type.GetType("System.Int16"))
        Rezultat.Columns.Add("DanOpisno", System.Type.GetType("System.String"))
        Rezultat.Columns.Add("HC", System.Type.GetType("System.Int16"))
        Rezultat.Columns.Add("MT", System.Type.GetType("System.Int16"))

        Row1 = Rezultat.NewRow
        Row1("Datum") = Datum
        Row1("ID") = 0
        Row1("Broj") = "0"
        Row1("Tip") = ""
        Row1("Kategorija") = ""
        Row1("Brojac") = 1
        Row1("Godina") = DatePart(DateInterval.Year, Datum)
        ' Mjesec gives the "MM." prefix plus the month name. DiscoverDatum later reads the first
        ' two characters back as the month number.
        Row1("MjesecOpisno") = Mjesec(Datum)
        Row1("DanBroj") = DatePart(DateInterval.Day, Datum)
        Row1("DanOpisno") = Dan(Datum)
        Row1("HC") = 0
        ' FieldValueImageIndex maps a non-zero MT value n to image n + 5, so this placeholder row
        ' shows image 10.
        Row1("MT") = 5
        Rezultat.Rows.Add(Row1)

        Return Rezultat
    End Function

#End Region

#Region "Populate GV"

    ''' <summary>
    ''' Reads Tip and Kategorija from the focused pivot row and asks the service for matching rates
    ''' in the current warehouse (gHotel_SkladisteID). If Tip is Nothing, the rates grid keeps its
    ''' previous contents.
    ''' </summary>
    Private Sub PopulateGV()

        Dim intFocusedRow As Integer = 0
        ' FocusedCell.Y is the row index within the data-cell area, which is the index
        ' GetFieldValue expects for row fields.
        intFocusedRow = Me.PG.Cells.FocusedCell.Y


        Dim strTip As String = Me.PG.GetFieldValue(Me.f_Tip, intFocusedRow)
        Dim strKat As String = Me.PG.GetFieldValue(Me.f_Kategorija, intFocusedRow)

        If strTip Is Nothing Then Exit Sub

        Dim Rezultat As DataSet

        ' Populate Resources GR
        ' WS Parameters OUT
        Dim OutputParam As String = ""

        ' Populate Resources GV
        Rezultat = New DataSet

        ' Web Service Object
        Dim WSR As LineWin.CloudHotel.CloudHotelClient = New LineWin.CloudHotel.CloudHotelClient
        ' Credentials
        WSR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSR.ClientCredentials.UserName.Password = gAutoLoginPassword
        WSR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        ' Call The WS
        Try

            Rezultat = WSR.Resources_PopulateGV(gFirmaGUID, gHotel_SkladisteID, strTip, strKat, OutputParam)

            WSR.Close()

            ' Provjera da li je OK
            If OutputParam <> "" Then
                WarningMessage(OutputParam)
                Exit Sub
            End If

        Catch ex As Net.WebException
            ' Standard Error WS
            GlobalServiceMessage("ResourcesForm-PopulateGV", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If WSR.State <> System.ServiceModel.CommunicationState.Closed Then WSR.Abort()
        End Try

        ' Only the first table of the returned DataSet is bound.
        GCRates.DataSource = Rezultat.Tables(0)

        Rezultat.Dispose()
    End Sub

#End Region

#Region "Populate GVStruktura"

    ''' <summary>
    ''' Fetches the components of the rate whose code is in the focused row of the rates grid. If no
    ''' code is focused, the structure grid is cleared so it does not show components of a previous
    ''' rate.
    ''' </summary>
    Private Sub PopulateGVStruktura()

        Dim View As ColumnView = Me.GCRates.FocusedView
        Dim Sifra As String = CStr(View.GetRowCellValue(View.FocusedRowHandle, Me.col_RAT_SIFRA))

        ' In VB string comparison, Nothing equals "", so this test covers both an empty code and
        ' no focused row.
        If Sifra = "" OrElse Sifra = Nothing Then
            Me.GCStruktura.DataSource = Nothing
            Exit Sub
        End If

        ' WS Parameters OUT
        Dim OutputParam As String = ""

        ' Populate Resources GV
        Dim Rezultat As New DataSet

        ' Web Service Object
        Dim WSR As LineWin.CloudHotel.CloudHotelClient = New LineWin.CloudHotel.CloudHotelClient
        ' Credentials
        WSR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSR.ClientCredentials.UserName.Password = gAutoLoginPassword
        WSR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        ' Call The WS
        Try
            Rezultat = WSR.Resources_PopulateGVStruktura(gFirmaGUID, gHotel_ObjekatID, Sifra, OutputParam)

            WSR.Close()

            ' Provjera da li je OK
            If OutputParam <> "" Then
                WarningMessage(OutputParam)
                Exit Sub
            End If

        Catch ex As Net.WebException
            ' Standard Error WS
            GlobalServiceMessage("ResourcesForm-PopulateGVStruktura", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If WSR.State <> System.ServiceModel.CommunicationState.Closed Then WSR.Abort()
        End Try

        ' Replaces the raw COM_FREQ flag with display text: "0" becomes LR(1591) and any other
        ' value becomes LR(1592). This requires COM_FREQ to be a string column.
        Dim Uk As Integer = Rezultat.Tables(0).Rows.Count - 1
        For II As Integer = 0 To Uk
            If Rezultat.Tables(0).Rows(II)("COM_FREQ") = "0" Then
                Rezultat.Tables(0).Rows(II)("COM_FREQ") = LR(1591)
            Else
                Rezultat.Tables(0).Rows(II)("COM_FREQ") = LR(1592)

            End If
        Next

        Me.GCStruktura.DataSource = Rezultat.Tables(0)

        Rezultat.Dispose()
    End Sub

#End Region

#Region "Datumske Funkcije"


    ''' <summary>
    ''' Returns the day of the month as two digits, so day 7 becomes "07" and day 23 stays "23".
    ''' </summary>
    Private Function DanBroj(ByVal Ulaz As System.DateTime) As String
        DanBroj = DatePart(DateInterval.Day, Ulaz)
        If DanBroj.Length = 1 Then DanBroj = "0" & DanBroj
    End Function

    ''' <summary>
    ''' Weekday numbers are counted from Monday as 1, so Monday gives LR(384) and the seventh day
    ''' gives LR(390). PG_CustomDrawFieldValue and DaLiJeWeekEnd compare against the sixth and
    ''' seventh of these strings.
    ''' </summary>
    Private Function Dan(ByVal Datum As System.DateTime) As String
        Dim Rezultat As String = ""

        Select Case Microsoft.VisualBasic.DatePart(Microsoft.VisualBasic.DateInterval.Weekday, Datum, Microsoft.VisualBasic.FirstDayOfWeek.Monday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
            Case 1 : Rezultat = LR(384)
            Case 2 : Rezultat = LR(385)
            Case 3 : Rezultat = LR(386)
            Case 4 : Rezultat = LR(387)
            Case 5 : Rezultat = LR(388)
            Case 6 : Rezultat = LR(389)
            Case 7 : Rezultat = LR(390)
        End Select

        Dan = Rezultat
    End Function

    ''' <summary>
    ''' The two-digit prefix, for example "03." for month 3, comes before the localized name.
    ''' DiscoverDatum depends on it.
    ''' </summary>
    Private Function Mjesec(ByVal Datum As System.DateTime) As String
        Dim Rezultat As String = ""

        Select Case Datum.Month
            Case 1 : Rezultat = "01." & LR(801)
            Case 2 : Rezultat = "02." & LR(802)
            Case 3 : Rezultat = "03." & LR(803)
            Case 4 : Rezultat = "04." & LR(804)
            Case 5 : Rezultat = "05." & LR(805)
            Case 6 : Rezultat = "06." & LR(806)
            Case 7 : Rezultat = "07." & LR(807)
            Case 8 : Rezultat = "08." & LR(808)
            Case 9 : Rezultat = "09." & LR(809)
            Case 10 : Rezultat = "10." & LR(810)
            Case 11 : Rezultat = "11." & LR(811)
            Case 12 : Rezultat = "12." & LR(812)

        End Select

        Mjesec = Rezultat
    End Function

    ''' <summary>
    ''' Returns 1 or 2 when the text equals the sixth or seventh weekday name that Dan produces, and
    ''' 0 for any other text, including an empty string.
    ''' </summary>
    Private Function DaLiJeWeekEnd(ByVal Ulaz As String) As Integer
        If Ulaz = LR(389) Then
            Return 1
        ElseIf Ulaz = LR(390) Then
            Return 2
        Else
            Return 0
        End If
    End Function


#End Region

#Region "Control Events"

    ''' <summary>
    ''' Re-queries according to two checkboxes. Per-room without overbooking calls Po_Sobama, and
    ''' per-room with overbooking calls Po_Sobama_OverBooking. Type/category calls TipKat2 or
    ''' TipKat_OverBooking in the same way. The dependent grids are then refreshed.
    ''' </summary>
    Private Sub cboDoDat_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDoDat.EditValueChanged
        If isLoading = True Then Exit Sub
        If ceSobe.Checked Then
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
        Else
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Uses the same four-way choice as the end-date handler, so any change to either date rebuilds
    ''' all three grids.
    ''' </summary>
    Private Sub cboOdDat_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdDat.EditValueChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub
        If ceSobe.Checked Then
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
        Else
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Header values of HC and MT show no text because FieldValueImageIndex draws them as images
    ''' instead.
    ''' </summary>
    Private Sub PG_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PG.FieldValueDisplayText
        ' Popunjava Pipici
        If e.Field Is Me.f_HC AndAlso e.ValueType = PivotGridValueType.Value Then
            e.DisplayText = ""
        ElseIf e.Field Is Me.f_MT AndAlso e.ValueType = PivotGridValueType.Value Then
            e.DisplayText = ""
        End If
    End Sub

    ''' <summary>
    ''' For HC, a non-zero value n selects image n. For MT, it selects image n + 5, so MT images
    ''' follow HC images in imlHotelStatusi. For example, MT 2 gives index 7. A value of 0 leaves
    ''' the default index.
    ''' </summary>
    Private Sub PG_FieldValueImageIndex(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldImageIndexEventArgs) Handles PG.FieldValueImageIndex
        If e.Field Is Me.f_HC AndAlso e.ValueType = PivotGridValueType.Value Then
            ' Popunjava HC
            If e.Value <> 0 Then
                e.ImageIndex = e.Value
            End If

        ElseIf e.Field Is Me.f_MT AndAlso e.ValueType = PivotGridValueType.Value Then
            ' Popunjava MT
            If e.Value <> 0 Then
                e.ImageIndex = e.Value + 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moving the pivot focus changes the type and category, so the rates and then the structure
    ''' are reloaded.
    ''' </summary>
    Private Sub PG_FocusedCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PG.FocusedCellChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Switches between the per-room and type/category views and keeps the current overbooking
    ''' choice. The quantity is reset to 1 on every switch.
    ''' </summary>
    Private Sub ceSobe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceSobe.CheckedChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        If ceSobe.Checked = True Then
            ' Populate PG Resources Po Sobama
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
            ' In the per-room view the quantity group is always hidden and the quantity stays 1.
            seKol.EditValue = 1
            gcKol.Visible = False
        Else
            ' Populate PG Resources Po Tip Kat
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
            seKol.EditValue = 1
            If isKol = True Then
                gcKol.Visible = True
            Else
                gcKol.Visible = False
            End If

        End If

        ' Provjera da li se radi o front desk-u
        If myPosiljalac = "FrontDesk" Then
            ' Hidden again here because the visibility of the quantity group changes on this path,
            ' and the front-desk caller must never see the transfer button.
            btnTransfer.Visible = False
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Uses the same branching as ceSobe_CheckedChanged, so the view stays the same and only the
    ''' query variant changes.
    ''' </summary>
    Private Sub ceOverBooking_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceOverBooking.CheckedChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        If ceSobe.Checked = True Then
            ' Populate PG Resources Po Sobama
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
            seKol.EditValue = 1
            gcKol.Visible = False
        Else
            ' Populate PG Resources Po Tip Kat
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
            seKol.EditValue = 1
            If isKol = True Then
                gcKol.Visible = True
            Else
                gcKol.Visible = False
            End If

        End If

        ' Provjera da li se radi o front desk-u
        If myPosiljalac = "FrontDesk" Then
            btnTransfer.Visible = False
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' ceSve is passed to every pivot service call, so all four query variants are affected.
    ''' </summary>
    Private Sub ceSve_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceSve.CheckedChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        If ceSobe.Checked = True Then
            ' Populate PG Resources Po Sobama
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
            seKol.EditValue = 1
            gcKol.Visible = False
        Else
            ' Populate PG Resources Po Tip Kat
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
            seKol.EditValue = 1
            If isKol = True Then
                gcKol.Visible = True
            Else
                gcKol.Visible = False
            End If

        End If

        ' Provjera da li se radi o front desk-u
        If myPosiljalac = "FrontDesk" Then
            btnTransfer.Visible = False
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' ceBoravci is passed only to the non-overbooking per-room query. In overbooking mode this
    ''' refresh returns the same data as before.
    ''' </summary>
    Private Sub ceBoravci_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceBoravci.CheckedChanged
        ' Provjera da li se crta
        If isLoading = True Then Exit Sub

        If ceSobe.Checked = True Then
            ' Populate PG Resources Po Sobama
            If ceOverBooking.Checked = False Then PopulatePG_Po_Sobama() Else PopulatePG_Po_Sobama_OverBooking()
            seKol.EditValue = 1
            gcKol.Visible = False
        Else
            ' Populate PG Resources Po Tip Kat
            If ceOverBooking.Checked = False Then PopulatePG_Po_TipKat2() Else PopulatePG_Po_TipKat_OverBooking()
            seKol.EditValue = 1
            If isKol = True Then
                gcKol.Visible = True
            Else
                gcKol.Visible = False
            End If

        End If

        ' Provjera da li se radi o front desk-u
        If myPosiljalac = "FrontDesk" Then
            btnTransfer.Visible = False
        End If

        PopulateGV()
        PopulateGVStruktura()
    End Sub

    ''' <summary>
    ''' Rejects an end date that is not strictly after the start. With a start on day 10, choosing
    ''' day 10 or day 9 as the end is cancelled.
    ''' </summary>
    Private Sub cboDoDat_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles cboDoDat.EditValueChanging
        ' Provjera da li je DoDat Veci od OdDat-a
        If e.NewValue <= Me.cboOdDat.EditValue Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Colours the weekday header text by comparing it with Dan's sixth (orange) and seventh (red)
    ''' names. The field is identified by its Name property.
    ''' </summary>
    Private Sub PG_CustomDrawFieldValue(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotCustomDrawFieldValueEventArgs) Handles PG.CustomDrawFieldValue
        If e.Field IsNot Nothing AndAlso e.Field.Name = "f_DanOpisno" Then

            ' Change the cell's appearance based on its a current value
            Select Case e.Value

                Case LR(389) ' If "Subota"
                    e.Appearance.ForeColor = Color.Orange

                Case LR(390)   'If "Nedjelja" 
                    e.Appearance.ForeColor = Color.Red


            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell values below zero are drawn in red and zero values in white. Positive values keep the
    ''' default colour.
    ''' </summary>
    Private Sub PG_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotCustomDrawCellEventArgs) Handles PG.CustomDrawCell
        If e.Value < 0 Then
            e.Appearance.ForeColor = Color.Red
            Exit Sub
        End If
        If e.Value = 0 Then
            e.Appearance.ForeColor = Color.White
            Exit Sub
        End If
    End Sub


#End Region

#Region "Opcije i LayoutUser Listing"

    ''' <summary>
    ''' Fills the options lookup with two entries, ID 0 to save the layout and ID 1 to remove it.
    ''' cboOpcije_EditValueChanged acts on these IDs.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        ' Create the new Data Table
        Dim tblOpcije As New DataTable("Opcije")

        ' Add columns to the datatable
        tblOpcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        tblOpcije.Columns.Add("Naziv", System.Type.GetType("System.String"))

        ' Create the new row object
        Dim tblRow As DataRow

        ' Add New Row
        tblRow = tblOpcije.NewRow
        ' Load with data
        tblRow("ID") = 0
        tblRow("Naziv") = LR(61) '"Snimi Naprednu Postavku"
        ' Add the new row to the datatable
        tblOpcije.Rows.Add(tblRow)

        ' Add New Row
        tblRow = tblOpcije.NewRow
        ' Load with data
        tblRow("ID") = 1
        tblRow("Naziv") = LR(62) '"Ukloni Naprednu Postavku"
        ' Add the new row to the datatable
        tblOpcije.Rows.Add(tblRow)


        ' Set the LookUp properites
        Me.cboOpcije.Properties.DataSource = tblOpcije
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        ' Add Columns to be shown when pop up is opened
        Dim NazivColumn As New LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(NazivColumn)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim CheckOpcija As Object = Me.cboOpcije.EditValue
        If Not CheckOpcija Is Nothing Then
            ' Odredjuje šta će se desiti na APP exit!
            Select Case CheckOpcija.ToString
                Case "0" : SaveUserSettings()

                Case "1" : DeleteUserSettings()

            End Select
            ' Resetting to Nothing lets the same option be chosen again. The nested change event
            ' that this raises skips the Select because the value is Nothing.
            Me.cboOpcije.EditValue = Nothing
        End If

    End Sub

#End Region

#Region "User Settings"

    ''' <summary>
    ''' Runs only when the saved layout XML exists. The grid layout is restored first, then the
    ''' start position, size and location, using keys of the form "UserID|FormName|Setting". Any
    ''' failure, such as a missing key, abandons the remaining steps silently.
    ''' </summary>
    Private Sub LoadUserSettings()
        ' User Settings 3) Change This
        If Not IO.File.Exists(putDoXML) Then Exit Sub

        ' Try
        Try
            Me.GView.RestoreLayoutFromXml(putDoXML)
            With Me
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the
                ' Location restored two lines below is honoured.
                .StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                .ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                .Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Writes the rates-grid layout to XML and stores three per-user settings under the same keys
    ''' that LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        ' Save Layout Na Disk
        Me.GView.SaveLayoutToXml(putDoXML)

        ' User Settings 4a) Change This
        Dim Posta As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        ' Size - Snima Velicinu Ekrana
        Posta.SettingName = "Size"
        Posta.Value1 = Me.ClientSize.Width
        Posta.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(Posta, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        ' Location - Snima Poziciju Ekrana
        Posta = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        Posta.SettingName = "Location"
        Posta.Value1 = Me.Location.X
        Posta.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(Posta, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' Startup - Snima kako ce da se Pokrene Ekran
        Posta = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        Posta.SettingName = "StartUp"
        Posta.Value1 = 0
        Posta.Value2 = 0
        GetUser.UserSettings.Save(Posta, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    ''' <summary>
    ''' Deletes the layout XML and closes the form, but only when the file exists. The stored size
    ''' and location entries stay, but LoadUserSettings no longer reaches them because it exits when
    ''' the XML is missing.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Collects the room, type, category, rate code, price, date range and quantity from the
    ''' current focus and selection. It passes them to the caller's callback and then closes the
    ''' dialog with OK.
    ''' </summary>
    Private Sub Prenesi()
        ' Provjera 
        If _SetResourcesCallBack Is Nothing Then Exit Sub

        Dim SoId As Integer = 0
        Dim Tip As String = ""
        Dim Kat As String = ""
        Dim Sifra As String = ""
        Dim Cijena As Decimal = 0

        Dim Odrez As Date = Nothing
        Dim Dorez As Date = Nothing

        Dim intFocusedRow As Integer = 0
        intFocusedRow = Me.PG.Cells.FocusedCell.Y

        ' Broj
        If Me.ceSobe.Checked = False Then SoId = 0 Else SoId = DiscoverSobaID(Me.PG.GetFieldValue(Me.f_Broj, intFocusedRow))

        Tip = Me.PG.GetFieldValue(Me.f_Tip, intFocusedRow)
        Kat = Me.PG.GetFieldValue(Me.f_Kategorija, intFocusedRow)

        ' An empty rates grid sends an empty code and a price of 0.
        If Me.GView.RowCount > 0 Then
            ' Cijena i Sifra
            Cijena = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_SKC_CIJENASA)
            Sifra = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_RAT_SIFRA)
        Else
            Sifra = ""
            Cijena = 0
        End If

        ' Odrez i Dorez - Nikad Prenosi Vrijeme na Upit
        If PG.Cells.Selection.Width > 1 Then
            ' Odrez
            intFocusedRow = PG.Cells.Selection.Left
            ' The selection's column indexes pick the date headers. Left is the first selected
            ' column and Right - 1 is the last. For example, Left 3 and Width 3 give Right 6, so
            ' the range runs from column 3 to column 5. With a single column selected, both dates
            ' stay Nothing.
            Odrez = DiscoverDatum(Me.PG.GetFieldValue(Me.f_Godina, intFocusedRow), Me.PG.GetFieldValue(Me.f_MjesecOpsino, intFocusedRow), Me.PG.GetFieldValue(Me.f_DanBroj, intFocusedRow))

            ' Dorez
            intFocusedRow = CInt(PG.Cells.Selection.Right - 1)
            Dorez = DiscoverDatum(Me.PG.GetFieldValue(Me.f_Godina, intFocusedRow), Me.PG.GetFieldValue(Me.f_MjesecOpsino, intFocusedRow), Me.PG.GetFieldValue(Me.f_DanBroj, intFocusedRow))

            ' Dodaje Vrijeme
            Odrez = FormatDateTime(Odrez, DateFormat.ShortDate) & " " & gHotel_Start
            ' Adds the hotel's configured start and end times to the two dates. The resulting
            ' strings are converted back to Date.
            Dorez = FormatDateTime(Dorez, DateFormat.ShortDate) & " " & gHotel_End

        End If

        ' Vrati Podatke UpitResursi Formi
        _SetResourcesCallBack.Invoke(SoId, Tip, Kat, Sifra, Cijena, Odrez, Dorez, Me.seKol.EditValue)

        ' Zatvaranje Dijaloga
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Rebuilds a Date from the pivot's year, month-text and day headers. The text is ordered to
    ''' match how CDate reads the current culture.
    ''' </summary>
    Private Function DiscoverDatum(ByVal Godina As Integer, ByVal Mjesec As String, ByVal Dan As Integer) As Date
        ' Try Parse to Date - If Error Then Parse Negative!

        Dim Odgovor As Date

        Dim NumberFlag As Integer = 0
        Try
            ' This literal parses only when the culture reads day first, because 31 is not a valid
            ' month. A failure switches to month-first order.
            Odgovor = CDate("31/12/2010")
            NumberFlag = 0
        Catch ex As Exception
            NumberFlag = 1
        End Try

        If NumberFlag = 0 Then
            ' Substring(0, 2) takes the "MM" prefix from Mjesec. Day 7 with month text "03.…"
            ' gives "7/03/Y" for day-first cultures and "03/7/Y" otherwise, and both mean the 7th
            ' of March in year Y.
            Odgovor = CStr(Dan) & "/" & Mjesec.Substring(0, 2) & "/" & CStr(Godina)
        Else
            Odgovor = Mjesec.Substring(0, 2) & "/" & CStr(Dan) & "/" & CStr(Godina)
        End If

        Return Odgovor
    End Function

    ''' <summary>
    ''' Scans PG's current data source for the first row whose Broj equals the room number and
    ''' returns its ID. Each room has a row per day, so the first match is enough. If nothing
    ''' matches, the result is 0.
    ''' </summary>
    Private Function DiscoverSobaID(ByVal SobaBroj As String) As Integer

        Dim Rezultat As DataTable
        Dim Odgovor As Integer

        Rezultat = New DataTable
        Rezultat = Me.PG.DataSource

        Dim Upper As Integer = Rezultat.Rows.Count - 1

        For i As Integer = 0 To Upper
            If Rezultat.Rows(i)("Broj") = SobaBroj Then
                Odgovor = Rezultat.Rows(i)("ID")
                Exit For
            End If
        Next
        Rezultat.Dispose()

        Return Odgovor
    End Function

#Region "Buttons"

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        ' Transfer
        Prenesi()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close Form
        Me.Close()

    End Sub

    Private Sub cmdPrint_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint.Click
        ' Printaj
        Printaj()
    End Sub

    Private Sub cmdInfo_Click(sender As System.Object, e As System.EventArgs) Handles cmdInfo.Click
        ' Pregled zauzetosti
        Info_DT()
    End Sub

    Private Sub cmdCSV_Click(sender As System.Object, e As System.EventArgs) Handles cmdCSV.Click
        ' Export pregled zauzetosti
        CSV()
    End Sub


#End Region

#Region "Printaj"

    ''' <summary>
    ''' Replaces the print link's page header and footer, then builds and previews the document for
    ''' the current grid state.
    ''' </summary>
    Private Sub Printaj()
        ' 1 - HEADER
        ' page header 1 (Navigacija - Search i sl.)
        Dim HeaderContentRow1 As String = "Primjer Soft - " & GetFirma.FirmaIme
        ' page header 2 (Naziv Reporta)
        Dim HeaderContentRow2 As String = "Raspoloživi Resursi"
        ' page header 3 (Selekcioni Kriterij)
        Dim HeaderContentRow3 As String = ""

        ' 2 - FOOTER
        ' page footer 1 (Naziv Kompanije, Sva prava zadrzavamo)
        Dim FooterContentRow1 As String = My.Application.Info.Copyright
        ' page footer 2 (Paginacija)
        Dim FooterContentRow2 As String = "[Page # of Pages #]"
        ' page footer 3 (Vrijeme, Korisnik)
        Dim FooterContentRow3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The footer shows the user's first name and surname initial, plus the current time when
        ' the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima Then
            FooterContentRow3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            FooterContentRow3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Clear is needed before AddRange, otherwise each print would add three more lines to the
        ' shared header and footer.
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()

        ' write the page header
        hf.Header.Content.AddRange(New String() {HeaderContentRow1, HeaderContentRow2, HeaderContentRow3})

        ' write the page footer
        hf.Footer.Content.AddRange(New String() {FooterContentRow1, FooterContentRow2, FooterContentRow3})

        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Only the structure depends on the focused rate, so the rates grid itself is not reloaded.
    ''' </summary>
    Private Sub GView_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PopulateGVStruktura()
    End Sub

#End Region

#Region "Info_DT"

    ''' <summary>
    ''' Builds a per-row occupancy table from the pivot's data cells and shows it as a report
    ''' preview. The day count is inclusive, so days 1 to 11 give 11.
    ''' </summary>
    Private Sub Info_DT()
        ' Uzmi Dane
        Dim OdDat As Date = Me.cboOdDat.EditValue
        Dim DoDat As Date = Me.cboDoDat.EditValue

        ' Razmak Za Datum
        Dim RuleTitle As String = ""
        Dim RulePeriod As Integer = 0
        Dim RuleMonth As String = ""
        Dim UkDana As Long = DateDiff(DateInterval.Day, OdDat, DoDat, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1

        Dim br_zaz As Integer = 0
        Dim br_sl As Integer = 0

        Dim I As Integer = 0
        Dim J As Integer = 0

        Dim UkSlobodno As Integer = 0
        Dim UkZauzeto As Integer = 0

        'Pripremi tabelu
        Dim Rezultat As New DataTable

        ' Add column to the table
        Rezultat.Columns.Add("F1", GetType(String))
        Rezultat.Columns.Add("F2", GetType(String))
        Rezultat.Columns.Add("F3", GetType(String))
        Rezultat.Columns.Add("F4", GetType(String))
        Rezultat.Columns.Add("F5", GetType(String))

        ' Header
        RuleTitle = ("Pregled zauzetosti za period: " & FormatDateTime(Me.cboOdDat.EditValue, DateFormat.ShortDate) & " do " & FormatDateTime(Me.cboDoDat.EditValue, DateFormat.ShortDate) & " Ukupan Broj Dana: " & UkDana)


        ' Create the new row
        Dim tblRow As DataRow

        ' Add row one
        For J = 0 To Me.PG.Cells.RowCount - 1
            br_zaz = 0
            br_sl = 0
            ' The row label is the room-number field value, read from the pivot row.
            RuleMonth = CStr(PG.GetFieldValue(Me.f_Broj, J))

            For I = 0 To Me.PG.Cells.ColumnCount - 1
                ' Only data cells whose column is a plain value are counted, so total columns are
                ' skipped.
                If PG.Cells.GetCellInfo(I, J).ColumnValueType <> PivotGridValueType.Value Then Continue For
                ' A cell equal to "1" counts in the first column and in UkSlobodno. An empty or
                ' null cell counts in the second column and in UkZauzeto. Any other value, such as
                ' 0 or a negative number, counts in neither.
                If PG.GetCellValue(I, J) = "1" Then br_zaz += 1 : UkSlobodno += 1 Else If NullToPrazno(PG.GetCellValue(I, J)) = "" Then br_sl += 1 : UkZauzeto += 1
            Next

            ' Add Row
            tblRow = Rezultat.NewRow
            tblRow.Item(0) = RuleMonth
            tblRow.Item(1) = br_zaz
            tblRow.Item(2) = br_sl
            ' Computed against all days in the period. For example, 4 empty cells over 11 days
            ' gives 36.36.
            tblRow.Item(3) = FormatNumber(br_sl / UkDana * 100, 2)
            tblRow.Item(4) = ""
            Rezultat.Rows.Add(tblRow)
        Next

        ' Nacini Prosjek
        tblRow = Rezultat.NewRow
        tblRow.Item(0) = "Prosječno zauzeto %"
        ' The summary percentage uses only the counted cells, not the day total: UkZauzeto /
        ' (UkSlobodno + UkZauzeto) × 100.
        tblRow.Item(1) = FormatNumber(UkZauzeto / (UkSlobodno + UkZauzeto) * 100, 2)
        tblRow.Item(2) = ""
        tblRow.Item(3) = ""
        tblRow.Item(4) = ""
        Rezultat.Rows.Add(tblRow)

        ' Accept Changes
        Rezultat.AcceptChanges()

        ' Hard Headeri Tipa
        Dim HcTitle As String = "SOBA"
        ' These titles go to LocalListReport in column order F1 to F4. F5 gets an empty title and
        ' empty values.
        Dim MtTitle As String = "SLOBODNO"
        Dim RuleC2 As String = "ZAUZETO"
        Dim RuleC3 As String = "ZAUZETO %"
        Dim RuleC4 As String = ""

        ' Send To Report
        Dim Report As New LocalListReport(RuleTitle, HcTitle, MtTitle, RuleC2, RuleC3, RuleC4, Rezultat)

        ' Show Print Preview
        Dim Printer As New DevExpress.XtraReports.UI.ReportPrintTool(Report, False)
        Printer.ShowRibbonPreview()

        Rezultat.Dispose()

    End Sub

#End Region

#Region "Info"

    ''' <summary>
    ''' Builds the same per-row counts as Info_DT as plain text and shows it through MyNotePad
    ''' instead of a report.
    ''' </summary>
    Private Sub Info()
        ' Odgovor
        Dim Odgovor As String = "Pregled zauzetosti za period: " & Me.cboOdDat.EditValue & " do " & Me.cboDoDat.EditValue & vbCrLf

        ' Razmak Za Datum
        Dim RuleTitle As String = ""
        Dim RulePeriod As Integer = 0
        Dim RuleMonth As String = ""
        ' The period is counted inclusively, as in Info_DT: DateDiff + 1.
        Dim UkDana As Long = DateDiff(DateInterval.Day, Me.cboOdDat.EditValue, Me.cboDoDat.EditValue, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1

        Dim br_zaz As Integer = 0
        Dim br_sl As Integer = 0

        Dim I As Integer = 0
        Dim J As Integer = 0

        Dim UkSlobodno As Integer = 0
        Dim UkZauzeto As Integer = 0

        Odgovor &= "Pregled zauzetosti za period: " & Me.cboOdDat.EditValue & " do " & Me.cboDoDat.EditValue & " Ukupan Broj Dana: " & UkDana & vbCrLf & vbCrLf

        For J = 0 To Me.PG.Cells.RowCount - 1
            br_zaz = 0
            br_sl = 0
            RuleMonth = CStr(PG.GetFieldValue(Me.f_Broj, J))
            For I = 0 To Me.PG.Cells.ColumnCount - 1
                If PG.Cells.GetCellInfo(I, J).ColumnValueType <> PivotGridValueType.Value Then Continue For
                ' Uses the same counting rule as Info_DT: "1" in the first count, empty or null in
                ' the second, and any other value ignored.
                If PG.GetCellValue(I, J) = "1" Then br_zaz += 1 : UkSlobodno += 1 Else If NullToPrazno(PG.GetCellValue(I, J)) = "" Then br_sl += 1 : UkZauzeto += 1
            Next
            Odgovor &= "Soba:" & RuleMonth & "  Slobodno:" & br_zaz & "  Zauzeto:" & br_sl & "  %:" & FormatNumber(br_sl / UkDana * 100, 2) & vbCrLf
        Next

        Odgovor &= "Prosječno zauzeto % " & FormatNumber(UkZauzeto / (UkSlobodno + UkZauzeto) * 100, 2)

        ' Prezentiraj Na Ekran
        MyNotePad(Odgovor)

    End Sub

#End Region

#Region "CSV"

    ''' <summary>
    ''' Exports the per-row counts as semicolon-separated text, with one line per pivot row after
    ''' the header.
    ''' </summary>
    Private Sub CSV()
        ' header 
        Dim CSV As String = "Soba;Slobodni;Zauzeti;PostoZauzeto" & vbCrLf

        ' Razmak Za Datum
        Dim RuleTitle As String = ""
        Dim RulePeriod As Integer = 0
        Dim RuleMonth As String = ""
        Dim UkDana As Long = DateDiff(DateInterval.Day, Me.cboOdDat.EditValue, Me.cboDoDat.EditValue, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1

        Dim br_zaz As Integer = 0
        Dim br_sl As Integer = 0

        Dim I As Integer = 0
        Dim J As Integer = 0

        Dim UkSlobodno As Integer = 0
        Dim UkZauzeto As Integer = 0

        For J = 0 To Me.PG.Cells.RowCount - 1
            br_zaz = 0
            br_sl = 0
            RuleMonth = CStr(PG.GetFieldValue(Me.f_Broj, J))
            For I = 0 To Me.PG.Cells.ColumnCount - 1
                If PG.Cells.GetCellInfo(I, J).ColumnValueType <> PivotGridValueType.Value Then Continue For
                ' Unlike Info_DT, every day cell that is not "1" counts toward the second total,
                ' including empty and negative cells.
                If PG.GetCellValue(I, J) = "1" Then br_zaz += 1 : UkSlobodno += 1 Else br_sl += 1 : UkZauzeto += 1
            Next
            ' FormatNumber uses the current culture, so a line looks like "101;7;4;36,36" where
            ' the decimal separator is a comma.
            CSV &= RuleMonth & ";" & br_zaz & ";" & br_sl & ";" & FormatNumber(br_sl / UkDana * 100, 2) & vbCrLf
        Next

        ' save file
        Dim strDesktop As String = My.Computer.FileSystem.SpecialDirectories.Desktop
        ' Only the file name "Export.csv" is passed to the dialog through GetFileName. The desktop
        ' path is not set as its folder.
        If strDesktop.EndsWith("\") Then strDesktop &= "Export.csv" Else strDesktop &= "\Export.csv"

        ' Encoding.GetBytes adds no byte-order mark, so the file is UTF-8 without a preamble.
        Dim fileData As Byte() = System.Text.Encoding.UTF8.GetBytes(CSV)
        Dim saveDialog As New Windows.Forms.SaveFileDialog
        saveDialog.Title = "Save CSV File"
        saveDialog.FilterIndex = 0
        saveDialog.DefaultExt = "csv"
        saveDialog.Filter = "CSV Files (*.csv)|*.csv"
        saveDialog.AddExtension = True
        saveDialog.OverwritePrompt = True
        saveDialog.FileName = System.IO.Path.GetFileName(strDesktop)

        If saveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file is written only when the user confirms the dialog. OverwritePrompt asks
            ' before an existing file is replaced.
            System.IO.File.WriteAllBytes(saveDialog.FileName, fileData)
        End If

    End Sub

#End Region

#Region "Delegat Za UpitResursi"
    'Delegat za vraćanje podataka UpitResursi formi
    Private _SetResourcesCallBack As SetResourcesDelegat
    ''' <summary>
    ''' Must be set before the form is shown. Otherwise Prenesi returns at once and the transfer
    ''' button does nothing.
    ''' </summary>
    Public WriteOnly Property SetResourcesCallBack() As SetResourcesDelegat
        Set(ByVal value As SetResourcesDelegat)
            _SetResourcesCallBack = value
        End Set
    End Property

#End Region

End Class
