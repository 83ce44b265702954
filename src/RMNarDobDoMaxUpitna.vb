''' <summary>
''' Lets the user pick product groups, manufacturers or importers in a check-mark grid, then asks a
''' cloud service to order stock from a supplier up to maximum levels for the picked rows. The
''' caller sets the Friend fields (warehouse, supplier, date, header ID) and may set a callback
''' before showing the form. Load fills the grid for groups and checks every row. Changing the radio
''' group reloads the grid and renames the name column. Print joins the checked keys into a comma
''' list and calls the service; only when no error text comes back does it fire the callback and
''' close.
''' </summary>
Public Class RMNarDobDoMaxUpitna
    Friend MySkladiste As Integer
    Friend MyDobavljac As String
    Friend MyDatum As Date
    Friend MyZagID As Integer
    Private selektiranO As GridCheckMarkSelection
    Private dodaoSelekt As Boolean
    ''' <summary>
    ''' Starts True so the radio group's change event is ignored until Load has filled the grid
    ''' once.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' Invoked only after a successful service call, always with an empty string.
    ''' </summary>
    Private _SetCallback As SetNapomeneDelegat
    Friend WriteOnly Property SetCallBack As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _SetCallback = value
        End Set
    End Property

    Private Sub RMNarDobDoMaxUpitna_Load(sender As Object, e As EventArgs) Handles Me.Load
        dodaoSelekt = False
        isLoading = True
        Resursi()
        ' Mode 0 is groups, the only mode that shows the category column.
        PopulateGridGrupeProizvodjaci(0)
        isLoading = False
    End Sub
    Private Sub Resursi()
        Me.Text = LR(3047, -1)
        'grupe
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(508, 0)
        colID.Caption = "ID"
        colNAZIV.Caption = LR(341, -1)
        colAGP_KATEGORIJA.Caption = LR(1125, -1)
        rgGrupaProizv.Properties.Items(0).Description = LR(2625, -1)
        rgGrupaProizv.Properties.Items(1).Description = LR(2297, -1)
        rgGrupaProizv.Properties.Items(2).Description = LR(1908, -1)
        'lejbli
        ceBezObziraNaDobavljaca.Text = SCase(LR(2177, -1))
        ceSamoIspodMin.Text = LR(3048, -1)
        ceStanjeSvihSkladista.Text = LR(3258, -1)
    End Sub

    Private Sub rgGrupaProizv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgGrupaProizv.SelectedIndexChanged
        If isLoading = True Then Exit Sub
        PopulateGridGrupeProizvodjaci(rgGrupaProizv.SelectedIndex)
        If rgGrupaProizv.SelectedIndex = 0 Then
            colNAZIV.Caption = LR(341, -1)
        ElseIf rgGrupaProizv.SelectedIndex = 1 Then
            colNAZIV.Caption = LR(344, -1)
        Else
            colNAZIV.Caption = LR(1908, -1)
        End If
    End Sub
    ''' <summary>
    ''' Mode 0 loads groups, 1 loads manufacturers, and any other value loads importers. The
    ''' check-mark selection is attached to gViewGrupe only on the first call, guarded by
    ''' dodaoSelekt, so repeated reloads do not add a second check column. The row loop casts
    ''' DataSource to DataTable, so each loader must return one.
    ''' </summary>
    Private Sub PopulateGridGrupeProizvodjaci(ByVal ulaz As Byte)
        SetHourGlass(True)
        If ulaz = 0 Then
            GCGrupeProizvodjaci.DataSource = classArtikliKategorije.PopulateGridGrupeLager_LINQ()
            colAGP_KATEGORIJA.Visible = True
        ElseIf ulaz = 1 Then
            GCGrupeProizvodjaci.DataSource = classArtikal.PopulateGridProizvodjaciLager_LINQ()
            colAGP_KATEGORIJA.Visible = False
        Else
            GCGrupeProizvodjaci.DataSource = classArtikal.PopulateGridUvozniciLager_LINQ()
            colAGP_KATEGORIJA.Visible = False
        End If
        SetHourGlass(False)
        If dodaoSelekt = False Then
            dodaoSelekt = True
            selektiranO = New GridCheckMarkSelection(gViewGrupe, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.Width = 30
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
        End If
        ' Every reload checks all rows by index, so switching mode discards earlier choices; a
        ' 5-row table checks rows 0 to 4.
        For i As Integer = 0 To CType(GCGrupeProizvodjaci.DataSource, DataTable).Rows.Count - 1
            selektiranO.SelectRow(i, True)
        Next
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim sFilterKategorija As String = ""
        Dim MySFilterKategorija As New System.Text.StringBuilder
        Dim myTip As Int16
        Dim myBezObziraNaDobavljaca As Int16
        Dim myIspodMinExedIlandMore As Int16
        ' The radio index is passed as the type: 0 groups, 1 manufacturers, 2 importers.
        myTip = rgGrupaProizv.SelectedIndex
        If ceBezObziraNaDobavljaca.Checked = True Then
            myBezObziraNaDobavljaca = 1
        Else
            myBezObziraNaDobavljaca = 0
        End If
        If ceSamoIspodMin.Checked = True Then
            myIspodMinExedIlandMore = 1
        Else
            myIspodMinExedIlandMore = 0
        End If
        Dim MyRow As DataRow
        ' Groups are keyed by the ID column, the other modes by PLU. RowCount covers only rows the
        ' view currently shows, so rows hidden by a grid filter are never sent. Checked keys 3, 7
        ' and 12 become "3,7,12"; with nothing checked an empty string is sent.
        If rgGrupaProizv.SelectedIndex = 0 Then
            'grupe
            'prodjem kroz sve row-ove i ako je oznacen dodajem u string
            For i As Integer = 0 To gViewGrupe.RowCount - 1 Step 1
                MyRow = gViewGrupe.GetDataRow(i)
                Dim model As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
                If Not model Is Nothing AndAlso CBool(model) = True Then
                    If MySFilterKategorija.Length = 0 Then
                        MySFilterKategorija.Append(MyRow("ID"))
                    Else
                        MySFilterKategorija.Append("," & MyRow("ID"))
                    End If
                End If
            Next i
        Else
            For i As Integer = 0 To gViewGrupe.RowCount - 1 Step 1
                MyRow = gViewGrupe.GetDataRow(i)
                Dim model As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
                If Not model Is Nothing AndAlso CBool(model) = True Then
                    If MySFilterKategorija.Length = 0 Then
                        MySFilterKategorija.Append(MyRow("PLU"))
                    Else
                        MySFilterKategorija.Append("," & MyRow("PLU"))
                    End If
                End If
            Next i
        End If
        sFilterKategorija = MySFilterKategorija.ToString
        Dim myErrorString As String = ""
        ' A new client is built per click, using the global auto-login credentials and an endpoint
        ' looked up by service name.
        Dim RMServis4 As New CloudRMServisi4.CloudRMServisi4Client
        RMServis4.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMServis4.ClientCredentials.UserName.Password = gAutoLoginPassword
        RMServis4.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            ' A non-empty return is error text: it is shown in a notepad and the form stays open
            ' without calling back.
            myErrorString = RMServis4.RM_NarudzbeDob_NaruciDoMax(gFirmaGUID, MyZagID, MyDobavljac, MyDatum, MySkladiste, myTip, myBezObziraNaDobavljaca, sFilterKategorija, myIspodMinExedIlandMore, Me.ceStanjeSvihSkladista.Checked)
            RMServis4.Close()
            If Not String.IsNullOrEmpty(myErrorString) Then
                MyNotePad(myErrorString)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort rather than Close, because a WCF channel that faulted cannot be closed
            ' normally.
            RMServis4.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try
        ' The callback is skipped when the caller never set one.
        If Not _SetCallback Is Nothing Then _SetCallback("")
        Me.Close()
    End Sub
End Class
