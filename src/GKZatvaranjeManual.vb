' Lets the user match payments to invoices by hand for one partner at a time, for customers or
' suppliers. Focus changes drive a reload chain: a new partner reloads its invoices and free
' payments, and a new invoice reloads the payments already tied to it. Linking, unlinking and the
' automatic service run each end with UcitajRacune, which rebuilds all three dependent grids from
' the focused partner. The current partner and invoice are always read from the focused grid rows
' and are never stored in fields.
Imports System.ServiceModel

''' <summary>
''' Rucno zatvaranje racuna kupaca (myPosiljalac 1) ili dobavljaca (2): partneri (GK_Rucno_Partneri),
''' racuni partnera (GK_Rucno_Racuni), uplate vezane za racun (GK_Rucno_Uplate_Vezane) i slobodne
''' uplate (GK_Rucno_Uplate_Slobodne), kroz clsZatvaranjeStavki. Vezi/Razduzi vezuju slobodnu
''' uplatu za racun ili je skidaju s njega; Automatski zatvara partnera servisom (GK_Rucno_Auto).
''' </summary>
Public Class GKZatvaranjeManual
    Friend myPosiljalac As Integer

    ''' <summary>
    ''' Any value other than 2 counts as customers, so an unset sender defaults to customers.
    ''' </summary>
    Private ReadOnly Property isKupci As Boolean
        Get
            Return myPosiljalac <> 2
        End Get
    End Property

    Private Sub GKZatvaranjeManual_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        Text = If(isKupci, "Rucno zatvaranje - kupci", "Rucno zatvaranje - dobavljaci")
        chkSamoOtvoreni.Checked = True
        GCPartneri.DataSource = clsZatvaranjeStavki.PopulateGridPartnera(CStr(myPosiljalac))
        UcitajRacune()
    End Sub

    Private Function Partner() As String
        Dim red As DataRow = GVPartneri.GetFocusedDataRow
        If red Is Nothing Then Return ""
        ' Uses P_SIFRA when it is present, otherwise the first column; with no focused row the
        ' code is empty.
        Return NullToPrazno(red(If(red.Table.Columns.Contains("P_SIFRA"), "P_SIFRA", red.Table.Columns(0).ColumnName)))
    End Function

    Private Function RacunID() As Integer
        Dim red As DataRow = GVRacuni.GetFocusedDataRow
        ' 0 means there is no usable invoice, and it blocks linking, unlinking and the
        ' tied-payment load.
        If red Is Nothing OrElse Not red.Table.Columns.Contains("ID") Then Return 0
        Return CInt(NullToNula(red("ID")))
    End Function

    Friend Sub UcitajRacune()
        Dim sifra As String = Partner()
        ' With no partner both grids are cleared, and UcitajVezane then clears the tied grid
        ' because no invoice row is focused.
        If sifra = "" Then
            GCRacuni.DataSource = Nothing
            GCSlobodne.DataSource = Nothing
        Else
            GCRacuni.DataSource = clsZatvaranjeStavki.PopulateGridRacunaPartnera(sifra, isKupci, chkSamoOtvoreni.Checked)
            GCSlobodne.DataSource = clsZatvaranjeStavki.PopulateGridSlobodneUplate(sifra, isKupci)
        End If
        ' Called last so the tied payments match whichever invoice is focused in the reloaded
        ' list.
        UcitajVezane()
    End Sub

    Private Sub UcitajVezane()
        Dim id As Integer = RacunID()
        GCVezane.DataSource = If(id = 0, Nothing, clsZatvaranjeStavki.PopulateGridVezaneUplate(id, isKupci))
    End Sub

    Private Sub GVPartneri_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVPartneri.FocusedRowChanged
        UcitajRacune()
    End Sub

    Private Sub GVRacuni_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVRacuni.FocusedRowChanged
        UcitajVezane()
    End Sub

    Private Sub chkSamoOtvoreni_CheckedChanged(sender As Object, e As EventArgs) Handles chkSamoOtvoreni.CheckedChanged
        ' The open-only filter changes which invoices are listed, so the whole chain reloads.
        UcitajRacune()
    End Sub

    Private Sub btnVezi_Click(sender As Object, e As EventArgs) Handles btnVezi.Click
        Dim uplata As DataRow = GVSlobodne.GetFocusedDataRow
        ' Both a focused free payment and a focused invoice are needed.
        If uplata Is Nothing OrElse RacunID() = 0 Then Exit Sub
        clsZatvaranjeStavki.UpdateVezni(CInt(NullToNula(uplata("ID"))), RacunID)
        ' Reloading refreshes all three grids after the change.
        UcitajRacune()
    End Sub

    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        Dim uplata As DataRow = GVVezane.GetFocusedDataRow
        If uplata Is Nothing OrElse RacunID() = 0 Then Exit Sub
        clsZatvaranjeStavki.RazduziVezni(CInt(NullToNula(uplata("ID"))), RacunID)
        UcitajRacune()
    End Sub

    Private Sub btnAutomatski_Click(sender As Object, e As EventArgs) Handles btnAutomatski.Click
        Dim sifra As String = Partner()
        ' With no focused partner nothing is sent.
        If sifra = "" Then Exit Sub
        Try
            SetHourGlass(True)
            Dim xws As New CloudGK.CloudGKClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
            Dim poruka As String = xws.GK_Rucno_Auto(gFirmaGUID, sifra, isKupci)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            GlobalServiceMessage("GKZatvaranjeManual-Automatski", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' Runs after the Try block, so the grids reload even when the service call failed.
        UcitajRacune()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
