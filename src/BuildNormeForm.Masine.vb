' Edits the machine lines of the norm focused in GVNorme and stores them through the CloudBuild
' web service. Pressing Enter or double-clicking a GVMas row calls ModifyMas, which fills the edit
' panel. When txtMas loses focus, the code is turned into a name by GetMas, or
' BuildMasineSifrarnnik is opened as a picker. btnSaveMas_Click sends the row to the service and
' changes the grid's DataTable only after the service returns no message. The IsNew and MyRowIndex
' fields are shared between these handlers and tell the save whether to add a row or update the
' row at that handle.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net
Imports System.ServiceModel
Imports DevExpress.Utils
Imports System.Data.SqlClient

Partial Public Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Materijali"

    ''' <summary>
    ''' Returns the name for a material code, or an empty string if the call throws; text the
    ''' service leaves in poruka is shown as a warning.
    ''' </summary>
    Private Function GetMat(ByVal Sifra As String) As String
        GetMat = String.Empty
        ' Each service call builds its own client with the auto-login credentials and the
        ' CloudBuild endpoint.
        Dim BLClient As New CloudBuild.CloudBuildClient
        BLClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        BLClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        BLClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim poruka As String = String.Empty
        Try
            GetMat = BLClient.Norme_GetMat(gFirmaGUID, Sifra, poruka)
            BLClient.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As System.Net.WebException
            ' Network faults go to GlobalServiceMessage tagged with form and method; any other
            ' exception is shown with its full text.
            GlobalServiceMessage("BuildNormeForm-GetMat", ex.ToString)
        Catch ex As Exception
            WarningMessage(poruka & " " & ex.ToString)
        End Try
    End Function



#End Region

#Region "Masisne"

    ''' <summary>
    ''' Resets the panel; the normative starts at zero, passed through FMDec with 3.
    ''' </summary>
    Private Sub ClearMas()
        txtMas.Text = ""
        lbnMas.Text = ""
        ceNormativMas.EditValue = FMDec(0, 3)
    End Sub

    Private Sub ModifyMas()
        ' Nothing happens in read-only mode, without a focused norm, or on a row that has no
        ' machine code.
        If MyReadOnly Then Exit Sub
        If NullToPrazno(CStr(GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID))) = "" Then Exit Sub
        Dim MasId As String = NullToPrazno(GVMas.GetRowCellValue(GVMas.FocusedRowHandle, col_MasinaID))
        If MasId = "" Then Exit Sub
        ' Setting IsNew to False and storing the row handle makes btnSaveMas_Click update this row
        ' instead of adding one.
        IsNew = False
        MyRowIndex = GVMas.FocusedRowHandle
        LockPanel(4)
        ClearMas()
        txtMas.Text = MasId
        lbnMas.Text = NullToPrazno(GVMas.GetRowCellValue(GVMas.FocusedRowHandle, col_NazivMas))
        ceNormativMas.EditValue = FMDec(GVMas.GetRowCellValue(GVMas.FocusedRowHandle, col_NormativMas), 3)
        txtMas.Focus()
    End Sub

    Private Sub BrisiMas()
        If MyReadOnly Then Exit Sub
        Dim MyNormaId As String = ""
        ' The norm id is read before the prompt, so a grid with no focused norm never shows it.
        MyNormaId = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)
        If NullToPrazno(MyNormaId) = "" Then Exit Sub
        Dim MasId As String = ""
        MasId = NullToPrazno(GVMas.GetRowCellValue(GVMas.FocusedRowHandle, col_MasinaID))
        If MasId = "" Then Exit Sub
        MyRowIndex = GVMas.FocusedRowHandle
        ShowYesNo(LR(2362, -1) & " " & MasId, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        Dim poruka As String = String.Empty
        Dim BLClient As New CloudBuild.CloudBuildClient
        BLClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        BLClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        BLClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim Exception_Message As String = String.Empty
        Try
            ' The grid row is removed only when the service returns no message, so a rejected
            ' delete leaves the grid unchanged.
            poruka = BLClient.NormeMas_Brisi(gFirmaGUID, MyNormaId, MasId)
            BLClient.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                WarningMessage(poruka)
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            ' Abort, not Close, is used after a fault so the faulted channel is torn down.
            BLClient.Abort()
            GlobalServiceMessage("BuildNormeForm-BrisiMas", ex.ToString)
            Exit Sub
        Catch ex As Exception
            BLClient.Abort()
            WarningMessage(Exception_Message & " " & ex.ToString)
            Exit Sub
        End Try
        GCMas.DataSource.Rows.Remove(GVMas.GetDataRow(MyRowIndex))
        ' Selection moves up one row, e.g. deleting handle 3 selects handle 2; deleting handle 0,
        ' or emptying the table, selects nothing.
        If MyRowIndex > 0 And CType(GCMas.DataSource, DataTable).Rows.Count > 0 Then GVMas.SelectRow(MyRowIndex - 1)
    End Sub

    Private Sub GVMas_KeyDown(sender As Object, e As KeyEventArgs) Handles GVMas.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : ModifyMas()
            Case Keys.Delete : BrisiMas()
        End Select
    End Sub

    Private Sub GVMasRowClick(sender As Object, e As RowClickEventArgs) Handles GVMas.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative row handles are not data rows, so they never open the editor.
            If e.RowHandle < 0 Then Exit Sub
            ModifyMas()
        End If
    End Sub

    Private Sub txtMas_LostFocus(sender As Object, e As System.EventArgs) Handles txtMas.LostFocus
        ' The local txtMas is the sender and hides the field of the same name.
        Dim txtMas As TextEdit = CType(sender, TextEdit)
        If txtMas.Text <> "" Then
            ' A known code fills the name at once; an unknown one opens the picker, which searches
            ' by name when the text starts with "-" and by code otherwise.
            lbnMas.Text = GetMas(txtMas.Text)
            If lbnMas.Text = "" Then
                Dim f As New BuildMasineSifrarnnik
                f.SetMasineCallBack = AddressOf MasCallBack
                If txtMas.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
                End If
                ' Cancelling the picker clears both fields, so the empty-code check in
                ' btnSaveMas_Click blocks a save with an unresolved code.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtMas.Text = ""
                    lbnMas.Text = ""
                End If
                f.Close()
            End If
        Else
            lbnMas.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Receives the picker's choice and copies only the code and name into the panel.
    ''' </summary>
    Private Sub MasCallBack(Sifra As String, Naziv As String, JM As String, Cijena As Decimal)
        txtMas.Text = Sifra
        lbnMas.Text = Naziv
    End Sub

    ''' <summary>
    ''' Same pattern as GetMat, but for machine codes through Norme_GetMas.
    ''' </summary>
    Private Function GetMas(ByVal Sifra As String) As String
        GetMas = String.Empty
        Dim BLClient As New CloudBuild.CloudBuildClient
        BLClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        BLClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        BLClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim poruka As String = String.Empty
        Try
            GetMas = BLClient.Norme_GetMas(gFirmaGUID, Sifra, poruka)
            BLClient.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As System.Net.WebException
            GlobalServiceMessage("BuildNormeForm-GetMas", ex.ToString)
        Catch ex As Exception
            WarningMessage(poruka & " " & ex.ToString)
        End Try
    End Function

    Private Sub btnSaveMas_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveMas.Click
        Dim msg As String = ""
        Dim focusControl As Control = Nothing
        ' focusControl is set exactly when msg is, so the Focus call below always has a control.
        If txtMas.Text = "" Then
            msg = LR(176, -1) & vbNewLine
            msg = msg & " - " & lblMas.Text & vbNewLine
            focusControl = txtMas
        End If
        If msg <> "" Then
            WarningMessage(msg & vbNewLine & LR(352, -1))
            focusControl.Focus()
            Exit Sub
        End If
        Dim MyNormaId As String = ""
        MyNormaId = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)
        Dim drnm As DataRow = Nothing
        ' A new line gets a detached row from the grid's table; for an edit, AcceptChanges first
        ' makes the current values the baseline that RejectChanges restores after a failed save.
        If IsNew Then
            drnm = GCMas.DataSource.NewRow()
        Else
            drnm = GVMas.GetDataRow(MyRowIndex)
            drnm.AcceptChanges()
        End If
        ' The panel values are written straight into the grid row before the call, which is why
        ' every failure path rolls an edited row back.
        drnm.Item("NOR_ID") = MyNormaId
        drnm.Item("MAS_ID") = txtMas.Text
        drnm.Item("MAS_NAZIV") = lbnMas.Text
        drnm.Item("MAS_JM") = ""
        drnm.Item("NM_NORMATIV") = FMDec(ceNormativMas.EditValue, 3)
        Dim poruka As String = String.Empty
        Dim BLClient As New CloudBuild.CloudBuildClient
        BLClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        BLClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        BLClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))
        Dim Exception_Message As String = String.Empty
        Try
            ' Drow_DS serializes the row, and IsNew tells the service whether to insert or update.
            poruka = BLClient.NormeMas_Snimi(gFirmaGUID, IsNew, Drow_DS(drnm, True))
            BLClient.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                WarningMessage(poruka)
                If Not IsNew Then drnm.RejectChanges()
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            BLClient.Abort()
            GlobalServiceMessage("BuildNormeForm-SaveMas", ex.ToString)
            If Not IsNew Then drnm.RejectChanges()
            Exit Sub
        Catch ex As Exception
            BLClient.Abort()
            WarningMessage(Exception_Message & " " & ex.ToString)
            If Not IsNew Then drnm.RejectChanges()
            Exit Sub
        End Try
        If poruka <> String.Empty Then
            ' A numeric poruka is passed to LR as a number; other text is shown as it is.
            If IsNumeric(poruka) Then
                WarningMessage(LR(poruka, -1))
            Else
                WarningMessage(poruka)
            End If
            If Not IsNew Then drnm.RejectChanges()
            Exit Sub
        End If
        If IsNew Then
            ' Only after the service accepts a new line is it added to the table, and its handle
            ' is found by machine code so it can be selected.
            GCMas.DataSource.Rows.Add(drnm)
            MyRowIndex = GVMas.LocateByValue(0, col_MasinaID, txtMas.Text)
        End If
        ' Errors from selecting are ignored, so the sound and LockPanel(0) still run after a
        ' successful save.
        Try
            GVMas.SelectRow(MyRowIndex)
            GVMas.FocusedRowHandle = MyRowIndex
        Catch
        End Try
        Sviraj("STAVKA")
        LockPanel(0)
    End Sub

    Private Sub btnCancelMas_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelMas.Click
        ' Cancelling leaves the grid row untouched, because panel values reach the row only during
        ' a save.
        Sviraj("OTKAZ")
        LockPanel(0)
    End Sub

#End Region

End Class
