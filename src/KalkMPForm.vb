' Lets the user work out retail prices for a list of rows, one per SKL_ID, fetched from the
' CloudRMServisi3 service, and hands the edited rows back to the caller. The caller fills the
' Friend fields, then Load picks the base value from the saved KalkMPOsnovica setting and
' PopulateGrid fetches the rows. Each grid edit flags its row and runs Racunaj. Racunaj either
' builds the price forward from base, ZT % and margin %, or works back from a typed MPC, and can
' copy the result to every later row. Snimi gathers the flagged rows into a DataTable, saves the
' checkbox and radio choices as settings, passes the table to DTCallBack and closes the form.
Imports System.ServiceModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Public Class KalkMPForm
    ''' <summary>
    ''' The caller sets these before the form loads. Load reads myNC and myVPC to choose myOsnovica,
    ''' so if they are left at 0, the base sent to the service and saved by Snimi is 0.
    ''' </summary>
    Friend myStaID As Integer = -1
    Friend myOsnovica As Decimal = 0
    Friend myNC As Decimal = 0
    ''' <summary>
    ''' Tax percentage added on top of VPC in Racunaj and passed to KalkMP_Grid. At 25, a VPC of 100
    ''' gives a tax of 25.
    ''' </summary>
    Friend MyPorezPos As Decimal = 0
    Friend myMPC As Decimal = 0
    Friend myVPC As Decimal = 0
    ''' <summary>
    ''' Receives the DataTable built by Snimi. Snimi invokes it unconditionally, so the caller has
    ''' to assign it before the user can save.
    ''' </summary>
    Friend DTCallBack As KnjizenjeDelegat = Nothing
    Friend mySifra As String = ""

    ''' <summary>
    ''' True while code fills the grid or resets flags. CellValueChanged and the ceSvi and
    ''' RGOsnovica handlers return at once while it is set, so loading starts no recalculation or
    ''' second fetch.
    ''' </summary>
    Private myLoading As Boolean = True
    Private myChanging As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Display decimals match the precision Racunaj uses for each value: gZ for base and VPC,
        ' 10 for tax, 2 for percentages and MPC.
        colKMP_OSNOVICA.DisplayFormat.FormatString = "n" & gZ
        colKMP_ZAV_POSTO.DisplayFormat.FormatString = "n" & 2
        colKMP_MAR_POSTO.DisplayFormat.FormatString = "n" & 2
        colKMP_VPC.DisplayFormat.FormatString = "n" & gZ
        colKMP_POREZ.DisplayFormat.FormatString = "n" & 10
        colKMP_MPC.DisplayFormat.FormatString = "n" & 2
        colSKC_CIJENASA.DisplayFormat.FormatString = "n" & 2
    End Sub

    Private Sub KalkMPForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        myLoading = True

        Resursi()

        ' A saved value of "1" means base NC and selects the second radio item. Anything else, or
        ' no setting, means base VPC. Changing RGOsnovica here does not refetch, because myLoading
        ' is still True.
        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPOsnovica.ToString) Then
            If FirmaSettings.Item(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "1" Then
                myOsnovica = myNC
                RGOsnovica.EditValue = CShort(1)
            Else
                myOsnovica = myVPC
            End If
        Else
            myOsnovica = myVPC
        End If

        ' Restores the copy-to-following-rows choice that Snimi saves.
        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPSvi.ToString) Then
            If FirmaSettings.Item(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "1" Then
                ceSvi.Checked = True
            End If
        End If

        PopulateGrid()
        myLoading = False

        GControl.Focus()
        GView.Focus()

    End Sub

    Private Sub Resursi()
        Text = LR(3010, -1)
        btnIzlaz.Text = LR(56, -1)
        btnSnimi.Text = LR(162, -1)
        btnPonisti.Text = LR(2759, -1)
        ceSvi.Text = LR(3011, -1)

        colSKL_ID.Caption = LR(1040, -1)
        colSKL_NAZIV.Caption = LR(336, -1)
        colKMP_OSNOVICA.Caption = LR(816, -1)
        colKMP_ZAV_POSTO.Caption = "ZT %"
        colKMP_MAR_POSTO.Caption = LR(1035, -1) & " %"
        colKMP_VPC.Caption = LR(1215, -1)
        colKMP_POREZ.Caption = LR(823, -1)
        colKMP_MPC.Caption = LR(1216, -1)
        colSKC_CIJENASA.Caption = LR(1539, -1)
        colFFLAG.Caption = "Ide"

        ' Item 0 is the VPC base and item 1 the NC base. Elsewhere EditValue 0 is treated as VPC
        ' and any other value as NC.
        RGOsnovica.Properties.Items(0).Description = LR(816, -1) & " " & LR(1215, -1)
        RGOsnovica.Properties.Items(1).Description = LR(816, -1) & " " & LR(1081, -1)

    End Sub

    Private Sub PopulateGrid()

        ' A new client is built for each fetch. It is closed after a successful call and aborted
        ' on an exception, so a faulted channel is not closed normally.
        Dim MyCloud3 As New CloudRMServisi3.CloudRMServisi3Client
        MyCloud3.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyCloud3.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyCloud3.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim ds As New DataSet()
        Dim ErrorMsg As String = ""
        ' The radio value tells the service which base myOsnovica holds.
        Dim mOsn As Short = RGOsnovica.EditValue

        Try
            ds = MyCloud3.KalkMP_Grid(gFirmaGUID, myStaID, myOsnovica, MyPorezPos, gLanguage, mySifra, mOsn, ErrorMsg)
            MyCloud3.Close()
            ' When the service returns an error, the grid keeps its previous data source.
            If ErrorMsg <> "" Then
                WarningMessage(ErrorMsg)
                Exit Sub
            End If

        Catch ex As Exception
            MyCloud3.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' A first row with SKL_ID 0 forces the checkbox on, so edits to that row spread to the
        ' rows below it.
        If ds.Tables(0).Rows.Count > 0 Then
            If ds.Tables(0).Rows.Item(0).Item("SKL_ID") = 0 Then
                ceSvi.Checked = True
            End If
        End If

        GControl.DataSource = ds.Tables(0)

        ds.Dispose()

    End Sub

    Private Sub ceSvi_CheckedChanged(sender As Object, e As EventArgs) Handles ceSvi.CheckedChanged

        If myLoading = True Then Exit Sub

        ' The base is recomputed from the radio choice before refetching. The refetch replaces the
        ' data source, so unsaved edits and flags are lost.
        If RGOsnovica.EditValue = 0 Then
            myOsnovica = myVPC
        Else
            myOsnovica = myNC
        End If

        PopulateGrid()
    End Sub

    Private Sub RGOsnovica_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RGOsnovica.SelectedIndexChanged

        If myLoading = True Then Exit Sub

        If RGOsnovica.EditValue = 0 Then
            myOsnovica = myVPC
        Else
            myOsnovica = myNC
        End If

        PopulateGrid()
    End Sub

    Private Sub GView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GView.CellValueChanged

        If myLoading = True Then Exit Sub
        ' Racunaj writes cells of the grid itself, which raises this event again. The myChanging
        ' guard stops that from recursing. It is cleared once Racunaj returns or fails.
        If myChanging = True Then Exit Sub

        myChanging = True

        ' Flagging the row marks it for Snimi and for the RowStyle highlight. Because myChanging
        ' is already set, this write does not recurse.
        GView.SetFocusedRowCellValue(colFFLAG, 1)

        Try
            ' An edit to MPC runs the backward calculation. An edit to any other column runs
            ' forward from base, ZT and margin.
            If e.Column Is colKMP_MPC Then
                Racunaj(True)
            Else
                Racunaj()
            End If
        Finally
            myChanging = False
        End Try

    End Sub

    Private Sub GView_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GView.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Negative handles are not data rows, so only data rows get the flagged tint.
        If e.RowHandle >= 0 Then
            If View.GetRowCellValue(e.RowHandle, colFFLAG) <> 0 Then
                e.Appearance.BackColor = Color.WhiteSmoke
                e.Appearance.BackColor2 = Color.YellowGreen
            End If
        End If
    End Sub


    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnPonisti_Click(sender As Object, e As EventArgs) Handles btnPonisti.Click

        ' Only the flags are cleared. Computed values stay in the grid, but Snimi skips unflagged
        ' rows. myLoading stops CellValueChanged from flagging them again.
        myLoading = True
        For i = 0 To GView.RowCount - 1
            GView.SetRowCellValue(i, colFFLAG, 0)
        Next
        myLoading = False

    End Sub

    ''' <summary>
    ''' Recalculates the focused row. With Nazad the typed MPC drives VPC, tax and margin; without
    ''' it, base, ZT and margin drive VPC, tax and MPC.
    ''' </summary>
    Private Sub Racunaj(Optional Nazad As Boolean = False)

        Dim OsnS, ZavP, MarP, MPC, MPCS, MPCBS, VPC, IznosPor As Decimal
        OsnS = 0 : ZavP = 0 : MarP = 0 : MPC = 0 : VPC = 0 : MPCS = 0 : IznosPor = 0 : MPCBS = 0

        If GView.FocusedRowHandle >= 0 Then

            OsnS = GView.GetFocusedRowCellValue(colKMP_OSNOVICA)
            ZavP = GView.GetFocusedRowCellValue(colKMP_ZAV_POSTO)
            MarP = GView.GetFocusedRowCellValue(colKMP_MAR_POSTO)
            MPC = GView.GetFocusedRowCellValue(colKMP_MPC)

            ' Both radio branches compute the same way; only the base loaded into the grid
            ' differs.
            If RGOsnovica.EditValue = 0 Then
                'na vpc
                If Nazad = False Then
                    'Izracunaj mpc
                    VPC = FMDec(OsnS * (1 + ZavP / 100) * (1 + MarP / 100), gZ)
                    ' Forward path: VPC = base × (1 + ZT/100) × (1 + margin/100), then tax on top,
                    ' then MPC rounded by Zaokruzi. Example: base 100, ZT 10, margin 20, tax 25
                    ' gives VPC 132, tax 33 and MPCBS 165.
                    IznosPor = FMDec(VPC * MyPorezPos / 100, 10)
                    MPCBS = FMDec(VPC + IznosPor, 2)
                    'zaokruzi mpc
                    MPCS = classServisiRM.Zaokruzi(MPCBS, 2, mySifra)
                    ' Tax is recomputed as the share included in the rounded MPC, so VPC + tax
                    ' equals MPCS even after rounding moves the price. If Zaokruzi keeps 165, tax
                    ' is 165·25/125 = 33 and VPC is 132 again.
                    IznosPor = FMDec(MPCS * MyPorezPos / (MyPorezPos + 100), 10)
                    VPC = FMDec(MPCS - IznosPor, gZ)
                Else
                    'zaokruzi mpc
                    MPCS = classServisiRM.Zaokruzi(MPC, 2, mySifra)
                    ' Backward path example: MPC 150 at 25 % tax gives tax 30 and VPC 120, if
                    ' Zaokruzi keeps 150. ZT is then zeroed, and with a base of 100 the margin
                    ' becomes 20. A base of 0 leaves the margin as it was.
                    IznosPor = FMDec(MPCS * MyPorezPos / (MyPorezPos + 100), 10)
                    VPC = FMDec(MPCS - IznosPor, gZ)
                    'pretpostavimo da je pos marza 0%, uracunata je u nc
                    ZavP = 0
                    If OsnS <> 0 Then MarP = FMDec(((VPC - OsnS) / OsnS) * 100, 2)
                    ' These writes raise CellValueChanged again, which is ignored because
                    ' myChanging is set.
                    GView.SetFocusedRowCellValue(colKMP_ZAV_POSTO, ZavP)
                    GView.SetFocusedRowCellValue(colKMP_MAR_POSTO, MarP)
                End If
            Else
                'na nc
                If Nazad = False Then
                    'Izracunaj mpc
                    VPC = FMDec(OsnS * (1 + ZavP / 100) * (1 + MarP / 100), gZ)
                    IznosPor = FMDec(VPC * MyPorezPos / 100, 10)
                    MPCBS = FMDec(VPC + IznosPor, 2)
                    'zaokruzi mpc
                    MPCS = classServisiRM.Zaokruzi(MPCBS, 2, mySifra)
                    IznosPor = FMDec(MPCS * MyPorezPos / (MyPorezPos + 100), 10)
                    VPC = FMDec(MPCS - IznosPor, gZ)
                Else
                    'zaokruzi mpc
                    MPCS = classServisiRM.Zaokruzi(MPC, 2, mySifra)
                    IznosPor = FMDec(MPCS * MyPorezPos / (MyPorezPos + 100), 10)
                    VPC = FMDec(MPCS - IznosPor, gZ)
                    'pretpostavimo da je pos marza 0%, uracunata je u nc
                    ZavP = 0
                    If OsnS <> 0 Then MarP = FMDec(((VPC - OsnS) / OsnS) * 100, 2)
                    GView.SetFocusedRowCellValue(colKMP_ZAV_POSTO, ZavP)
                    GView.SetFocusedRowCellValue(colKMP_MAR_POSTO, MarP)
                End If
            End If

            ' Rounded MPC, tax and VPC go back into the focused row.
            GView.SetFocusedRowCellValue(colKMP_MPC, MPCS)
            GView.SetFocusedRowCellValue(colKMP_POREZ, IznosPor)
            GView.SetFocusedRowCellValue(colKMP_VPC, VPC)

            ' With the checkbox on, only rows whose handle is greater than the focused row's
            ' receive the same values and a flag. Rows above are untouched.
            If ceSvi.Checked = True Then
                Dim n As Integer = GView.FocusedRowHandle
                For i As Integer = 0 To GView.RowCount - 1
                    If i > n Then
                        GView.SetRowCellValue(i, colKMP_MPC, MPCS)
                        GView.SetRowCellValue(i, colKMP_POREZ, IznosPor)
                        GView.SetRowCellValue(i, colKMP_VPC, VPC)
                        GView.SetRowCellValue(i, colFFLAG, 1)
                        GView.SetRowCellValue(i, colKMP_ZAV_POSTO, ZavP)
                        GView.SetRowCellValue(i, colKMP_MAR_POSTO, MarP)
                    End If
                Next
            End If
            myChanging = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the flagged rows to the caller, stores the current choices in FirmaSettings, then
    ''' closes the form.
    ''' </summary>
    Private Sub Snimi()
        Dim MyT As New DataTable
        MyT.Columns.Add("SKL_ID", GetType(Integer))
        MyT.Columns.Add("SKL_NAZIV", GetType(String))
        MyT.Columns.Add("KMP_OSNOVICA", GetType(Decimal))
        MyT.Columns.Add("KMP_ZAV_POSTO", GetType(Decimal))
        MyT.Columns.Add("KMP_MAR_POSTO", GetType(Decimal))
        MyT.Columns.Add("KMP_VPC", GetType(Decimal))
        MyT.Columns.Add("KMP_POREZ", GetType(Decimal))
        MyT.Columns.Add("KMP_MPC", GetType(Decimal))

        Dim mr As DataRow
        For i As Integer = 0 To GView.RowCount - 1
            ' Only flagged rows are taken. SKL_NAZIV stays empty, and KMP_OSNOVICA gets myOsnovica
            ' for every row instead of the row's grid value.
            If GView.GetRowCellValue(i, colFFLAG) <> "0" Then
                mr = MyT.NewRow
                mr("SKL_ID") = GView.GetRowCellValue(i, colSKL_ID)
                mr("KMP_OSNOVICA") = myOsnovica
                mr("KMP_ZAV_POSTO") = GView.GetRowCellValue(i, colKMP_ZAV_POSTO)
                mr("KMP_MAR_POSTO") = GView.GetRowCellValue(i, colKMP_MAR_POSTO)
                mr("KMP_VPC") = GView.GetRowCellValue(i, colKMP_VPC)
                mr("KMP_POREZ") = GView.GetRowCellValue(i, colKMP_POREZ)
                mr("KMP_MPC") = GView.GetRowCellValue(i, colKMP_MPC)
                MyT.Rows.Add(mr)
            End If
        Next
        ' A missing setting is first created with uBazi 0, then overwritten from the current
        ' checkbox and radio state, so Load restores them next time.
        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPSvi.ToString) = False Then
            Dim fx As New classFirmaSettings
            fx.Naziv = FirmaSettingsEnum.KalkMPSvi.ToString
            fx.Value1 = "0"
            fx.Value2 = ""
            fx.uBazi = 0
            FirmaSettings.Add(fx, FirmaSettingsEnum.KalkMPSvi.ToString)
        End If
        If ceSvi.Checked = True Then
            FirmaSettings.Item(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "1"
        Else
            FirmaSettings.Item(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "0"
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPOsnovica.ToString) = False Then
            Dim fx As New classFirmaSettings
            fx.Naziv = FirmaSettingsEnum.KalkMPOsnovica.ToString
            fx.Value1 = "0"
            fx.Value2 = ""
            fx.uBazi = 0
            FirmaSettings.Add(fx, FirmaSettingsEnum.KalkMPOsnovica.ToString)
        End If
        If RGOsnovica.EditValue = 0 Then
            FirmaSettings.Item(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "0"
        Else
            FirmaSettings.Item(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "1"
        End If

        ' The table goes to the caller first, then it is disposed and the form closes.
        DTCallBack.Invoke(MyT)

        MyT.Dispose()
        Sviraj("STAVKA")
        Close()
    End Sub

End Class
