' Shows a grid of a warehouse's items at a given date, filled on load from classRMSta, where the
' user enters new quantities in NSTANJE. The grid can be saved to a per-company, per-warehouse XML
' file, reloaded from it by matching ART_SIFRA, or sent whole to the CloudRM service to create
' document lines. The caller must set ZagID, SkladID, VS, VD and NaDan before the form loads.
' After the service call, myCallBack, if set, is invoked and the form closes.
Imports LineWin.CloudRM

Public Class FaktureInvRazlike

    Friend ZagID As Integer = 0
    Friend SkladID As Integer = 0
    Friend VS As Short = 0
    Friend VD As Short = 0
    Friend NaDan As Date = Nothing

    Private putDoXMLPodaci As String = ""
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub FaktureInvRazlike_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGRID()
    End Sub

    Public Sub New()
        InitializeComponent()

        'PREVOD FORME=======================================================================================
        Me.colKStanje.DisplayFormat.FormatString = "n" & gK
        Me.colNStanje.DisplayFormat.FormatString = "n" & gK
        '===================================================================================================
    End Sub

    Private Sub Resursi()
        ' FormatDateTime with 2 is the short date format, so the title carries NaDan as a date
        ' only.
        Me.Text = LR(3170) & " (" & FormatDateTime(NaDan, 2) & ")"
        Me.btnIzlaz.Text = LR(56)
        Me.btnKreiraj.Text = LR(508)
        Me.btnSnimi.Text = LR(162)
        Me.btnLoad.Text = LR(313)

        Me.colSIFRA.Caption = LR(181)
        Me.colNAZIV.Caption = LR(336)
        Me.colJM.Caption = LR(1073)
        Me.colKStanje.Caption = LR(1021)
        Me.colNStanje.Caption = LR(3171)
        Me.colGrupa.Caption = LR(341)

    End Sub

    Private Sub PopulateGRID()
        Dim myDT As New DataTable

        ' Rows come from the server helper for SkladID and NaDan. The ART_SIFRA and NSTANJE
        ' columns are the ones that saving and loading depend on.
        myDT = classRMSta.FaktureStavke_InvRazlike_PopulateGrid(SkladID, NaDan)
        GControl.DataSource = myDT
        myDT.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Kreiraj()
    End Sub

    Private Sub Kreiraj()
        Cursor.Current = Cursors.WaitCursor
        Dim lSucceeded As Boolean = False
        Dim CloudRMProxy As New CloudRMClient
        Dim err As String = String.Empty

        'PROVERKA VO LOKALEN CONFIG ZA SNIMEN AUTOLOGIN
        CloudRMProxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRMProxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        'PROVERKA VO LOKALEN CONFIG ZA SNIMEN AUTOLOGIN

        CloudRMProxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim dsStavki As New DataSet("DSStavke")
        ' The bound table is copied so the grid keeps its own table while the copy joins the new
        ' DataSet.
        dsStavki.Tables.Add(DirectCast(GControl.DataSource, DataTable).Copy)

        Try
            ' A non-empty err is only shown to the user. The call still counts as succeeded, so
            ' the proxy is not aborted.
            err = CloudRMProxy.FaktureStavke_InvRazlike_NapraviStavke(gFirmaGUID, ZagID, SkladID, VS, VD, dsStavki)
            CloudRMProxy.Close()

            If Not String.IsNullOrWhiteSpace(err) Then
                ErrorMessage(err)
            End If

            lSucceeded = True
        Catch ex As Exception
            GlobalServiceMessage("FaktureInvRazlike-Kreiraj", ex.ToString)
        Finally
            ' Abort runs when the call or Close threw, so the channel is not left open.
            If lSucceeded = False Then CloudRMProxy.Abort()
        End Try

        ' The callback and the close happen even after an exception, so the caller refreshes
        ' either way.
        If Not Me.myCallBack Is Nothing Then
            Me.myCallBack.Invoke()
        End If

        Me.Close()
        Cursor.Current = Cursors.Default
    End Sub

   
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If GView.DataRowCount > 0 Then
            'Snimi vo XML
            putDoXMLPodaci = String.Format("{0}\{1}\Line_FakInvRaz_{2}.xml", gMyDocFolder, gFirmaGUID, SkladID)
            Dim dv As New DataView
            dv = TryCast(GControl.DataSource, DataTable).Copy.DefaultView
            ' Only rows with a non-zero new quantity are saved. Rows left at zero are not in the
            ' file, so loading leaves them unchanged.
            dv.RowFilter = "NSTANJE <> 0"
            Dim dsStavki As New DataSet("DSStavke")
            dsStavki.Tables.Add(dv.ToTable)

            'VAZNO: NE MORAME DA KOPIRAME CELA TABELA PODATOCNA. TREBA SAMO KOLONI KOI NA OVA SCENA GI POTREBUVAME NA SERVER
            If dsStavki.Tables.Count > 0 Then
                Dim strColumnNames As String = ""
                Dim arKolNazivi() As String = {"ART_SIFRA", "NSTANJE"}
                ' The loop runs backwards because removing a column shifts the indexes of the
                ' columns after it.
                For iCol As Integer = dsStavki.Tables(0).Columns.Count - 1 To 0 Step -1
                    strColumnNames = dsStavki.Tables(0).Columns(iCol).ColumnName
                    If Array.IndexOf(arKolNazivi, strColumnNames) < 0 Then
                        dsStavki.Tables(0).Columns.Remove(strColumnNames)
                    End If
                Next
                dsStavki.Tables(0).AcceptChanges()

                dv.Dispose()
                ' WriteSchema stores column types, so ReadXml restores them without guessing.
                dsStavki.WriteXml(putDoXMLPodaci, XmlWriteMode.WriteSchema)
            End If

            'Snimi vo XML
        End If
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        'Vcitaj od XML
        putDoXMLPodaci = String.Format("{0}\{1}\Line_FakInvRaz_{2}.xml", gMyDocFolder, gFirmaGUID, SkladID)
        Dim dsStavki As New DataSet("DSStavke")
        ' If the file is missing, the DataSet stays without tables and the grid is left untouched.
        If System.IO.File.Exists(putDoXMLPodaci) Then dsStavki.ReadXml(putDoXMLPodaci)

        If dsStavki.Tables.Count > 0 Then
            ' The key on ART_SIFRA lets Rows.Find look up each grid row. A code repeated in the
            ' file would make setting this key throw.
            dsStavki.Tables(0).PrimaryKey = New DataColumn() {dsStavki.Tables(0).Columns("ART_SIFRA")}

            Dim FindRow As DataRow
            For iR As Integer = 0 To Me.GView.DataRowCount - 1
                FindRow = dsStavki.Tables(0).Rows.Find(Me.GView.GetRowCellValue(iR, "ART_SIFRA"))
                If Not FindRow Is Nothing Then
                    GView.SetRowCellValue(iR, "NSTANJE", FindRow("NSTANJE"))
                End If
            Next
        End If

        dsStavki.Dispose()
        'Vcitaj od XML
    End Sub
End Class
