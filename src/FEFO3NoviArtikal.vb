''' <summary>
''' A form lists cached articles that have a positive ART_DANITRAJANJA and a five-character code.
''' The user picks one, enters a date and an optional barcode, and a remote service saves a new
''' article whose code comes from the picked code and that date. On a successful save the article
''' and price-list caches get copies under the new code, the form closes, and myCallBack receives
''' the new code, barcode and lot. The caller must set the Friend fields before the form loads,
''' because Load and Snimi read them.
''' </summary>
Public Class FEFO3NoviArtikal

    ''' <summary>
    ''' On exit it gets empty strings, and on save it gets the new code, barcode and lot, with True
    ''' as the fourth argument in both cases.
    ''' </summary>
    Friend myCallBack As Fefo3SaveDelegat = Nothing
    ''' <summary>
    ''' An empty value skips preselection, so the date editor gets focus instead.
    ''' </summary>
    Friend mySifra As String = ""
    Friend MyDatDok As DateTime = Nothing
    Friend MyDatFakt As DateTime = Nothing
    Friend mySklad As Integer = 0

    Private Sub NoviArtikalRekovi3_Load(sender As Object, e As EventArgs) Handles Me.Load

        Resursi()
        PopulateGrid()

        'postavljanje fokusa na artikle
        If mySifra <> "" Then
            ' The scan stops at the first row whose code matches and returns early, so the date
            ' editor gets no focus in that case.
            For i As Integer = 0 To GView.RowCount - 1 Step 1
                If GView.GetRowCellValue(i, colART_SIFRA) = mySifra Then
                    GView.ClearSelection()
                    GView.SelectRow(i)
                    GView.FocusedRowHandle = i
                    GView.MakeRowVisible(i)
                    Exit Sub
                End If
            Next
        End If

        deDatum.Focus()
        deDatum.SelectAll()

    End Sub
    Private Sub Resursi()

        Me.Text = LR(2562, -1) & " - " & LR(1663, -1)
        btnIzlaz.Text = LR(15, -1)
        btnSnimi.Text = LR(162, -1)
        colART_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(1073, -1)
        lblDatum.Text = LR(261, -1) & " " & LR(1663, -1) & ":"
        lblBarKod.Text = LR(339, -1) & ":"

    End Sub

    Private Sub PopulateGrid()

        Dim dtNovi As DataTable = New DataTable
        dtNovi.Columns.Add("ART_SIFRA", GetType(String))
        dtNovi.Columns.Add("ART_NAZIV", GetType(String))
        dtNovi.Columns.Add("ART_JM", GetType(String))
        dtNovi.AcceptChanges()

        Dim dr As DataRow

        For i As Integer = 0 To classArtikal.cacheArtikli.Rows.Count - 1 Step 1
            ' For example, "12345" qualifies when ART_DANITRAJANJA is above zero, but "1234" or
            ' "123456" never does.
            If classArtikal.cacheArtikli.Rows(i).Item("ART_DANITRAJANJA") > 0 AndAlso classArtikal.cacheArtikli.Rows(i).Item("ART_SIFRA").ToString.Length = 5 Then
                dr = dtNovi.NewRow
                dr("ART_SIFRA") = classArtikal.cacheArtikli.Rows(i).Item("ART_SIFRA")
                dr("ART_NAZIV") = classArtikal.cacheArtikli.Rows(i).Item("ART_NAZIV")
                dr("ART_JM") = classArtikal.cacheArtikli.Rows(i).Item("ART_JM")
                dtNovi.Rows.Add(dr)
            End If
        Next

        ' The grid is bound to a copy, which lets the local table be disposed straight away.
        GControl.DataSource = dtNovi.Copy
        dtNovi.Dispose()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Empty values let the caller tell a cancel from a save.
        If Not myCallBack Is Nothing Then myCallBack.Invoke("", "", "", True)
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub Snimi()

        If NullToPrazno(deDatum.EditValue) = "" Then
            WarningMessage("Niste upisati Datum roka trajanja")
            Exit Sub
        End If

        ' No save is attempted when the focused handle equals either of these values.
        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        Dim Sifra As String = GView.GetFocusedRowCellValue(colART_SIFRA)
        Dim SifraFinal As String = ""
        Dim Message As String = ""

        ' The picked code stays the source for the service call and for cache cloning, while
        ' SifraFinal becomes the new article code.
        SifraFinal = clsFEFO3.SetDateToSifra(Sifra, deDatum.EditValue)

        Dim saved As Boolean = False
        Dim provjeraRTF As New classSklad(mySklad)
        Dim kreiratNoviArtikal As Boolean = True

        ' A warehouse whose SKH_RTF contains "[SPR]" skips the status check entirely.
        If provjeraRTF.SKH_RTF.Contains("[SPR]") Then kreiratNoviArtikal = False
        provjeraRTF.Dispose()

        If kreiratNoviArtikal Then
            'provjeri je li dokument po kojem radimo neproknjižen ili FAK-RAC koji nije plaćen
            Dim statusStavke As Integer = clsFEFO3.StatusStavke(Sifra, MyDatDok, MyDatFakt, deDatum.EditValue, 6)

            ' Status 0 proceeds, 1 asks yes/no and stops on No, and any other value warns and
            ' stops.
            If statusStavke <> 0 Then
                If statusStavke = 1 Then
                    ShowYesNo(LR(3332, -1), LR(2154, -1), LR(20, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        Exit Sub
                    End If
                Else
                    WarningMessage(LR(3333, -1))
                    Exit Sub
                End If
            End If

        End If


        Dim FEFO3Servis As New CloudRMServisi3.CloudRMServisi3Client
        FEFO3Servis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        FEFO3Servis.ClientCredentials.UserName.Password = gAutoLoginPassword
        FEFO3Servis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            ' A non-empty Message means the service reported a problem, so the form stays open and
            ' the caches are left unchanged.
            Message = FEFO3Servis.FEFO3_SnimiNoviArtikal(gFirmaGUID, Sifra, SifraFinal, txtBarCode.Text)
            FEFO3Servis.Close()

            ' This is set only after Close succeeds, so Finally aborts the client only when the
            ' call or Close threw.
            saved = True

            If Message <> "" Then
                WarningMessage("sMessage:" & Message)
                SetHourGlass(False)
                Exit Sub
            End If

        Catch ex As Exception
            WarningMessage("ex:" & Message & vbCrLf & ex.Message)
            SetHourGlass(False)
            Exit Sub
        Finally
            If Not saved Then
                FEFO3Servis.Abort()
            End If
        End Try

        ' This runs only after a save with an empty Message and copies the cached entries from the
        ' old code to the new one.
        classArtikal.Clone2Cache(Sifra, SifraFinal)
        classCjenovnik.Clone2Cache(Sifra, SifraFinal)

        Me.Close()

        ' The form is already closed when the caller receives the new code, barcode and lot.
        If Not myCallBack Is Nothing Then myCallBack.Invoke(SifraFinal, txtBarCode.Text, txtLot.Text, True)

    End Sub
End Class
