''' <summary>
''' Splits one total amount across the units listed in ClassObrJed.cacheObrJed by percentage, and
''' sends the split to the CloudGK service. Populate builds the controls at run time, one label, one
''' editable percent field and one disabled amount field per unit. It marks each control's role in
''' ToolTip ("L", "P", "I", plus "PT" and "IT" for the two total fields) and its row index in
''' ToolTipTitle, and every later lookup finds controls by these markers or by name. The percents
''' start from the account's stored K_RASPOREDIZNOSA definition through Prijedlog, or at 100% on
''' myOBRJED when that fails. Each edit passes through txt_LostFocus to Racunaj, which rewrites the
''' amounts and totals, and Snimi saves only when the amount total equals txtIznos. The caller sets
''' the Friend fields before the form loads.
''' </summary>
Public Class GKRasporedTroskovaForm
    ''' <summary>
    ''' myID, the txtIznos text, myDP, myOBRJED and the storno flag are passed unchanged to the
    ''' service call in Snimi.
    ''' </summary>
    Friend myID As Integer = 0
    ''' <summary>
    ''' Invoked after a successful save.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing
    ''' <summary>
    ''' The total to split. Load shows it in txtIznos, and that text is then the base for every
    ''' amount and for the balance check in Snimi.
    ''' </summary>
    Friend myIznos As Decimal = 0
    Friend myDP As String = "D"
    ''' <summary>
    ''' The unit that gets 100% when no stored definition applies; its fields are matched against
    ''' this value by Tag.
    ''' </summary>
    Friend myOBRJED As String = ""
    ''' <summary>
    ''' Shown in the form title and used as the key into ClassKonta.cacheKonta in Prijedlog.
    ''' </summary>
    Friend myKonto As String = ""

    ''' <summary>
    ''' Starts True, so LostFocus and Racunaj ignore the controls that Populate creates and focuses.
    ''' </summary>
    Private isLoading As Boolean = True

    Private Sub GKRasporedTroskovaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True

        txtIznos.Text = FormatNumber(myIznos, 2)

        Resursi()
        Populate()

        isLoading = False
        Racunaj()
    End Sub

    Private Sub Resursi()
        Me.Text = LR(3293, -1) + " - " + myKonto 'RASPORED TROŠKOVA
        lblIznos.Text = "UKUPAN IZNOS >"
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0) 'snimi
    End Sub

    ''' <summary>
    ''' Copies each unit's OJ_ID and OJ_NAZIV into a scratch table, then lays out one row of
    ''' controls per unit, 26 pixels apart. For row i the label goes at y = i*26+41 and both fields
    ''' at y = i*26+38.
    ''' </summary>
    Private Sub Populate()
        Dim dt As DataTable = New DataTable
        dt.Columns.Add("OBRJED", GetType(String))
        dt.Columns.Add("OBRJEDNaziv", GetType(String))
        dt.Columns.Add("POSTO", GetType(Decimal))
        dt.Columns.Add("IZNOS", GetType(Decimal))

        Dim dr As DataRow
        For i = 0 To ClassObrJed.cacheObrJed.Rows.Count - 1
            dr = dt.NewRow
            dr("OBRJED") = ClassObrJed.cacheObrJed.Rows(i)("OJ_ID")
            dr("OBRJEDNaziv") = ClassObrJed.cacheObrJed.Rows(i)("OJ_NAZIV")
            dr("POSTO") = 0
            dr("IZNOS") = 0

            dt.Rows.Add(dr)
        Next
        dt.AcceptChanges()

        Dim _Top As Integer = 0
        For i = 0 To dt.Rows.Count - 1
            Dim l As DevExpress.XtraEditors.LabelControl = New DevExpress.XtraEditors.LabelControl
            ' The names carry the row index (lbl_3, txtP_3, txtI_3), and NadjiPripadajuciIznos
            ' pairs a percent field with its amount field by swapping the prefix.
            l.Name = "lbl_" & i
            l.Text = dt.Rows(i)("OBRJED") & " - " & dt.Rows(i)("OBRJEDNaziv") & ":"
            l.Tag = dt.Rows(i)("OBRJED")
            l.Location = New Point(12, (i * 26) + 41)
            l.Font = lblIznos.Font
            l.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            l.Size = New Size(227, 14)
            ' ToolTip holds the role marker and ToolTipTitle holds the row index; Snimi uses both
            ' to get from a label to its percent field.
            l.ToolTip = "L"
            l.ToolTipTitle = i
            Me.Controls.Add(l)

            Dim t As DevExpress.XtraEditors.TextEdit = New DevExpress.XtraEditors.TextEdit()
            t.Name = "txtP_" & i
            ' The default unit starts at 100%, but the Prijedlog call below zeroes every field
            ' before it applies a definition.
            If dt.Rows(i)("OBRJED") = myOBRJED Then
                t.Text = FormatNumber(100, 2)
            Else
                t.Text = FormatNumber(0, 2)
            End If
            t.Tag = dt.Rows(i)("OBRJED")
            t.Location = New Point(247, (i * 26) + 38)
            t.Size = New Size(82, 20)
            t.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            t.Font = txtIznos.Font
            t.ToolTip = "P"
            t.ToolTipTitle = i
            AddHandler t.LostFocus, AddressOf txt_LostFocus
            Me.Controls.Add(t)
            If i = 0 Then
                t.Focus()
                t.SelectAll()
            End If

            t = New DevExpress.XtraEditors.TextEdit()
            t.Name = "txtI_" & i
            If dt.Rows(i)("OBRJED") = myOBRJED Then
                t.Text = FormatNumber(txtIznos.Text, 2)
            Else
                t.Text = FormatNumber(0, 2)
            End If
            t.Tag = dt.Rows(i)("OBRJED")
            t.Location = New Point(335, (i * 26) + 38)
            ' _Top keeps the y of the last amount field, for placing the totals row.
            _Top = t.Location.Y
            t.Size = New Size(82, 20)
            t.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            t.Font = txtIznos.Font
            t.ToolTip = "I"
            t.ToolTipTitle = i
            AddHandler t.LostFocus, AddressOf txt_LostFocus
            ' Disabled, so amounts are set by code rather than typed.
            t.Enabled = False
            Me.Controls.Add(t)

            ' Stops after row index 21, so at most 22 units get controls; percents in a definition
            ' for later units find no field and are ignored.
            If i > 20 Then
                Exit For
            End If
        Next

        ' Puts the totals one row below the last unit. With last row n at y = n*26+38, _Top
        ' becomes n*26+26 and the total fields land at n*26+64, which is the next row's position.
        _Top = _Top - 12

        Dim totalP As DevExpress.XtraEditors.TextEdit = New DevExpress.XtraEditors.TextEdit
        Dim totalI As DevExpress.XtraEditors.TextEdit = New DevExpress.XtraEditors.TextEdit
        Dim totalL As DevExpress.XtraEditors.LabelControl = New DevExpress.XtraEditors.LabelControl
        totalL.Name = "lbl_TOTAL"
        totalL.Text = LR(2717, -1).ToUpper & ":"
        totalL.Tag = ""
        totalL.Location = New Point(12, _Top + 41)
        totalL.Font = lblIznos.Font
        totalL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        totalL.Size = New Size(227, 14)
        Me.Controls.Add(totalL)

        totalP.Name = "txtP_TOTAL"
        totalP.Text = FormatNumber(100, 2)
        totalP.Tag = "TOTAL_P"
        totalP.Location = New Point(247, _Top + 38)
        totalP.Size = New Size(82, 20)
        totalP.Enabled = False
        totalP.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        totalP.Font = txtIznos.Font
        totalP.ToolTip = "PT"
        Me.Controls.Add(totalP)

        totalI.Name = "txtI_TOTAL"
        totalI.Text = FormatNumber(txtIznos.Text, 2)
        totalI.Tag = "TOTAL_I"
        totalI.Location = New Point(335, _Top + 38)
        totalI.Size = New Size(82, 20)
        totalI.Enabled = False
        totalI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        totalI.Font = txtIznos.Font
        totalI.ToolTip = "IT"
        totalI.Enabled = False
        Me.Controls.Add(totalI)
        dt.Dispose()

        ' Prijedlog(True) suppresses the warning. On False (account not in the cache, or
        ' definition unparsable) the zeroed fields are refilled with 100% on myOBRJED and the full
        ' amount.
        If Prijedlog(True) = False Then
            For Each c As Object In Me.Controls
                If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                    If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "P" Then
                        If CType(c, DevExpress.XtraEditors.TextEdit).Tag = myOBRJED Then
                            CType(c, DevExpress.XtraEditors.TextEdit).Text = FormatNumber(100, 2)
                        End If
                    End If
                    If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "I" Then
                        If CType(c, DevExpress.XtraEditors.TextEdit).Tag = myOBRJED Then
                            CType(c, DevExpress.XtraEditors.TextEdit).Text = FormatNumber(txtIznos.Text, 2)
                        End If
                    End If
                End If
            Next

            Racunaj()
        End If


    End Sub

    ''' <summary>
    ''' Normalizes the field to a two-decimal number and turns empty or non-numeric text into 0.00,
    ''' so the Decimal conversions in Racunaj do not fail on it.
    ''' </summary>
    Private Sub txt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If isLoading = True Then Exit Sub
        Dim txt As DevExpress.XtraEditors.TextEdit = sender
        If txt.Text <> "" Then
            If IsNumeric(txt.Text) = False Then
                txt.Text = FormatNumber(0, 2)
            Else
                txt.Text = FormatNumber(txt.Text, 2)
            End If
        Else
            txt.Text = FormatNumber(0, 2)
        End If

        Racunaj()
    End Sub

    ''' <summary>
    ''' Sums the percent fields, refreshes each unit's amount from its percent, and then writes both
    ''' sums into the PT and IT fields.
    ''' </summary>
    Private Sub Racunaj()
        ' While Load runs this returns at once. Load calls it again once Populate is done, so
        ' amounts and totals then follow the applied percentages.
        If isLoading = True Then Exit Sub
        Dim ukupanP As Decimal = 0
        Dim ukupanI As Decimal = 0
        For Each c As Control In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "P" Then
                    ukupanP = ukupanP + CType(c, DevExpress.XtraEditors.TextEdit).Text
                    ' This relies on control order: each amount field was added after its percent
                    ' field, so it is refreshed here before the loop reaches it and adds it to
                    ' ukupanI.
                    NadjiPripadajuciIznos(CType(c, DevExpress.XtraEditors.TextEdit).Name, CType(c, DevExpress.XtraEditors.TextEdit).Text)
                ElseIf CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "I" Then
                    ukupanI = ukupanI + CType(c, DevExpress.XtraEditors.TextEdit).Text
                End If
            End If
        Next

        For Each c As Control In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "PT" Then
                    c.Text = FormatNumber(ukupanP, 2)
                ElseIf CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "IT" Then
                    c.Text = FormatNumber(ukupanI, 2)

                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sets the amount field paired with Ime to txtIznos times Posto over 100, rounded to two
    ''' places; for example, 1,000.00 at 33.33% gives 333.30.
    ''' </summary>
    Private Sub NadjiPripadajuciIznos(ByVal Ime As String, ByVal Posto As Decimal)
        Dim txtI As String = Ime.Replace("txtP_", "txtI_")
        For Each c As Control In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).Name = txtI Then
                    CType(c, DevExpress.XtraEditors.TextEdit).Text = FormatNumber((CDec(txtIznos.Text) * Posto) / 100, 2)
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the text of the percent field whose ToolTipTitle equals i, as a Decimal, or 0 when
    ''' no such field exists.
    ''' </summary>
    Private Function NadjiPripadajuciPosto(ByVal i As Integer) As Decimal
        For Each c As Control In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "P" Then
                    If CType(c, DevExpress.XtraEditors.TextEdit).ToolTipTitle = i.ToString Then
                        Return CType(c, DevExpress.XtraEditors.TextEdit).Text
                    End If
                End If
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Reads the IT total field; the result stays 0 if none is found.
    ''' </summary>
    Private Function NadjiUkupanIznos() As Decimal
        For Each c As Control In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "IT" Then
                    NadjiUkupanIznos = CType(c, DevExpress.XtraEditors.TextEdit).Text
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Clicking the total label reapplies the stored definition and warns if it is malformed.
    ''' </summary>
    Private Sub lblIznos_Click(sender As Object, e As EventArgs) Handles lblIznos.Click
        Prijedlog()
    End Sub

    ''' <summary>Sets every percent and amount field to 0.00.</summary>
    Private Sub NulirajPolja()
        For Each c As Object In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "P" OrElse CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "I" Then
                    CType(c, DevExpress.XtraEditors.TextEdit).Text = FormatNumber(0, 2)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Zeroes all fields, then reads the account's K_RASPOREDIZNOSA as OBRJED=percent entries
    ''' separated by semicolons, ignoring spaces. For example, "01=60;02=40" puts 60.00 in the unit
    ''' tagged 01 and 40.00 in 02. Returns True only when the account is found and every entry
    ''' parses. An account missing from the cache leaves all fields at zero and returns False
    ''' without a warning.
    ''' </summary>
    Private Function Prijedlog(Optional ByVal BezPoruke As Boolean = False) As Boolean
        Dim res As Boolean = False

        NulirajPolja()

        Racunaj()

        Dim i As Integer = 0
        Dim r As DataRow = Nothing
        Dim ss As String() = Nothing
        Dim obrjed As String = ""
        Dim iznos As Decimal = 0

        r = ClassKonta.cacheKonta.Rows.Find(myKonto)

        If r IsNot Nothing Then
            Try
                ss = NullToPrazno(r("K_RASPOREDIZNOSA")).Replace(" ", "").Split(";")
                For i = 0 To ss.Length - 1
                    Dim dd As String() = ss(i).ToString.Replace(" ", "").Split("=")
                    obrjed = dd(0).ToString.Replace(" ", "").Trim
                    ' An entry without "=" (such as the empty one after a trailing semicolon) or a
                    ' non-numeric percent throws here and is handled in the Catch.
                    iznos = dd(1).ToString.Replace(" ", "").Trim
                    For Each c As Object In Me.Controls
                        If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                            If CType(c, DevExpress.XtraEditors.TextEdit).ToolTip = "P" Then
                                If CType(c, DevExpress.XtraEditors.TextEdit).Tag = obrjed Then
                                    CType(c, DevExpress.XtraEditors.TextEdit).Text = FormatNumber(iznos, 2)
                                End If
                            End If
                        End If
                    Next
                Next
                res = True
            Catch
                If BezPoruke = False Then
                    WarningMessage("Nije ispravna definicija Raspored Iznosa na ovom kontu:" + vbNewLine + myKonto)
                End If
                ' Entries applied before the malformed one are cleared, so the fields stay zeroed.
                NulirajPolja()
                Racunaj()
                Return False
            End Try
        End If

        Racunaj()

        Return res
    End Function

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Saves only when the amount total matches txtIznos exactly. With 100.00 split three ways at
    ''' 33.33%, the amounts sum to 99.99 and the save is refused.
    ''' </summary>
    Private Sub Snimi()
        If CDec(txtIznos.Text) <> NadjiUkupanIznos() Then
            WarningMessage("Ukupan Iznos nije jednak zbiru pojedičanih iznosa")
            Exit Sub
        End If

        Dim dtOBJ As DataTable = New DataTable
        dtOBJ.Columns.Add("OBRJED", GetType(String))
        dtOBJ.Columns.Add("POSTO", GetType(Decimal))

        Dim dr As DataRow
        Dim _Posto As Decimal = 0
        ' Walks the labels rather than the fields: each label's Tag gives the unit and its row
        ' index leads to the percent. Units at 0% or below are left out of the table.
        For Each c As Object In Me.Controls
            If TypeOf c Is DevExpress.XtraEditors.LabelControl Then
                If CType(c, DevExpress.XtraEditors.LabelControl).ToolTip = "L" Then
                    _Posto = NadjiPripadajuciPosto(CType(c, DevExpress.XtraEditors.LabelControl).ToolTipTitle)
                    If _Posto > 0 Then
                        dr = dtOBJ.NewRow
                        dr("OBRJED") = CType(c, DevExpress.XtraEditors.LabelControl).Tag
                        dr("POSTO") = _Posto
                        dtOBJ.Rows.Add(dr)
                    End If
                End If
            End If
        Next

        ' The service receives the rows as table DT inside DataSet DS.
        Dim ds As DataSet = New DataSet("DS")
        dtOBJ.TableName = "DT"
        ds.Tables.Add(dtOBJ)

        Dim client As CloudGK.CloudGKClient = New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials come from the auto-login globals and the address from Get_BL_Service_URI.
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim ok As Boolean = False
        Dim greska As String = ""
        Try
            ' A non-empty returned string is treated as the service's error text.
            greska = client.GKRasporedTroskova(gFirmaGUID, _
                                                         myID, _
                                                         txtIznos.Text, _
                                                         myDP, _
                                                         myOBRJED, _
                                                         chkStorno.Checked, _
                                                         ds)



            client.Close()
            ' ok is set only after Close succeeds, so the Finally aborts the channel on any
            ' exception, including one thrown by Close.
            ok = True
            ' In this single-line If, both the warning and Exit Sub run only when greska is
            ' non-empty; on that path the form stays open.
            If greska <> "" Then WarningMessage(greska) : Exit Sub

        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If ok = False Then client.Abort()
        End Try

        ds.Dispose()
        ' Both the callback and Close belong to the single-line If, so without a callback the form
        ' is not closed after saving.
        If myCallBack IsNot Nothing Then myCallBack.Invoke() : Me.Close()

    End Sub

End Class
