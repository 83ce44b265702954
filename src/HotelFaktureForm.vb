' Builds a sales invoice from the items a hotel front desk has pending, for a customer code the
' user types. The pending items are loaded into dsMain and bound to a multi-select grid. Kreiraj
' copies only the highlighted rows into a new single-table DataSet and sends them with the
' customer and posting date, then reloads the source list. Saldo queries the customer's card and
' cash balances separately. Each call builds its own service client through Klijent, using the
' global credentials and endpoint.
Imports System.ServiceModel

''' <summary>
''' Kreiranje fakture iz hotela gHotel_ObjekatID: izvor (stavke za fakturisanje) kroz
''' Fakture_PopulateGridSource, saldo kupca kroz Fakture_GetSaldo, faktura od izabranih stavki
''' za kupca kroz Fakture_NovaFaktura na skladistu objekta (gHotel_SkladisteID, gHotel_SkladisteMiniID),
''' kao faktura vrste tog skladista.
''' </summary>
Public Class HotelFaktureForm
    ''' <summary>
    ''' Holds the last loaded source; Kreiraj clones the schema of its first table, so creating
    ''' before any successful load returns 0.
    ''' </summary>
    Private dsMain As New DataSet

    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub HotelFaktureForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = Me.Text & " (Front Desk:" & gHotel_ObjekatID & ")"
        btnIzlaz.Text = LR(56, 1)
        GView.OptionsSelection.MultiSelect = True
        ' The posting date defaults to today without a time part.
        deDPO.EditValue = Now.Date
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim sMessage As String = ""
        Try
            Dim xws = Klijent()
            dsMain = xws.Fakture_PopulateGridSource(gFirmaGUID, gHotel_ObjekatID, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("HotelFaktureForm-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        If sMessage <> "" Then WarningMessage(sMessage)
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    ''' <summary>Saldo kupca: kartica i blagajna.</summary>
    Friend Sub Saldo()
        ' With no customer code nothing is queried, and the label keeps its last text.
        If txtKupac.Text.Trim = "" Then Exit Sub
        Dim Kartica, Blagajna As Decimal
        Dim vrati As String
        Try
            Dim xws = Klijent()
            ' Kartica and Blagajna are filled by reference; the returned string is a message, not
            ' a balance.
            vrati = xws.Fakture_GetSaldo(gFirmaGUID, gHotel_ObjekatID, txtKupac.Text.Trim, 0, Kartica, Blagajna)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("HotelFaktureForm-Saldo", ex.ToString)
            Exit Sub
        End Try
        If NullToPrazno(vrati) <> "" Then WarningMessage(vrati)
        ' In an English culture, balances 1234.5 and -20 show as "Kartica: 1,234.50   Blagajna:
        ' -20.00".
        lblSaldo.Text = String.Format("Kartica: {0:N2}   Blagajna: {1:N2}", Kartica, Blagajna)
    End Sub

    ''' <summary>Faktura od izabranih stavki izvora; vraca broj nove fakture (0 kad nije kreirana).</summary>
    Friend Function Kreiraj() As Integer
        If txtKupac.Text.Trim = "" Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblKupac.Text)
            Return 0
        End If
        If dsMain Is Nothing OrElse dsMain.Tables.Count = 0 Then Return 0
        Dim StaDS As New DataSet
        Dim dt As DataTable = dsMain.Tables(0).Clone
        ' Only real data rows are taken, and negative handles are skipped; ImportRow carries
        ' values and row state into the cloned table.
        For Each h As Integer In GView.GetSelectedRows
            If h >= 0 Then dt.ImportRow(GView.GetDataRow(h))
        Next
        ' With nothing selected, no invoice is made and no message is shown.
        If dt.Rows.Count = 0 Then Return 0
        StaDS.Tables.Add(dt)
        ' The invoice is of the kind of the hotel's warehouse: VD 21 wholesale, 22 retail (20 + VS).
        Dim VS As Short = VrsteSkladista.MaloprodajnoSkladiste
        ' If the warehouse is not in the cache, the retail kind stays as the default.
        Dim drSklad As DataRow = classSklad.cacheSklad.Rows.Find(CShort(NullToNula(gHotel_SkladisteID)))
        If drSklad IsNot Nothing Then VS = CShort(drSklad("SKL_VRSTA_SKLADISTA"))
        Dim sMessage As String = ""
        Dim ID As Integer
        Try
            Dim xws = Klijent()
            ' An empty second DataSet is passed next to the items, and the customer code is sent
            ' twice.
            ID = xws.Fakture_NovaFaktura(gFirmaGUID, gHotel_ObjekatID, CInt(NullToNula(gHotel_SkladisteID)), CInt(NullToNula(gHotel_SkladisteMiniID)),
                                         VS, CShort(20 + VS), "", StaDS, New DataSet, txtKupac.Text.Trim, "", txtKupac.Text.Trim,
                                         CDate(deDPO.EditValue), 0, 0, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("HotelFaktureForm-Kreiraj", ex.ToString)
            Return 0
        End Try
        ' A service message counts as a failure even when an ID came back, and the source is then
        ' not reloaded.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Return 0
        End If
        InfoMessage(btnKreiraj.Text & ": " & ID)
        ' The source reloads only on success, so a failed attempt keeps the user's selection.
        PopulateGrid()
        Return ID
    End Function

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnSaldo_Click(sender As Object, e As EventArgs) Handles btnSaldo.Click
        Saldo()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Kreiraj()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
