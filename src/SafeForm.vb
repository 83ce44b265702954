' Holds one form in two modes, tracked by isNew and mySafID: Novi clears the editors for a new
' deposit, and clicking a grid row runs Izmjeni, which loads that record and locks the partner
' field. Snimi and Brisi each call the service through a fresh client from Klijent. When the call
' succeeds, they reload the grid and return to new-entry mode. Save, delete and print all act on
' the focused grid row. Polje lets every row read accept alternative column names.
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

''' <summary>
''' Sef (stvari gostiju predane na cuvanje) hotelskog objekta gHotel_ObjekatID: lista kroz
''' Safe_PopulateGrid, prijem i povrat kroz Safe_Save, brisanje kroz Safe_Brisi, potvrda kroz
''' SefSingleReport (Safe_Print).
''' </summary>
Public Class SafeForm
    Friend myPosiljalac As String = ""
    Private isNew As Boolean = True
    Private mySafID As Integer = 0
    Private dsMain As New DataSet

    ''' <summary>
    ''' Each call builds a new client with the global auto-login credentials and the address from
    ''' Get_BL_Service_URI; every caller closes it after one request.
    ''' </summary>
    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub SafeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(2014, -1) & " (Front Desk:" & gHotel_ObjekatID & ")"
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        lblPartner.Text = LR(203, -1)
        lblDatumIn.Text = LR(209, -1)
        lblDatumOut.Text = LR(56, -1)
        lblOpisIn.Text = LR(337, -1)
        lblOpisOut.Text = LR(337, -1)
        PopulateGrid()
        Novi()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        ' If the service call throws, the method exits here, so dsMain and the grid binding keep
        ' their earlier values.
        Try
            Dim xws = Klijent()
            dsMain = xws.Safe_PopulateGrid(gFirmaGUID, gHotel_ObjekatID)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SafeForm-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        ' A null result, or one with no tables, leaves the grid showing the previous data.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    ''' <summary>
    ''' Returns the value from the first listed column that exists in the row's table, or Nothing if
    ''' none exists; for a table with only an ID column, Polje(Red, "SAF_ID", "ID") returns
    ''' Red("ID"). A column that exists but holds no value gives DBNull, not Nothing, and Red must
    ''' not be Nothing.
    ''' </summary>
    Private Shared Function Polje(ByVal Red As DataRow, ByVal ParamArray Imena() As String) As Object
        For Each Ime As String In Imena
            If Red.Table.Columns.Contains(Ime) Then Return Red(Ime)
        Next
        Return Nothing
    End Function

    ''' <summary>Novi prijem: danasnji datum prijema, povrat jos prazan.</summary>
    Private Sub Novi()
        isNew = True
        mySafID = 0
        txtPartner.Text = ""
        txtPartner.Enabled = True
        deDatumIn.EditValue = Now.Date
        txtOpisIn.Text = ""
        deDatumOut.EditValue = Nothing
        txtOpisOut.Text = ""
        txtPartner.Focus()
    End Sub

    ''' <summary>Izabrani zapis: prijem ostaje kakav je, povrat se upisuje (danas ako nije).</summary>
    Private Sub Izmjeni()
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        isNew = False
        mySafID = CInt(NullToNula(Polje(Red, "SAF_ID", "ID")))
        txtPartner.Text = NullToPrazno(Polje(Red, "PartnerID", "Partner"))
        txtPartner.Enabled = False
        deDatumIn.EditValue = Polje(Red, "DatumIn")
        txtOpisIn.Text = NullToPrazno(Polje(Red, "OpisIn"))
        Dim dOut As Object = Polje(Red, "DatumOut")
        ' A missing column gives Nothing and an empty cell gives DBNull; in both cases the return
        ' date defaults to today.
        deDatumOut.EditValue = If(dOut Is Nothing OrElse IsDBNull(dOut), CObj(Now.Date), dOut)
        txtOpisOut.Text = NullToPrazno(Polje(Red, "OpisOut"))
    End Sub

    Friend Function Snimi() As Boolean
        If txtPartner.Text.Trim = "" OrElse deDatumIn.EditValue Is Nothing Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblPartner.Text & vbCrLf & " - " & lblDatumIn.Text)
            Return False
        End If
        Dim Korisnik As String = GetUser.Ime & " " & GetUser.Prezime
        ' An empty return date is sent as Date.MinValue, paired with an empty return user.
        Dim DatumOut As Date = If(deDatumOut.EditValue Is Nothing, Date.MinValue, CDate(deDatumOut.EditValue))
        Dim UserOut As String = If(deDatumOut.EditValue Is Nothing, "", Korisnik)
        Dim sMessage As String = ""
        Try
            Dim xws = Klijent()
            ' For edits, the intake user is read from whichever row is focused at save time; the
            ' If operator evaluates only the chosen branch, so a new entry never touches the row.
            ' The returned ID replaces mySafID before sMessage is checked, and a non-empty
            ' sMessage counts as a refusal.
            mySafID = xws.Safe_Save(gFirmaGUID, isNew, mySafID, gHotel_ObjekatID, CDate(deDatumIn.EditValue), If(isNew, Korisnik, NullToPrazno(Polje(GView.GetFocusedDataRow, "UserIn"))), txtOpisIn.Text,
                                    DatumOut, UserOut, txtOpisOut.Text, Nothing, "", txtPartner.Text.Trim, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SafeForm-Snimi", ex.ToString)
            Return False
        End Try
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Return False
        End If
        Sviraj("STAVKA")
        PopulateGrid()
        Novi()
        Return True
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        Dim ID As Integer = CInt(NullToNula(Polje(Red, "SAF_ID", "ID")))
        ' ShowYesNo reports the answer through the global gYesNo; only NO stops the delete, so any
        ' other value continues.
        ShowYesNo(LR(2362, -1) & " " & ID, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = xws.Safe_Brisi(gFirmaGUID, ID)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SafeForm-Brisi", ex.ToString)
            Return False
        End Try
        ' A non-empty string from Safe_Brisi is an error text, and the grid is then left as it
        ' was.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Novi()
        Return True
    End Function

    Private Sub Printaj()
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        ' The report is built for the focused record's ID, which is read under either column name.
        Dim MyReport As XtraReport = New SefSingleReport(CInt(NullToNula(Polje(Red, "SAF_ID", "ID"))))
        Dim PrintTool As New ReportPrintTool(MyReport, False)
        PrintTool.ShowRibbonPreview()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Negative row handles, such as group rows, do not load a record.
        If e.RowHandle >= 0 Then Izmjeni()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
