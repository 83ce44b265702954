' Gets prices from globDS, builds a two-year monthly ULAZ/IZLAZ text report for an article
' double-clicked in GVZamjenski, and saves or removes per-user form size and position. A
' double-click passes the row's SIFRA and ART_KATBR to PrikazInfoZamjenskogArtikla. That method
' fetches a DataSet from classServisiRM, puts its values into twelve fixed month rows per year and
' writes the aligned report to memoInfoArtikla. cboOpcije offers two fixed choices: one saves
' settings, the other deletes the putDoXML file and closes the form. LoadUserSettings restores
' values only while that file exists, so the file works as the switch for stored settings.
Imports System.Text
Imports System.IO

Partial Public Class NarudzbeDobavWizardStaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' NC and FC stay as the caller passed them when the table is missing or no row matches. Only
    ''' the first matching row is read, and each value is rounded to gNC decimals through
    ''' FormatNumber before being converted back to Decimal.
    ''' </summary>
    Private Sub GetFC_I_NC(zaSifru As String, ByRef NC As Decimal, ByRef FC As Decimal)
        If globDS.Tables.Contains("ZadnjaNabavka") Then
            Dim dv As New DataView(globDS.Tables("ZadnjaNabavka"))
            ' Doubling single quotes keeps the RowFilter literal valid, so a code O'X becomes
            ' 'O''X'.
            dv.RowFilter = "RMS_SIFRA='" + Replace(zaSifru, "'", "''") + "'"
            If dv.Count > 0 Then
                NC = FormatNumber(dv(0).Item("RMS_NC"), gNC)
                FC = FormatNumber(dv(0).Item("RMS_FC"), gNC)
            End If
        End If
    End Sub

    Private Sub GCZamjenski_DoubleClick(sender As Object, e As EventArgs) Handles GCZamjenski.DoubleClick
        ' The current mouse position is mapped into the clicked control's coordinates for the hit
        ' test.
        Dim p As Point = TryCast(sender, Control).PointToClient(Control.MousePosition)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

        info = GVZamjenski.CalcHitInfo(p)
        ' Negative handles cover group rows and clicks that hit no row, so only data rows go on.
        If info.RowHandle < 0 Then Exit Sub
        Dim rw As DataRow = GVZamjenski.GetDataRow(info.RowHandle)
        If rw IsNot Nothing Then
            Call PrikazInfoZamjenskogArtikla(rw("SIFRA"), rw("ART_KATBR"))
        End If
    End Sub

    Private Sub PrikazInfoZamjenskogArtikla(ZamjenskaSifra As String, zamjenskiKataloski As String)
        Dim dsInfoP As New DataSet("Zamjenski")
        dsInfoP = classServisiRM.NarudzbeDobav_DetaljiZamjenskog(ZamjenskaSifra)
        Dim dtProdaja As New DataTable
        Dim dtNabava As New DataTable
        Dim sbInfo As New StringBuilder
        ' Both labels are reset first so values from the previously shown article do not linger.
        lbnDatumZadnje.Text = "N/A"
        lbnKolNeisporuceno.Text = "0"
        ' The report is built only when a Prodaja table came back, and Nabava is then expected
        ' alongside it.
        If dsInfoP.Tables.Contains("Prodaja") Then
            ' Rows.Find below needs KLJUC set as the primary key on both source tables.
            dsInfoP.Tables("Prodaja").PrimaryKey = New DataColumn() {dsInfoP.Tables("Prodaja").Columns("KLJUC")}
            dsInfoP.Tables("Nabava").PrimaryKey = New DataColumn() {dsInfoP.Tables("Nabava").Columns("KLJUC")}

            dtProdaja.Columns.Add("PERIOD", GetType(String))
            dtProdaja.Columns.Add("ULAZ", GetType(String))
            dtProdaja.Columns.Add("IZLAZ", GetType(String))
            dtProdaja.Columns.Add("KLJUC", GetType(Integer))
            ' Clone copies only the four columns, so dtNabava starts empty with the same schema.
            dtNabava = dtProdaja.Clone
            Dim rw As DataRow
            Dim iGod As Int16
            ' dtProdaja holds the previous year and dtNabava the current year, each with months 01
            ' to 12.
            iGod = Year(Now()) - 1
            For i As Integer = 1 To 12
                rw = dtProdaja.NewRow
                rw("PERIOD") = i.ToString.PadLeft(2, "0")
                rw("ULAZ") = FormatNumber(0, 2)
                rw("IZLAZ") = FormatNumber(0, 2)
                ' KLJUC is year*100+month, so month 3 of year Y is Y*100+3, matching the source
                ' tables' keys.
                rw("KLJUC") = iGod * 100 + i
                dtProdaja.Rows.Add(rw)
            Next
            iGod = Year(Now())
            For i As Integer = 1 To 12
                rw = dtNabava.NewRow
                rw("PERIOD") = i.ToString.PadLeft(2, "0")
                rw("ULAZ") = FormatNumber(0, 2)
                rw("IZLAZ") = FormatNumber(0, 2)
                rw("KLJUC") = iGod * 100 + i
                dtNabava.Rows.Add(rw)
            Next
            'punim izlaz prodaje:
            For i As Integer = 0 To dtProdaja.Rows.Count - 1
                rw = dsInfoP.Tables("Prodaja").Rows.Find(dtProdaja.Rows(i).Item("KLJUC"))
                If Not rw Is Nothing Then
                    dtProdaja.Rows(i).Item("IZLAZ") = rw("IZLAZ")
                End If
                rw = dsInfoP.Tables("Nabava").Rows.Find(dtProdaja.Rows(i).Item("KLJUC"))
                If Not rw Is Nothing Then
                    dtProdaja.Rows(i).Item("ULAZ") = rw("ULAZ")
                End If
            Next
            dtProdaja.AcceptChanges()
            For i As Integer = 0 To dtNabava.Rows.Count - 1
                rw = dsInfoP.Tables("Prodaja").Rows.Find(dtNabava.Rows(i).Item("KLJUC"))
                If Not rw Is Nothing Then
                    dtNabava.Rows(i).Item("IZLAZ") = rw("IZLAZ")
                End If
                rw = dsInfoP.Tables("Nabava").Rows.Find(dtNabava.Rows(i).Item("KLJUC"))
                If Not rw Is Nothing Then
                    dtNabava.Rows(i).Item("ULAZ") = rw("ULAZ")
                End If
            Next
            dtNabava.AcceptChanges()
            sbInfo.AppendLine("ZAMJENSKA ŠIFRA: " & ZamjenskaSifra & ", KATALOŠKI BROJ:" & zamjenskiKataloski)
            sbInfo.AppendLine("-------------------------------------------------------------")
            ' The previous year's header goes over the left half of the report, and the current
            ' year's over the right half.
            sbInfo.AppendLine("                " & Year(Now()) - 1 & "                            " & Year(Now()))
            Dim TotUlaz As Decimal = 0
            Dim Totizlaz As Decimal = 0
            Dim TotUlaz2 As Decimal = 0
            Dim Totizlaz2 As Decimal = 0
            Dim iUlaz As Decimal
            Dim izlaz As Decimal
            Dim iUlaz2 As Decimal
            Dim izlaz2 As Decimal
            Dim s As Integer
            ' Both tables were built with the same periods in the same order, so the inner search
            ' finds the row at index i.
            For i As Integer = 0 To dtProdaja.Rows.Count - 1
                ' ULAZ and IZLAZ are string columns, so these assignments convert the text back to
                ' Decimal.
                iUlaz = dtProdaja.Rows(i).Item("ULAZ")
                izlaz = dtProdaja.Rows(i).Item("IZLAZ")
                For s = 0 To dtNabava.Rows.Count - 1
                    If dtNabava.Rows(s).Item("PERIOD") = dtProdaja.Rows(i).Item("PERIOD") Then
                        iUlaz2 = dtNabava.Rows(s).Item("ULAZ")
                        izlaz2 = dtNabava.Rows(s).Item("IZLAZ")
                        Exit For
                    End If
                Next
                sbInfo.Append(dtProdaja.Rows(i).Item("PERIOD") & ":")
                ' Each figure is shown with no decimals and right-aligned to 11 characters, so the
                ' months line up as columns.
                sbInfo.Append(FormatNumber(iUlaz, 0).ToString.PadLeft(11, " "))
                sbInfo.Append("  ")
                sbInfo.Append(FormatNumber(izlaz, 0).ToString.PadLeft(11, " "))
                sbInfo.Append("      ")
                sbInfo.Append(dtProdaja.Rows(i).Item("PERIOD") & ":")
                sbInfo.Append(FormatNumber(iUlaz2, 0).ToString.PadLeft(11, " "))
                sbInfo.Append("  ")
                sbInfo.AppendLine(FormatNumber(izlaz2, 0).ToString.PadLeft(11, " "))
                ' Totals add the unrounded values, so SUM can differ from the printed rows: two
                ' months of 0.4 print as 0 each, but SUM prints 1.
                TotUlaz += iUlaz
                Totizlaz += izlaz
                TotUlaz2 += iUlaz2
                Totizlaz2 += izlaz2
            Next
            sbInfo.AppendLine("-------------------------------------------------------------")
            ' "SUM" is three characters like "01:", and the nine-space gap below equals six spaces
            ' plus the missing right-hand "NN:", which keeps the totals under their columns.
            sbInfo.Append("SUM")
            sbInfo.Append(FormatNumber(TotUlaz, 0).ToString.PadLeft(11, " "))
            sbInfo.Append("  ")
            sbInfo.Append(FormatNumber(Totizlaz, 0).ToString.PadLeft(11, " "))
            sbInfo.Append("         ")
            sbInfo.Append(FormatNumber(TotUlaz2, 0).ToString.PadLeft(11, " "))
            sbInfo.Append("  ")
            sbInfo.AppendLine(FormatNumber(Totizlaz2, 0).ToString.PadLeft(11, " "))
            ' Only the first ZadnjaNabavka row is shown.
            If dsInfoP.Tables.Contains("ZadnjaNabavka") AndAlso dsInfoP.Tables("ZadnjaNabavka").Rows.Count > 0 Then
                'Ovo ispisujem samo ako u sifri postoji zadnja nabavka
                sbInfo.AppendLine("            Zadnja Nabavka")
                sbInfo.Append("Datum:" & FormatDateTime(dsInfoP.Tables("ZadnjaNabavka").Rows(0).Item("RMZ_DATDOK"), DateFormat.ShortDate).ToString.PadLeft(13, " "))
                sbInfo.AppendLine("   Ulaz:" & FormatNumber(dsInfoP.Tables("ZadnjaNabavka").Rows(0).Item("RMS_ULAZ"), gK).ToString.PadLeft(14, " "))

                sbInfo.Append("FC:" & FormatNumber(dsInfoP.Tables("ZadnjaNabavka").Rows(0).Item("RMS_FC"), gNC).ToString.PadLeft(16, " "))
                sbInfo.AppendLine("   NC:" & FormatNumber(dsInfoP.Tables("ZadnjaNabavka").Rows(0).Item("RMS_NC"), gNC).ToString.PadLeft(16, " "))

                lbnDatumZadnje.Text = FormatDateTime(dsInfoP.Tables("ZadnjaNabavka").Rows(0).Item("RMZ_DATDOK"), DateFormat.ShortDate)
            End If
            ' Only the finished string reaches the memo, so the tables and the DataSet can be
            ' released right after.
            memoInfoArtikla.Text = sbInfo.ToString
            dtProdaja.Clear()
            dtProdaja.Dispose()
            dtNabava.Clear()
            dtNabava.Dispose()
            dsInfoP.Clear()
            dsInfoP.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' IDs 0 and 1 are the values cboOpcije_EditValueChanged switches on. The texts come from LR.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dtOpc As New DataTable("Opcije")
        dtOpc.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpc.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim rwOpc As DataRow = dtOpc.NewRow
        rwOpc("ID") = 0
        rwOpc("Naziv") = LR(61, -1)
        dtOpc.Rows.Add(rwOpc)
        rwOpc = dtOpc.NewRow
        rwOpc("ID") = 1
        rwOpc("Naziv") = LR(62, -1)   'UKLONI
        dtOpc.Rows.Add(rwOpc)

        cboOpcije.Properties.DataSource = dtOpc
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim liNazivi As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(liNazivi)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' isLoading stops the handler while the form is still being set up.
        If isLoading = True Then Exit Sub
        Dim pom As Object = cboOpcije.EditValue
        If pom Is Nothing Then Exit Sub
        Select Case pom.ToString
            Case "0" 'SpremiOpc
                SaveUserSettings()
            Case "1" 'Ukloni
                DeleteUserSettings()
        End Select
        ' Clearing the value raises the event again, and that second call stops at the Nothing
        ' check. This lets the same option be picked again.
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Keys follow UserID|form Name|setting. Any failure, such as a missing key, is swallowed so
    ''' the designer values stay. StartUp is saved as 0, which is FormStartPosition.Manual, so the
    ''' restored Location takes effect.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            Try
                StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|StartUp").Value1
                ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value2)
                Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value2)
            Catch ex As Exception
                'ne postoji user settings
            End Try
        End If
    End Sub

    ''' <summary>
    ''' An empty two-column table is written with its schema so that putDoXML exists, because
    ''' loading and deleting both check that file.
    ''' </summary>
    Private Sub SaveUserSettings()
        Dim dt As New DataTable("Cudno")
        dt.Columns.Add("Kolona1", GetType(String))
        dt.Columns.Add("Kolona2", GetType(String))
        dt.WriteXml(putDoXML, XmlWriteMode.WriteSchema)
        dt.Dispose()
        ' Each setting gets its own classUserSettings object and is saved under its own key.
        Dim usrSett As New classUserSettings(GetUser.UserID, Name.ToString)
        'Size
        usrSett.SettingName = "Size"
        usrSett.Value1 = ClientSize.Width
        usrSett.Value2 = ClientSize.Height
        GetUser.UserSettings.Save(usrSett, GetUser.UserID & "|" & Name.ToString & "|Size")
        'Location
        usrSett = New classUserSettings(GetUser.UserID, Name.ToString)
        usrSett.SettingName = "Location"
        usrSett.Value1 = Location.X
        usrSett.Value2 = Location.Y
        GetUser.UserSettings.Save(usrSett, GetUser.UserID & "|" & Name.ToString & "|Location")
        'StartUp
        usrSett = New classUserSettings(GetUser.UserID, Name.ToString)
        usrSett.SettingName = "StartUp"
        usrSett.Value1 = 0
        usrSett.Value2 = 0
        GetUser.UserSettings.Save(usrSett, GetUser.UserID & "|" & Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Only the file is removed; entries saved in GetUser.UserSettings stay, but LoadUserSettings
    ''' ignores them while the file is missing. If the file is already absent, nothing happens and
    ''' the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

End Class
