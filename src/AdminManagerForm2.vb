' Lets an administrator load a year's goods documents into a grid, tick rows, and post the ticked
' rows in batches. The Load handler fills the year combo; the refresh button calls the
' CloudRMServisi4 web service and binds its first table to the grid, adding a check-mark column on
' the first load. The create-order button copies the ticked rows into a local table and sorts
' them. It then calls classRMZag.Knjizi_Robno once per consecutive run of rows sharing VD, VN and
' NALOG, collects returned messages and shows them at the end.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

Public Class AdminManagerForm2

    ''' <summary>
    ''' Created on the first successful grid load and kept for the form's lifetime; bDodaoSelekt
    ''' records that it exists so refreshes reuse it.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    Private bDodaoSelekt As Boolean = False
    Private Sub AdminManagerForm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateCBOGodina()
    End Sub

    Private Sub PopulateGrid()
        Dim cRMServis As New CloudRMServisi4.CloudRMServisi4Client
        cRMServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cRMServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and endpoint come from globals, so each refresh builds a fresh client
        ' pointing at the current service address.
        cRMServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim pGridSet As New DataSet("Grid")
        Try
            ' CInt on the combo text throws if no year is selected; the Catch then aborts the
            ' client and shows the message instead of binding.
            pGridSet = cRMServis.PopulateGridCijelogRobnog(gFirmaGUID, CInt(cboUserGodine.Text))
            cRMServis.Close()
            GCC.DataSource = pGridSet.Tables(0)
            If Not bDodaoSelekt Then
                bDodaoSelekt = True
                selektiranO = New GridCheckMarkSelection(GView, False)
                selektiranO.CheckMarkColumn.VisibleIndex = 0
                selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
                selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
            End If

        Catch exc As Exception
            cRMServis.Abort()
            WarningMessage(exc.Message)
        End Try
    End Sub

    Private Sub PopulateCBOGodina()
        For Each xGodina As Integer In nizGodina
            cboUserGodine.Properties.Items.Add(xGodina)
        Next
        ' The index is the current year minus 2010, so the right year is selected only if
        ' nizGodina lists consecutive years starting at 2010.
        cboUserGodine.SelectedIndex = Year(Now) - 2010
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        SetHourGlass(True)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreirajNalog_Click(sender As Object, e As EventArgs) Handles btnKreirajNalog.Click
        Dim nizDataID As DataTable = New DataTable("Knjzenje")
        Dim pomNiz As DataTable = New DataTable("Knjizenje")
        nizDataID.Columns.Add("ID", GetType(Integer))
        nizDataID.Columns.Add("DATUM", GetType(DateTime))
        nizDataID.Columns.Add("PARTNER", GetType(String))
        nizDataID.Columns.Add("SKLADISTE", GetType(Short))
        nizDataID.Columns.Add("VD", GetType(Short))
        nizDataID.Columns.Add("VN", GetType(String))
        nizDataID.Columns.Add("NALOG", GetType(String))
        nizDataID.Columns.Add("DATNALOG", GetType(DateTime))
        nizDataID.Columns.Add("SORT", GetType(Short))
        Dim datum As DateTime = Now
        Dim VD As Short = 0
        Dim smjer As String = String.Empty
        Dim poruka As String = ""
        Dim IzvjestajRS As New Text.StringBuilder
        Dim nizDataID2 As DataRow

        pomNiz.Columns.Add("ID", GetType(Integer))
        pomNiz.Columns.Add("DATUM", GetType(DateTime))
        pomNiz.Columns.Add("PARTNER", GetType(String))
        pomNiz.Columns.Add("SKLADISTE", GetType(Short))

        SetHourGlass(True)

        Dim i As Integer
        Dim nizDataID1 As DataRow
        ' Walks grid row handles, so only rows visible under the current filter are considered;
        ' the unbound check column yields Nothing for rows never ticked.
        For i = 0 To GView.RowCount - 1
            nizDataID1 = GView.GetDataRow(i)
            Dim oznaceno As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If Not oznaceno Is Nothing AndAlso CBool(oznaceno) Then
                nizDataID2 = nizDataID.NewRow
                nizDataID2("ID") = nizDataID1("RMZ_ID")
                nizDataID2("DATUM") = nizDataID1("RMZ_DATDOK")
                nizDataID2("PARTNER") = nizDataID1("RMZ_PARTNER")
                nizDataID2("SKLADISTE") = nizDataID1("RMZ_SKLADISTE")
                nizDataID2("VD") = nizDataID1("RMZ_VD")
                nizDataID2("VN") = nizDataID1("RMZ_VN")
                nizDataID2("NALOG") = nizDataID1("RMZ_NALOG")
                nizDataID2("DATNALOG") = nizDataID1("RMZ_DATNALOG")
                nizDataID2("SORT") = nizDataID1("SORT")
                nizDataID.Rows.Add(nizDataID2)
            End If
        Next
        ' Nothing ticked means nothing to post, so the cursor is restored and the method returns
        ' before touching dv.
        If nizDataID.Rows.Count = 0 Then
            SetHourGlass(False)
            Exit Sub
        End If

        Dim dv As New System.Data.DataView(nizDataID)
        ' Grouping below only compares each row with the previous one, so rows join one posting
        ' only when they are adjacent in this order. Example: A(VD 1, VN x, NALOG 5), B(1, x, 5),
        ' C(2, y, 7) post A+B together, then C alone.
        dv.Sort = "DATUM,SORT,VN,NALOG,SKLADISTE"

        Dim brojRedova As Integer = dv.Count - 1

        datum = CDate(dv.Item(0)("DATUM"))
        Dim skladiste As Integer = CInt(dv.Item(0)("SKLADISTE"))
        VD = CShort(dv.Item(0)("VD"))
        Dim VN As String = CStr(dv.Item(0)("VN"))
        Dim nalog As String = CStr(dv.Item(0)("NALOG"))
        Dim imeVrstedokumenta As String = System.Enum.GetName(GetType(VrsteDokumenata), VD)

        ' smjer is taken from LR applied to the numeric value of the VrstaDokumentaRes member
        ' whose name equals VD's name in VrsteDokumenata; if no name matches, smjer keeps its
        ' earlier value.
        For Each vrsta As VrstaDokumentaRes In [Enum].GetValues(GetType(VrstaDokumentaRes))
            If imeVrstedokumenta = vrsta.ToString Then
                smjer = LR(Short.Parse(CStr(vrsta)), -1)
                Exit For
            End If
        Next
        Dim datNalog As DateTime
        For i = 0 To brojRedova
            Me.Text = "Vrtim:" & i & " od " & brojRedova & " --- Datum:" & FormatDateTime(datum, DateFormat.ShortDate)
            ' Row 0 always matches the values seeded above, so it falls into the Else branch and
            ' starts the first group; datNalog is first set there before any posting.
            If VD <> dv.Item(i)("VD") Or VN <> dv.Item(i)("VN") Or nalog <> dv.Item(i)("NALOG") Then
                poruka = ""
                Me.Text = "Sad malo knjižim !! ..::.. na " & i & " od " & brojRedova
                imeVrstedokumenta = System.Enum.GetName(GetType(VrsteDokumenata), VD)
                For Each vrsta As VrstaDokumentaRes In [Enum].GetValues(GetType(VrstaDokumentaRes))
                    If imeVrstedokumenta = vrsta.ToString Then
                        smjer = LR(Short.Parse(CStr(vrsta)), -1)
                        Exit For
                    End If
                Next

                ' Posts the rows gathered so far under the previous group's VD, VN, nalog and
                ' datNalog. Reassigning nizDataID does not affect dv, which still iterates the
                ' original ticked rows.
                nizDataID = classRMZag.Knjizi_Robno(pomNiz, CType(VD, VrsteDokumenata), VN, nalog, datNalog, smjer, True, False, False, 0, poruka)
                If Not String.IsNullOrEmpty(poruka) Then IzvjestajRS.Append(poruka)

                smjer = String.Empty
                ' Prepares smjer for the new group's VD; the pre-posting lookup above recomputes
                ' it from VD before the next posting anyway.
                imeVrstedokumenta = System.Enum.GetName(GetType(VrsteDokumenata), CShort(dv.Item(i)("VD")))
                For Each vrsta As VrstaDokumentaRes In [Enum].GetValues(GetType(VrstaDokumentaRes))
                    If imeVrstedokumenta = vrsta.ToString Then
                        smjer = LR(Short.Parse(CStr(vrsta)), -1)
                        Exit For
                    End If
                Next
                datum = CDate(dv.Item(i)("DATUM"))
                skladiste = CInt(dv.Item(i)("SKLADISTE"))
                VD = CShort(dv.Item(i)("VD"))
                VN = CStr(dv.Item(i)("VN"))
                nalog = CStr(dv.Item(i)("NALOG"))
                datNalog = CDate(dv.Item(i)("DATNALOG"))
                ' The current row becomes the sole member of the new group.
                pomNiz.Rows.Clear()
                nizDataID2 = pomNiz.NewRow
                nizDataID2("ID") = dv.Item(i)("ID")
                nizDataID2("DATUM") = dv.Item(i)("DATUM")
                nizDataID2("PARTNER") = dv.Item(i)("PARTNER")
                nizDataID2("SKLADISTE") = dv.Item(i)("SKLADISTE")
                pomNiz.Rows.Add(nizDataID2)
            Else
                ' Same VD, VN and NALOG as the running group, so the row is appended and the group
                ' values are refreshed from it.
                nizDataID2 = pomNiz.NewRow
                nizDataID2("ID") = dv.Item(i)("ID")
                nizDataID2("DATUM") = dv.Item(i)("DATUM")
                nizDataID2("PARTNER") = dv.Item(i)("PARTNER")
                nizDataID2("SKLADISTE") = dv.Item(i)("SKLADISTE")
                pomNiz.Rows.Add(nizDataID2)
                VD = CShort(dv.Item(i)("VD"))
                VN = CStr(dv.Item(i)("VN"))
                nalog = CStr(dv.Item(i)("NALOG"))
                datNalog = CDate(dv.Item(i)("DATNALOG"))
            End If
        Next
        ' The last group never meets a change of key inside the loop, so it is posted here; it is
        ' non-empty whenever any row was ticked.
        If pomNiz.Rows.Count > 0 Then
            poruka = ""
            Me.Text = "Sad malo knjižim ..::.. na kraju"
            nizDataID = classRMZag.Knjizi_Robno(pomNiz, CType(VD, VrsteDokumenata), VN, nalog, datNalog, smjer, True, False, False, 0, poruka)
            If Not String.IsNullOrEmpty(poruka) Then IzvjestajRS.Append(poruka)
        End If
        SetHourGlass(False)
        ' Any text returned by the postings is shown in full; an empty report means every posting
        ' returned no message.
        If IzvjestajRS.Length > 0 Then
            MyNotePad(IzvjestajRS.ToString)
        Else
            MsgBox(" JA GOTOV !!!")
        End If

    End Sub

End Class
