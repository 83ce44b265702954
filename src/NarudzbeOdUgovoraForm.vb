' Shows a contract's items in a grid, lets the user type quantities into the order column, and
' sends the ordered rows back to the service. The calling form sets the Friend fields before the
' form loads. On load, captions are set and the grid is filled through NarOdUg_PopulateGrid.
' Nastavi copies the rows with a non-zero order quantity into a table cloned from the grid's
' source, adds each row's NC from the cached warehouse prices, and saves the table with
' NarOdUg_Snimi. It then runs the caller's refresh callback and closes.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraGrid.Columns

Public Class NarudzbeOdUgovoraForm

    ' varijable koje dobijem od forme koja me poziva, moram instancu i samo provjeravti isset/ne isset
    Friend myUgovorID As Integer = 0
    Friend myVD As Short = 0
    Friend myVS As Short = 0
    Friend myZagID As Integer = 0
    ''' <summary>
    ''' Nastavi invokes this after a save that raises no exception, so the caller can reload its own
    ''' data.
    ''' </summary>
    Friend myRepopulateCallback As RefreshDelegat = Nothing
    Friend mySkladID As Integer = 0
    Friend myIsKupac As Short = 0



    Private Sub NarudzbeOdUgovoraForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGrid()

    End Sub

    Private Sub Resursi()
        Me.Text = ModPomocneFunkcije.LR(3300, -1) & "..."

        btnIzlaz.Text = ModPomocneFunkcije.LR(56, 0) 'IZLAZ
        btnNastavi.Text = ModPomocneFunkcije.LR(580, 0) 'ok

        colUGS_SIFRA.Caption = ModPomocneFunkcije.LR(181, -1) 'sifra
        colART_NAZIV.Caption = ModPomocneFunkcije.LR(336, -1) 'naziv
        colART_JM.Caption = ModPomocneFunkcije.LR(1037, -1) ' JM
        colUGS_TRAZENAKOLICINA.Caption = ModPomocneFunkcije.LR(3127, -1) ' Tražena količina
        colUGS_UGOVORENAVPC.Caption = ModPomocneFunkcije.LR(1215, -1) ' Ugovorena VPC
        colUGS_UGOVORENAMPC.Caption = ModPomocneFunkcije.LR(1216, -1) ' Ugovorena MPC
        colUGS_POPUSTPOS_IZNOS.Caption = ModPomocneFunkcije.LR(1077, -1) 'Popust
        colUGS_TIPPOPUSTA.Caption = "Tip Popusta"
        colUGS_ISPORUCENO.Caption = ModPomocneFunkcije.LR(2343, -1)  '"isporučeno"
        colOstalo.Caption = ModPomocneFunkcije.LR(283, -1)  'Ostalo
        colNARUCITI.Caption = ModPomocneFunkcije.LR(3119, -1).ToUpper()

    End Sub


    ''' <summary>
    ''' If the service call throws, the error is reported, btnNastavi is disabled and the grid stays
    ''' unbound. This keeps Nastavi from casting a missing DataSource.
    ''' </summary>
    Private Sub PopulateGrid()

        Dim dsDokumentArhiva As New DataSet("Reversi")
        Dim strError As String = String.Empty
        Dim pokusaj1 As Boolean = False

        Dim ws3 As New CloudRMServisi7.CloudRMServisi7Client
        ws3.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ws3.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        ws3.Endpoint.Address = New Global.System.ServiceModel.EndpointAddress(ModPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))
        Try
            dsDokumentArhiva = ws3.NarOdUg_PopulateGrid(modConstants.gFirmaGUID, Me.myUgovorID, Me.myIsKupac)
            ws3.Close()
            ' This is set only after Close returns, so Finally aborts the channel whenever the
            ' call or Close threw.
            pokusaj1 = True
        Catch ex As Exception
            ModPomocneFunkcije.GlobalServiceMessage("NarudzbeOdUgovoraForm-PopulateGrid", ex.ToString)
            btnNastavi.Enabled = False
            Exit Sub
        Finally
            If Not pokusaj1 Then
                ws3.Abort()
            End If
        End Try

        ' Nastavi clones this table's schema, so the table must contain every column it writes,
        ' including NC, NARUCITI and OSTALO.
        GCArhiva.DataSource = dsDokumentArhiva.Tables(0)

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnNastavi_Click(sender As Object, e As EventArgs) Handles btnNastavi.Click
        Nastavi()
    End Sub

    Private Sub Nastavi()

        Dim i As Integer = 0
        Dim ds As New DataSet("DS")
        Dim dt As New DataTable("DT")
        ' Clone copies the columns and constraints but no rows, so dt starts empty with the grid
        ' source's schema.
        dt = CType(Me.GCArhiva.DataSource, DataTable).Clone
        dt.TableName = "DT"
        Dim bNarucivali As Boolean = False
        Dim dr As DataRow, drProdajnaCijena As DataRow
        Dim keys(1) As Object
        Dim Narucivanje As Decimal = 0

        ' Values are read through the view by row handle, so the loop picks up the user's edits
        ' and covers the rows the view currently shows.
        For i = 0 To Me.GVArhiva.RowCount - 1
            'IF narucivali
            Narucivanje = Me.GVArhiva.GetRowCellValue(i, colNARUCITI)
            ' A row with NARUCITI = 5 is copied and a row with 0 is skipped. Any non-zero value,
            ' including a negative one, counts as an order.
            If Narucivanje <> 0 Then
                dr = dt.NewRow
                dr("UGS_SIFRA") = Me.GVArhiva.GetRowCellValue(i, colUGS_SIFRA)
                dr("ART_NAZIV") = Me.GVArhiva.GetRowCellValue(i, colART_NAZIV)
                dr("ART_JM") = Me.GVArhiva.GetRowCellValue(i, colART_JM)
                dr("UGS_TRAZENAKOLICINA") = Me.GVArhiva.GetRowCellValue(i, colUGS_TRAZENAKOLICINA)
                dr("UGS_UGOVORENAVPC") = Me.GVArhiva.GetRowCellValue(i, colUGS_UGOVORENAVPC)
                dr("UGS_UGOVORENAMPC") = Me.GVArhiva.GetRowCellValue(i, colUGS_UGOVORENAMPC)
                dr("UGS_POPUSTPOS_IZNOS") = Me.GVArhiva.GetRowCellValue(i, colUGS_POPUSTPOS_IZNOS)
                dr("UGS_TIPPOPUSTA") = Me.GVArhiva.GetRowCellValue(i, colUGS_TIPPOPUSTA)
                dr("UGS_ISPORUCENO") = Me.GVArhiva.GetRowCellValue(i, colUGS_ISPORUCENO)
                dr("NARUCITI") = Narucivanje
                dr("OSTALO") = Me.GVArhiva.GetRowCellValue(i, colOstalo)
                ' Rows.Find with two values needs cacheSkladCijene's primary key to be exactly
                ' warehouse then item code, in that order.
                keys(0) = mySkladID
                keys(1) = Me.GVArhiva.GetRowCellValue(i, colUGS_SIFRA)
                drProdajnaCijena = classCjenovnik.cacheSkladCijene.Rows.Find(keys)
                ' If no cached price exists for this warehouse and code, NC keeps the column's
                ' default value.
                If drProdajnaCijena IsNot Nothing Then
                    dr("NC") = drProdajnaCijena("SKC_NC")
                End If
                dt.Rows.Add(dr)
                bNarucivali = True
            End If

        Next

        ds.Tables.Add(dt)

        ' The form stays open so the user can enter quantities. Nothing is sent to the service.
        If Not bNarucivali Then
            ModPomocneFunkcije.WarningMessage("NIste ništa naručili")
            Exit Sub
        End If

        Dim call_backMessage As String = ""
        Dim pokusaj1 As Boolean = False

        Dim ws3 As New CloudRMServisi7.CloudRMServisi7Client
        ws3.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ws3.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        ws3.Endpoint.Address = New Global.System.ServiceModel.EndpointAddress(ModPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))
        Try
            ' The VAT flag comes from the current firm, not from this form's fields.
            call_backMessage = ws3.NarOdUg_Snimi(modConstants.gFirmaGUID, Me.myZagID, Me.mySkladID, Me.myVS, Me.myVD, ds, myIsKupac, modMain.GetFirma().USistemuPDV)
            ws3.Close()
            pokusaj1 = True
            ' A non-empty message from the service is shown only as a warning, and the callback
            ' and close below still run.
            If call_backMessage <> "" Then
                ModPomocneFunkcije.WarningMessage(call_backMessage)
            End If
        Catch ex As Exception
            ModPomocneFunkcije.GlobalServiceMessage("NarudzbeOdUgovoraForm-Nastavi", ex.ToString)
            ' After a failure the form stays open and the callback is not invoked, so the user can
            ' retry.
            Exit Sub
        Finally
            If Not pokusaj1 Then
                ws3.Abort()
            End If
        End Try

        ' Runs whether the save succeeded or warned.
        If Me.myRepopulateCallback IsNot Nothing Then
            myRepopulateCallback.Invoke()
        End If

        Me.Close()

    End Sub


End Class
