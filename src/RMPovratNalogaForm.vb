' Reverses posted goods orders for one warehouse type, myVS. On load it fills the warehouse lookup
' and the year list, then the grid of order types (VN) for the period. Focusing a VN row loads
' that type's orders. The show button fetches the documents of the focused order on the chosen
' warehouse through PovratNaloga_Grid. The reverse button confirms, calls PovratNaloga_Povrat, and
' on an empty reply reloads the orders and clears the documents. myPERIOD is an SQL filter
' fragment shared by both list loads, and isLoading keeps the event handlers quiet while Load
' fills the controls.
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' Povrat (rasknjizavanje) naloga robnog poslovanja: izbor godine, vrste naloga i naloga; PovratNaloga_Grid
''' pokazuje dokumente naloga za izabrano skladiste, PovratNaloga_Povrat vraca nalog. Vrsta skladista je myVS.
''' </summary>
Public Class RMPovratNalogaForm
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Starts at the current year; cboGodine_SelectedIndexChanged later replaces the year.
    ''' </summary>
    Dim myPERIOD As String = " AND YEAR(GKM_DATNALOG) = " & Year(Now)
    Dim isLoading As Boolean

    Private Sub RMPovratNalogaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set so that filling cboGodine and binding grids does not run the selection and focus
        ' handlers early.
        isLoading = True
        Resursi()
        lueSkladiste.Properties.DataSource = classSklad.PopulateLookupSklad(myVS, -1)
        lueSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        lueSkladiste.Properties.ValueMember = "SKL_ID"
        Dim godine As String() = classGKDnevni.PopulateCboGodineKufKif()
        cboGodine.Properties.Items.Clear()
        For Each godina As String In godine
            cboGodine.Properties.Items.Add(godina)
        Next
        If godine.Length > 0 Then cboGodine.SelectedIndex = 0
        isLoading = False
        ' Runs after isLoading is cleared, so binding the VN grid can fire FocusedRowChanged and
        ' load that type's orders.
        PopulateVN()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Only the warehouse and retail types get their own title text; any other value falls to the
    ''' last branch.
    ''' </summary>
    Private Sub Resursi()
        ' Naziv vrste skladista kao u naslovu RMTopArtikliReport.
        If myVS = VrsteSkladista.VeleprodajnoSkladiste Then
            Text = "Povrat naloga - " & LR(73)
        ElseIf myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            Text = "Povrat naloga - " & LR(86)
        Else
            Text = "Povrat naloga - " & LR(88)
        End If
        btnIzlaz.Text = LR(15, 0)
    End Sub

    Private Sub PopulateVN()
        Dim objDS As DataSet = classServisiRM.PopulateGridNaloga(myPERIOD)
        ' If the service returns nothing or no tables, the grid keeps its previous data.
        If objDS IsNot Nothing AndAlso objDS.Tables.Count > 0 Then gcVN.DataSource = objDS.Tables(0)
    End Sub

    Private Sub PopulateNalozi()
        ' A negative handle means no data row is focused, so there is no VN to filter by.
        If gvVN.FocusedRowHandle < 0 Then Exit Sub
        Dim objDS As DataSet = classServisiRM.PopulateGridNaloga_ZaVN(gvVN.GetFocusedRowCellValue("VN"), myPERIOD)
        If objDS IsNot Nothing AndAlso objDS.Tables.Count > 0 Then gcNalozi.DataSource = objDS.Tables(0)
    End Sub

    Private Sub cboGodine_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboGodine.SelectedIndexChanged
        If isLoading Then Exit Sub
        ' The year text goes through CInt before being concatenated, so only a number reaches the
        ' filter. Non-numeric text throws here.
        myPERIOD = " AND YEAR(GKM_DATNALOG) = " & CInt(cboGodine.Text)
        PopulateVN()
    End Sub

    Private Sub gvVN_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvVN.FocusedRowChanged
        If isLoading Then Exit Sub
        PopulateNalozi()
    End Sub

    ''' <summary>
    ''' Each service call gets a fresh client with the auto-login credentials and the resolved
    ''' endpoint; it is closed only after a successful call.
    ''' </summary>
    Private Function NoviKlijent() As CloudRMServisi.CloudRMServisiClient
        Dim ws As New CloudRMServisi.CloudRMServisiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Return ws
    End Function

    Private Function IzabraniNalog() As DataRow
        ' Both actions need a focused order and a warehouse, and both share one warning. Returning
        ' Nothing tells the caller to stop.
        If gvNalozi.FocusedRowHandle < 0 OrElse lueSkladiste.EditValue Is Nothing Then
            WarningMessage(LR(175, -1))
            Return Nothing
        End If
        Return gvNalozi.GetFocusedDataRow()
    End Function

    ''' <summary>Dokumenti izabranog naloga na izabranom skladistu.</summary>
    Friend Sub PopulateDokumenti()
        Dim dr As DataRow = IzabraniNalog()
        If dr Is Nothing Then Exit Sub
        Dim sOdgovor As String = ""
        Dim dt As DataTable = Nothing
        Try
            Dim ws As CloudRMServisi.CloudRMServisiClient = NoviKlijent()
            ' sOdgovor is passed by reference and receives the service's message. The GNC checkbox
            ' is sent as 1 or 0.
            dt = ws.PovratNaloga_Grid(gFirmaGUID, NullToPrazno(dr("VN")), NullToPrazno(dr("NALOG")), CDate(dr("DATNALOG")), CShort(lueSkladiste.EditValue),
                                      CShort(myVS), txtBrojDok.Text.Trim, CShort(If(chkGNC.Checked, 1, 0)), sOdgovor)
            ws.Close()
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("PovratNaloga_Grid", ex.ToString)
            Exit Sub
        End Try
        ' The warning does not stop binding, so the grid still shows whatever table came back.
        If sOdgovor <> "" Then WarningMessage(sOdgovor)
        ' Clearing columns first lets the grid build columns for the returned table's schema
        ' instead of keeping those of an earlier result.
        gvDokumenti.Columns.Clear()
        gcDokumenti.DataSource = dt
    End Sub

    Private Sub btnPrikazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrikazi.Click
        PopulateDokumenti()
    End Sub

    Private Sub btnPovrat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPovrat.Click
        Dim dr As DataRow = IzabraniNalog()
        If dr Is Nothing Then Exit Sub
        ' ShowYesNo records the answer in gYesNo, which the next line checks.
        ShowYesNo(LR(489, -1) & ": " & NullToPrazno(dr("VN")) & "-" & NullToPrazno(dr("NALOG")), "?")
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub

        Dim odgovor As Integer = 0
        Dim poruka As String = ""
        SetHourGlass(True)
        Try
            Dim ws As CloudRMServisi.CloudRMServisiClient = NoviKlijent()
            poruka = ws.PovratNaloga_Povrat(gFirmaGUID, NullToPrazno(dr("VN")), NullToPrazno(dr("NALOG")), CDate(dr("DATNALOG")), CShort(lueSkladiste.EditValue),
                                            CShort(myVS), txtBrojDok.Text.Trim, CShort(If(chkGNC.Checked, 1, 0)), odgovor)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("PovratNaloga_Povrat", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' An empty message means the reversal went through. The orders are reloaded and the old
        ' documents cleared, since they no longer match.
        If NullToPrazno(poruka) <> "" Then
            WarningMessage(poruka)
        Else
            PopulateNalozi()
            gcDokumenti.DataSource = Nothing
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
