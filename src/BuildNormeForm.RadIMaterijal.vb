' Edits and deletes the rows of two detail grids, GVRad and GVMaterijal, that belong to the norm
' row focused in GVNorme. Double-click or Enter loads the focused row into the editor panel;
' Delete asks for confirmation and then removes the row. Every save or delete first calls the
' CloudBuild service, and the bound DataTable is changed only when the call returns no error text.
' The Modify methods set the shared IsNew and MyRowIndex, and the save handlers read them, so a
' save always applies to the row that was loaded for editing. MyReadOnly stops all edits and
' deletes.
Imports System.Data
Imports System.Net
Imports System.ServiceModel
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Rad"

    ''' <summary>
    ''' Copies the focused GVRad row into the editors and marks the edit as an update, so
    ''' btnSaveRad_Click later writes back to the row at MyRowIndex.
    ''' </summary>
    Private Sub ModifyRad()

        If Not MyReadOnly Then
            ' Without a focused norm ID there is no parent to attach the row to, so nothing is
            ' loaded.
            If NullToPrazno(CStr(GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID))) = "" Then Exit Sub


            ' NullToNula turns a missing RBr into 0, so a row with no RBr never opens for editing.
            If CInt(NullToNula(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_RBr))) = 0 Then Exit Sub


            IsNew = False

            ' The handle is stored because focus can move while the panel is open, and the save
            ' must still target this row.
            MyRowIndex = GVRad.FocusedRowHandle

            ' The panel is switched to mode 2 and cleared before the row's values are copied in,
            ' so no values are left over from an earlier edit.
            LockPanel(2)
            ClearRad()

            seRBR.EditValue = GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_RBr)
            txtOpisRad.Text = GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_OpisRad)

            ' Each NS cell is shown with 3 decimals through FMDec; CDec throws on DBNull, so these
            ' cells are expected to hold numbers.
            ceNS2.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS2)), 3)
            ceNS3.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS3)), 3)
            ceNS4.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS4)), 3)
            ceNS5.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS5)), 3)
            ceNS6.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS6)), 3)
            ceNS7.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS7)), 3)
            ceNS8.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NS8)), 3)
            txtNST.EditValue = FMDec(CDec(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_NST)), 3)

            seRBR.Focus()

        End If

    End Sub


    ''' <summary>
    ''' Deletes the focused GVRad row on the service, using the firm GUID, norm ID and RBr, and
    ''' removes it from the local table only after the service accepts.
    ''' </summary>
    Private Sub BrisiRad()

        If Not MyReadOnly Then
            Dim mNormaID As String = ""
            mNormaID = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)
            If NullToPrazno(mNormaID) = "" Then Exit Sub


            Dim mRBR As Integer = 0
            mRBR = NullToNula(GVRad.GetRowCellValue(GVRad.FocusedRowHandle, col_RBr))
            If mRBR = 0 Then Exit Sub

            MyRowIndex = GVRad.FocusedRowHandle

            ' The answer is read from the global gYesNo; only an explicit NO cancels the delete.
            ShowYesNo(LR(2362, -1) & " " & CStr(mRBR), "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            Dim BS As String = String.Empty
            ' A new client is built for each call, with the auto-login credentials and the
            ' endpoint that Get_BL_Service_URI returns for "CloudBuild".
            Dim proxy As New LineWin.CloudBuild.CloudBuildClient

            proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

            proxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

            Dim mMsg As String = String.Empty

            Try
                BS = proxy.NormeRad_Brisi(gFirmaGUID,
                                          mNormaID,
                                          mRBR)
                ' Close runs only after a successful call. The catch blocks call Abort instead,
                ' because a faulted WCF channel cannot be closed cleanly.
                proxy.Close()

                ' Any non-blank return is error text from the service; it is shown and the grid is
                ' left unchanged.
                If Not String.IsNullOrWhiteSpace(BS) Then
                    WarningMessage(BS)
                    Exit Sub
                End If

            Catch webEx As WebException
                ' Network failures are reported through GlobalServiceMessage with a context tag;
                ' all other exceptions go to WarningMessage.
                proxy.Abort()
                GlobalServiceMessage("BuildNormeForm-BrisiRad", webEx.ToString)
                Return
            Catch ex As Exception
                proxy.Abort()
                WarningMessage(mMsg & " " & ex.ToString)
                Exit Sub
            End Try


            'Brisi selektovani
            GCRad.DataSource.Rows.Remove(GVRad.GetDataRow(MyRowIndex))

            ' Selection moves up one row: deleting handle 3 selects handle 2. Deleting handle 0
            ' leaves no explicit selection.
            If MyRowIndex > 0 And CType(GCRad.DataSource, DataTable).Rows.Count > 0 Then

                GVRad.SelectRow(MyRowIndex - 1)

            End If

        End If

    End Sub


    ''' <summary>
    ''' Enter edits the focused row and Delete removes it. Both paths keep their own read-only and
    ''' empty-row guards.
    ''' </summary>
    Private Sub GVRad_KeyDown(sender As Object, e As KeyEventArgs) Handles GVRad.KeyDown

        If e.KeyCode = Keys.Enter Then

            ModifyRad()

        ElseIf e.KeyCode = Keys.Delete Then

            BrisiRad()

        End If

    End Sub


    Private Sub GVRadRowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVRad.RowClick

        ' Only a left double-click opens the editor.
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then

            ' Negative handles are not data rows (for example group rows), so they are ignored.
            If e.RowHandle < 0 Then Exit Sub

            ModifyRad()

        End If

    End Sub


    ''' <summary>
    ''' Checks that the description is filled in, writes the editors into either a new DataRow or
    ''' the row at MyRowIndex, and sends it with NormeRad_Snimi. On success a new row is added to
    ''' the table and refocused; on failure an edited row is rolled back.
    ''' </summary>
    Private Sub btnSaveRad_Click(sender As Object, e As EventArgs) Handles btnSaveRad.Click

        Dim mPoruka As String = ""
        Dim FC As Control = Nothing

        '2------------------------------------------------------------------
        If txtOpisRad.Text = "" Then

            mPoruka = LR(176, -1) & vbCrLf
            mPoruka = mPoruka & " - " & lblOpisRad.Text & vbCrLf

            FC = txtOpisRad

        End If

        ' FC holds the first control that failed the check, so focus returns to that field.
        If mPoruka <> "" Then

            WarningMessage(mPoruka & vbCrLf & LR(352, -1))

            FC.Focus()
            Exit Sub
        End If


        Dim mNormaID As String = ""
        mNormaID = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)

        Dim dRow As DataRow

        If IsNew Then

            ' The new row takes the table's schema but is not added to the table until the service
            ' accepts it.
            dRow = GCRad.DataSource.NewRow

        Else

            dRow = GVRad.GetDataRow(MyRowIndex)
            ' AcceptChanges stores the current values as originals, so each RejectChanges below
            ' restores exactly the values from before this edit.
            dRow.AcceptChanges()

        End If


        dRow("NMR_ID") = mNormaID
        dRow("NMR_RBR") = seRBR.EditValue
        dRow("NMR_Opis") = txtOpisRad.Text

        dRow("NMR_NS2") = FMDec(CDec(ceNS2.EditValue), 3)
        dRow("NMR_NS3") = FMDec(CDec(ceNS3.EditValue), 3)
        dRow("NMR_NS4") = FMDec(CDec(ceNS4.EditValue), 3)
        dRow("NMR_NS5") = FMDec(CDec(ceNS5.EditValue), 3)
        dRow("NMR_NS6") = FMDec(CDec(ceNS6.EditValue), 3)
        dRow("NMR_NS7") = FMDec(CDec(ceNS7.EditValue), 3)
        dRow("NMR_NS8") = FMDec(CDec(ceNS8.EditValue), 3)

        ' The total is read from txtNST.Text, which UkupnoNS keeps equal to the sum of NS2 to NS8.
        dRow("NMR_NST") = FMDec(CDec(txtNST.Text), 3)


        Dim BS As String = String.Empty
        Dim proxy As New LineWin.CloudBuild.CloudBuildClient

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

        proxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim mMsg As String = String.Empty

        Try
            ' The IsNew flag is passed along with the row converted by Drow_DS.
            BS = proxy.NormeRad_Snimi(gFirmaGUID,
                                      IsNew,
                                      Drow_DS(dRow, True)
                                      )
            proxy.Close()

            If Not String.IsNullOrWhiteSpace(BS) Then
                ' Only edited rows need rolling back; a rejected new row was never added to the
                ' table, so dropping it is enough.
                If Not IsNew Then dRow.RejectChanges()
                WarningMessage(BS)
                Exit Sub
            End If

        Catch webEx As WebException
            proxy.Abort()
            If Not IsNew Then dRow.RejectChanges()
            GlobalServiceMessage("BuildNormeForm-SnimiRad", webEx.ToString)
            Return
        Catch ex As Exception
            proxy.Abort()
            If Not IsNew Then dRow.RejectChanges()
            WarningMessage(mMsg & " " & ex.ToString)
            Exit Sub
        End Try


        If BS <> String.Empty Then

            If Not IsNew Then dRow.RejectChanges()
            ' A numeric reply is used as a resource number for LR. For example, "176" displays
            ' LR(176, -1), while any other text is shown as it is.
            If IsNumeric(BS) Then
                WarningMessage(LR(CInt(BS), -1))
            Else
                WarningMessage(BS)
            End If

            Exit Sub

        End If


        If IsNew Then

            'Nova stavka
            GCRad.DataSource.Rows.Add(dRow)

            ' LocateByValue searches from handle 0 and returns the first row with this RBr, so
            ' with duplicate RBr values the first one is focused.
            MyRowIndex = GVRad.LocateByValue(0, col_RBr, seRBR.EditValue)

        End If

        ' Selection errors are ignored because the row has already been saved at this point.
        Try

            GVRad.SelectRow(MyRowIndex)
            GVRad.FocusedRowHandle = MyRowIndex

        Catch ex As Exception

        End Try

        Sviraj("STAVKA")
        LockPanel(0)

    End Sub


    ''' <summary>
    ''' Cancelling leaves the grid row untouched, because rows change only in the save handler.
    ''' </summary>
    Private Sub btnCancelRad_Click(sender As Object, e As EventArgs) Handles btnCancelRad.Click

        Sviraj("OTKAZ")
        LockPanel(0)

    End Sub


    ''' <summary>
    ''' The total is recomputed whenever any of the seven NS editors loses focus.
    ''' </summary>
    Private Sub NS_LostFocus(sender As Object, e As EventArgs) Handles ceNS2.LostFocus, ceNS8.LostFocus, ceNS7.LostFocus, ceNS6.LostFocus, ceNS5.LostFocus, ceNS4.LostFocus, ceNS3.LostFocus

        UkupnoNS()

    End Sub

    ''' <summary>
    ''' Blank editors are set to zero before adding. For example, NS2 = 1.250, NS3 = 0.500 and the
    ''' rest blank gives 1.750 in txtNST.
    ''' </summary>
    Private Sub UkupnoNS()

        Dim UkupnoNS As Decimal = 0

        If ceNS2.Text = "" Then ceNS2.EditValue = FMDec(0, 3)
        If ceNS3.Text = "" Then ceNS3.EditValue = FMDec(0, 3)
        If ceNS4.Text = "" Then ceNS4.EditValue = FMDec(0, 3)
        If ceNS5.Text = "" Then ceNS5.EditValue = FMDec(0, 3)
        If ceNS6.Text = "" Then ceNS6.EditValue = FMDec(0, 3)
        If ceNS7.Text = "" Then ceNS7.EditValue = FMDec(0, 3)
        If ceNS8.Text = "" Then ceNS8.EditValue = FMDec(0, 3)
        ' EditValue is typed Object, so this sum relies on late-bound addition of the values
        ' already stored in the editors.
        UkupnoNS = ceNS2.EditValue + ceNS3.EditValue + ceNS4.EditValue + ceNS5.EditValue + ceNS6.EditValue + ceNS7.EditValue + ceNS8.EditValue
        txtNST.Text = CStr(FMDec(UkupnoNS, 3))

    End Sub


#End Region


#Region "Materijal"


    ''' <summary>
    ''' Resets the material editors to empty text and a zero normativ.
    ''' </summary>
    Private Sub ClearMat()

        txtMat.Text = ""
        lbnMat.Text = ""
        ceNormativ.EditValue = FMDec(0, 3)

    End Sub

    ''' <summary>
    ''' Works the same way as ModifyRad for GVMaterijal, with the material ID as the row key; an
    ''' empty ID means nothing is loaded.
    ''' </summary>
    Private Sub ModifyMat()

        If Not MyReadOnly Then
            If NullToPrazno(CStr(GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID))) = "" Then Exit Sub

            Dim RidMat As String = NullToPrazno(GVMaterijal.GetRowCellValue(GVMaterijal.FocusedRowHandle, col_MaterijalID))
            If RidMat = "" Then Exit Sub

            IsNew = False

            MyRowIndex = GVMaterijal.FocusedRowHandle

            ' Mode 3 is the material panel; it is cleared before the focused row's values are
            ' copied in.
            LockPanel(3)
            ClearMat()

            txtMat.Text = RidMat
            lbnMat.Text = NullToPrazno(GVMaterijal.GetRowCellValue(GVMaterijal.FocusedRowHandle, col_NazivMat))

            ceNormativ.EditValue = FMDec(CDec(GVMaterijal.GetRowCellValue(GVMaterijal.FocusedRowHandle, col_Normativ)), 3)

            txtMat.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Works the same way as BrisiRad, deleting through NormeMat_Brisi with the norm ID and
    ''' material ID.
    ''' </summary>
    Private Sub BrisiMat()

        If Not MyReadOnly Then
            Dim NormaID As String = ""
            NormaID = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)
            If NullToPrazno(NormaID) = "" Then Exit Sub

            Dim MatID As String = ""
            MatID = NullToPrazno(GVMaterijal.GetRowCellValue(GVMaterijal.FocusedRowHandle, col_MaterijalID))
            If MatID = "" Then Exit Sub

            MyRowIndex = GVMaterijal.FocusedRowHandle

            ShowYesNo(LR(2362, -1) & " " & MatID, "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            Dim BS As String = String.Empty
            Dim proxy As New LineWin.CloudBuild.CloudBuildClient

            proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

            proxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

            Dim mMsg As String = String.Empty

            Try
                BS = proxy.NormeMat_Brisi(gFirmaGUID,
                                          NormaID,
                                          MatID)
                proxy.Close()

                If Not String.IsNullOrWhiteSpace(BS) Then
                    WarningMessage(BS)
                    Exit Sub
                End If

            Catch webEx As WebException
                proxy.Abort()
                GlobalServiceMessage("BuildNormeForm-BrisiMat", webEx.ToString)
                Return
            Catch ex As Exception
                proxy.Abort()
                WarningMessage(mMsg & " " & ex.ToString)
                Exit Sub
            End Try


            'Brisi selektovani
            GCMaterijal.DataSource.Rows.Remove(GVMaterijal.GetDataRow(MyRowIndex))

            ' Moves the selection up one row after the delete, following the same rule as the
            ' GVRad delete.
            If MyRowIndex > 0 And CType(GCMaterijal.DataSource, DataTable).Rows.Count > 0 Then

                GVMaterijal.SelectRow(MyRowIndex - 1)

            End If

        End If

    End Sub


    ''' <summary>
    ''' Gives the material grid the same Enter and Delete keys as GVRad.
    ''' </summary>
    Private Sub GVMat_KeyDown(sender As Object, e As KeyEventArgs) Handles GVMaterijal.KeyDown

        If e.KeyCode = Keys.Enter Then

            ModifyMat()

        ElseIf e.KeyCode = Keys.Delete Then

            BrisiMat()

        End If


    End Sub


    Private Sub GVMatRowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVMaterijal.RowClick

        ' Opens the material editor on a left double-click, skipping rows with negative handles.
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then

            If e.RowHandle < 0 Then Exit Sub

            ModifyMat()

        End If

    End Sub


    ''' <summary>
    ''' Works the same way as btnSaveRad_Click: checks that a material is entered, fills the row,
    ''' sends it with NormeMat_Snimi and rolls back edited rows on failure.
    ''' </summary>
    Private Sub btnSaveMat_Click(sender As Object, e As EventArgs) Handles btnSaveMat.Click

        Dim mPoruka As String = ""
        Dim FC As Control = Nothing

        '2------------------------------------------------------------------
        If txtMat.Text = "" Then

            mPoruka = LR(176, -1) & vbCrLf
            mPoruka = mPoruka & " - " & lblMat.Text & vbCrLf

            FC = txtMat

        End If

        If mPoruka <> "" Then

            WarningMessage(mPoruka & vbCrLf & LR(352, -1))

            FC.Focus()
            Exit Sub
        End If


        Dim mNormaID As String = ""
        mNormaID = GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, col_NormaID)


        Dim dRow As DataRow

        If IsNew Then

            dRow = GCMaterijal.DataSource.NewRow

        Else

            dRow = GVMaterijal.GetDataRow(MyRowIndex)
            dRow.AcceptChanges()

        End If


        dRow("NOR_ID") = mNormaID
        dRow("MAT_ID") = txtMat.Text
        dRow("MAT_NAZIV") = lbnMat.Text
        ' MAT_JM is written as an empty string on every save.
        dRow("MAT_JM") = ""
        dRow("NM_NORMATIV") = FMDec(CDec(ceNormativ.EditValue), 3)

        Dim BS As String = String.Empty
        Dim proxy As New LineWin.CloudBuild.CloudBuildClient

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

        proxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim mMsg As String = String.Empty

        Try
            BS = proxy.NormeMat_Snimi(gFirmaGUID,
                                         IsNew,
                                         Drow_DS(dRow, True)
                                         )
            proxy.Close()

            If Not String.IsNullOrWhiteSpace(BS) Then
                If Not IsNew Then dRow.RejectChanges()
                WarningMessage(BS)
                Exit Sub
            End If

        Catch webEx As WebException
            proxy.Abort()
            If Not IsNew Then dRow.RejectChanges()
            GlobalServiceMessage("BuildNormeForm-SnimiMat", webEx.ToString)
            Return
        Catch ex As Exception
            proxy.Abort()
            If Not IsNew Then dRow.RejectChanges()
            WarningMessage(mMsg & " " & ex.ToString)
            Exit Sub
        End Try


        If BS <> String.Empty Then

            If Not IsNew Then dRow.RejectChanges()
            If IsNumeric(BS) Then
                WarningMessage(LR(CInt(BS), -1))
            Else
                WarningMessage(BS)
            End If

            Exit Sub

        End If


        If IsNew Then

            'Nova stavka
            GCMaterijal.DataSource.Rows.Add(dRow)

            ' A new row is found again by its material ID; if the ID appears more than once, the
            ' first row is focused.
            MyRowIndex = GVMaterijal.LocateByValue(0, col_MaterijalID, txtMat.Text)

        End If

        Try

            GVMaterijal.SelectRow(MyRowIndex)
            GVMaterijal.FocusedRowHandle = MyRowIndex

        Catch ex As Exception

        End Try

        Sviraj("STAVKA")
        LockPanel(0)

    End Sub


    Private Sub btnCancelMat_Click(sender As Object, e As EventArgs) Handles btnCancelMat.Click

        Sviraj("OTKAZ")
        LockPanel(0)

    End Sub


    ''' <summary>
    ''' Looks up the material name with GetMat. If no name comes back, the picker dialog opens, in
    ''' Naziv mode when the text starts with "-" and in Sifra mode otherwise. Closing the dialog
    ''' with anything but OK clears both fields; clearing the code also clears the name.
    ''' </summary>
    Private Sub txtMat_LostFocus(sender As Object, e As EventArgs) Handles txtMat.LostFocus

        Dim T As TextEdit
        T = CType(sender, TextEdit)

        If T.Text <> "" Then

            lbnMat.Text = GetMat(T.Text)

            If lbnMat.Text = "" Then

                Dim NewForma As New BuildMaterijalSifrarnnik
                ' The dialog returns its choice through this delegate, which fills txtMat and
                ' lbnMat before ShowDialog returns.
                NewForma.SetMaterijalCallBack = New SetMaterijalDelegat(AddressOf MatCallBack)

                If T.Text.StartsWith("-") Then
                    NewForma.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    NewForma.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If

                Dim R As DialogResult = NewForma.ShowDialog(Me)
                If R <> DialogResult.OK Then
                    T.Text = ""
                    lbnMat.Text = ""
                End If
                NewForma.Close()

            End If

        Else

            lbnMat.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Receives the code and name chosen in the picker; the JM value is not stored.
    ''' </summary>
    Private Sub MatCallBack(Sifra As String, Naziv As String, JM As String)

        txtMat.Text = Sifra
        lbnMat.Text = Naziv

    End Sub


#End Region


End Class
