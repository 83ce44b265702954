' Keeps this form's grid layout and window geometry per user, helps with keyboard entry in the
' fields, and saves a new or edited travel record. LoadUserSettings restores the grid layout from
' the XML file at putDoXML. It then restores start position, size and location from settings keyed
' "UserID|FormName|Name", and SaveUserSettings writes those same keys, so both must use matching
' names. Snimi checks the required fields and copies every editor into a DataRow. It hands the row
' to classPutniIno.Snimi and adds or commits the row in the grid's DataTable only when that
' returns an empty string.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class PutniInoForm
    Inherits DevExpress.XtraEditors.XtraForm

    ' ***************************************
    ' Korisnicka podesavanja. Otvaranje forme
    ' ***************************************
    Private Sub LoadUserSettings()
        ' Geometry is restored only when the layout file exists; the empty Catch means a missing
        ' or unconvertible setting leaves the form at its designer geometry.
        If File.Exists(putDoXML) = True Then
            ' ForceInitialize builds the grid's view and columns before the saved layout is
            ' applied to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        Dim User As classUserSettings
        GView.SaveLayoutToXml(putDoXML)

        'Save current User settings
        User = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        User.SettingName = "Size"
        User.Value1 = Me.ClientSize.Width
        User.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(User, GetUser().UserID & "|" & Me.Name.ToString & "|Size")

        User = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        User.SettingName = "Location"
        User.Value1 = Me.Location.X
        User.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(User, GetUser().UserID & "|" & Me.Name.ToString & "|Location")

        User = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        User.SettingName = "StartUp"
        ' StartUp is always saved as 0, and LoadUserSettings assigns that value to StartPosition
        ' on the next opening.
        User.Value1 = 0
        User.Value2 = 0
        GetUser().UserSettings.Save(User, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) = True Then
            ' With the file gone, the next LoadUserSettings call restores neither the layout nor
            ' the geometry.
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub txtPI_NAPUTDAN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPI_NAPUTDAN.KeyPress
        ' Enter (character code 13) moves focus on like Tab; setting Handled keeps the key from
        ' reaching the editor.
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtPI_PREVOZ.GotFocus, txtPI_PRAVAC.GotFocus, txtPI_TRAJATI.GotFocus, txtPI_POSLU.GotFocus, txtPI_IMA.GotFocus, txtPI_KOJI.GotFocus, txtPI_GOSP.GotFocus, txtPI_BROJ.GotFocus, txtPI_NAPUTDAN.GotFocus, txtPI_OBEZBJEDENI.GotFocus, txtPI_DNEVNICA2.GotFocus, txtPI_DNEVNICA.GotFocus, txtPI_DANA.GotFocus, txtPI_IZNOS4.GotFocus, txtPI_VAL4.GotFocus, txtPI_IZNOS3.GotFocus, txtPI_VAL3.GotFocus, txtPI_IZNOS2.GotFocus, txtPI_VAL2.GotFocus, txtPI_IZNOS1.GotFocus, txtPI_VAL1.GotFocus
        ' sender is late-bound, so each listed editor must support SelectAll; entering a field
        ' selects its text for overwriting.
        sender.SelectAll()
    End Sub

    Private Sub Snimi()
        Dim tmpPoruka As String = ""
        Dim tmpFocusControl As Control = Nothing

        ' tmpPoruka gets the LR(176) header once, then one line per empty required field;
        ' tmpFocusControl keeps the last one found, so with both number and GOSP empty, focus goes
        ' to GOSP.
        If txtPI_BROJ.Text = "" Then
            tmpPoruka = LR(176, -1) & vbNewLine
            tmpPoruka &= " - " & lblPI_BROJ.Text & vbNewLine
            tmpFocusControl = txtPI_BROJ
        End If

        ' An empty or minimum date is replaced with today instead of being reported, so PI_GODINA
        ' below can take its year.
        If txtPI_NAPUTDAN.Text = "" Or txtPI_NAPUTDAN.EditValue = Date.MinValue Then
            txtPI_NAPUTDAN.Text = Today
        End If
        If txtPI_GOSP.Text = "" Then
            If tmpPoruka = "" Then tmpPoruka = LR(176, -1) & vbNewLine
            tmpPoruka &= " - " & lblPI_GOSP.Text & vbNewLine
            tmpFocusControl = txtPI_GOSP
        End If

        If tmpPoruka <> "" Then
            WarningMessage(tmpPoruka & vbNewLine & LR(352, -1))
            tmpFocusControl.Focus()
        Else
            Dim tmpDataRow As DataRow
            ' A new record uses a detached row from the grid's table; an edit changes the focused
            ' row in place.
            If isNew Then
                tmpDataRow = CType(GControl.DataSource, DataTable).NewRow
            Else
                tmpDataRow = GView.GetDataRow(GView.FocusedRowHandle)
                ' Accepting first makes the current values the baseline that RejectChanges returns
                ' to if the save fails.
                tmpDataRow.AcceptChanges()
            End If
            tmpDataRow.Item("PI_GODINA") = Year(txtPI_NAPUTDAN.Text)
            tmpDataRow.Item("PI_BROJ") = txtPI_BROJ.Text
            tmpDataRow.Item("PI_NAPUTDAN") = txtPI_NAPUTDAN.Text
            tmpDataRow.Item("PI_GOSP") = txtPI_GOSP.Text
            tmpDataRow.Item("PI_KOJI") = txtPI_KOJI.Text
            tmpDataRow.Item("PI_IMA") = txtPI_IMA.Text
            tmpDataRow.Item("PI_POSLU") = txtPI_POSLU.Text
            tmpDataRow.Item("PI_NAPUTSATI") = txtPI_NAPUTSATI.Text
            tmpDataRow.Item("PI_TRAJATI") = txtPI_TRAJATI.Text
            tmpDataRow.Item("PI_PRAVAC") = txtPI_PRAVAC.Text
            tmpDataRow.Item("PI_PREVOZ") = txtPI_PREVOZ.Text
            tmpDataRow.Item("PI_OBEZBJEDENI") = txtPI_OBEZBJEDENI.Text
            tmpDataRow.Item("PI_DNEVNICA") = txtPI_DNEVNICA.Text
            tmpDataRow.Item("PI_DNEVNICA2") = txtPI_DNEVNICA2.Text
            tmpDataRow.Item("PI_VAL1") = txtPI_VAL1.Text
            tmpDataRow.Item("PI_IZNOS1") = txtPI_IZNOS1.Text
            tmpDataRow.Item("PI_VAL2") = txtPI_VAL2.Text
            tmpDataRow.Item("PI_IZNOS2") = txtPI_IZNOS2.Text
            tmpDataRow.Item("PI_VAL3") = txtPI_VAL3.Text
            tmpDataRow.Item("PI_IZNOS3") = txtPI_IZNOS3.Text
            tmpDataRow.Item("PI_VAL4") = txtPI_VAL4.Text
            tmpDataRow.Item("PI_IZNOS4") = txtPI_IZNOS4.Text
            tmpDataRow.Item("PI_DANA") = txtPI_DANA.Text
            Dim tmpError As String = String.Empty
            ' An empty string means success; any other text is shown to the user as the error.
            tmpError = classPutniIno.Snimi(isNew, tmpDataRow)
            If tmpError = "" Then
                If isNew Then
                    ' The row joins the table only after a successful save, so a failed insert
                    ' leaves the grid unchanged.
                    CType(GControl.DataSource, DataTable).Rows.Add(tmpDataRow)
                Else
                    tmpDataRow.AcceptChanges()
                End If
            Else
                WarningMessage(tmpError)
                ' After a failed save, a new record puts focus on the number field and an edit
                ' puts it on GOSP.
                If isNew Then
                    txtPI_BROJ.SelectAll()
                    txtPI_BROJ.Focus()
                Else
                    txtPI_GOSP.SelectAll()
                    txtPI_GOSP.Focus()
                End If
                If Not isNew Then
                    tmpDataRow.RejectChanges()
                End If
                Exit Sub
            End If
            If isNew Then
                ' After an insert, the new row is found by its PI_BROJ value; for an edit, the
                ' existing myRowIndex is reused.
                myRowIndex = GView.LocateByValue(0, colPI_BROJ, txtPI_BROJ.Text)
            End If
            GView.SelectRow(myRowIndex)
            GView.FocusedRowHandle = myRowIndex
            Sviraj("STAVKA")
            ' The window is unlocked and the buttons refreshed only after a successful save; the
            ' failure path returns above.
            LockBasicWindow(False)
            ButtonsEnabled()
        End If
    End Sub
End Class
