' Shows the rows that the CloudAlati service's ROK_DnevnaKontrola call returns for the current
' firm, language and the date in deDatum, and marks each row's status by comparing its expiry date
' with its document date. PopulateGRID runs on load and again whenever the date editor loses focus
' after loading. The myLoading flag stops focus changes during setup from starting a second fetch.
' Izmjeni opens a KnjigaRokovaSingle editor for the focused row and gives it RokCallBack, which
' writes the returned expiry back into the matching grid row.
Imports LineWin
Public Class DnevnaKontrolaRokova
    ''' <summary>
    ''' Stays True until Load finishes, so deDatum_LostFocus ignores focus changes while the form is
    ''' being set up.
    ''' </summary>
    Private myLoading As Boolean = True

    Private Sub DnevnaKontrolaRokova_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        Call Resursi()

        ' Must come before PopulateGRID, which sends this date to the service.
        deDatum.EditValue = Now

        Call PopulateGRID()
        myLoading = False
    End Sub
    Private Sub Resursi()
        Me.Text = "Dnevna Kontrola Rokova"

        cmdModify.Text = LR(158, 0)
        btnIzlaz.Text = LR(56, 1)
        btnPrint.Text = LR(160, 0)

        colRMZ_SKLADISTE.Caption = LR(1040, -1)
        colVD.Caption = LR(938, -1)
        colRMZ_DOK.Caption = LR(451, -1)
        colRMZ_DATDOK.Caption = LR(445, -1)
        colPARTNER.Caption = LR(452, -1)
        colRMS_ULAZ.Caption = LR(209, -1)
        colRMS_IZLAZ.Caption = LR(56, -1)
        colRMS_ROK.Caption = LR(1663, -1)


    End Sub
    Private Sub PopulateGRID()
        Dim dt = New DataTable
        ' Credentials and endpoint are set before any call; the endpoint address comes from
        ' Get_BL_Service_URI for the CloudAlati service.
        Dim svc As New CloudAlati.CloudAlatiClient
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))


        Try
            dt = svc.ROK_DnevnaKontrola(gFirmaGUID, CDate(deDatum.EditValue), gLanguage).Tables(0)

            svc.Close()
        Catch ex As Exception
            ' A faulted channel is aborted rather than closed, and the method returns early, so
            ' the grid keeps whatever it showed before.
            svc.Abort()
            GlobalServiceMessage("DnevnaKontrolaROkova-PopulateGRID", ex.ToString)
            Exit Sub
        End Try

        GCFAZ.DataSource = dt
        dt.Dispose()

        ' A blank or unparsable expiry, or one earlier than the document date, gives "X";
        ' otherwise "OK". Example: a document dated 10 March with expiry 9 March gives X, while an
        ' expiry of 10 March gives OK because the comparison is strict.
        For i = 0 To GVFAZ.RowCount - 1
            Dim datum_dokumenta As Date = CDate(GVFAZ.GetRowCellValue(i, colRMZ_DATDOK))

            Dim datum_rokovnika As Date
            If NullToPrazno(GVFAZ.GetRowCellValue(i, colRMS_ROK)).Trim = "" Then
                ' Nothing for a Date is the default DateTime, so the test below also treats a
                ' stored value equal to that default as missing.
                datum_rokovnika = Nothing
            Else

                Try
                    datum_rokovnika = CDate(GVFAZ.GetRowCellValue(i, colRMS_ROK))
                Catch ex As Exception
                    datum_rokovnika = Nothing
                End Try
            End If

            If datum_rokovnika = Nothing Then
                GVFAZ.SetRowCellValue(i, colSTATUS, "X")
            ElseIf datum_rokovnika < datum_dokumenta Then
                GVFAZ.SetRowCellValue(i, colSTATUS, "X")
            Else
                GVFAZ.SetRowCellValue(i, colSTATUS, "OK")
            End If
        Next

    End Sub

    Private Sub deDatum_LostFocus(sender As Object, e As EventArgs) Handles deDatum.LostFocus
        If Not myLoading Then Call PopulateGRID()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
    End Sub

    Private Sub cmdModify_Click(sender As Object, e As EventArgs) Handles cmdModify.Click
        Call Izmjeni()
    End Sub
    Private Sub Izmjeni()
        Dim ST_ID = 0
        Dim ST_RMS_ROK As String = ""
        Try
            ' A missing or non-numeric id falls back to 0, and only ids above 0 open the editor.
            ST_ID = CInt(GVFAZ.GetFocusedRowCellValue(colRMS_ID))
        Catch ex As Exception
            ST_ID = 0
        End Try

        If ST_ID > 0 Then

            Dim Ptip As String = ""


            Dim myNewRok = New KnjigaRokovaSingle
            myNewRok.myID = ST_ID
            myNewRok.myZagID = CInt(GVFAZ.GetFocusedRowCellValue(colRMZ_ID))
            myNewRok.myVD = CShort(GVFAZ.GetFocusedRowCellValue(colRMZ_VD))
            myNewRok.mySifra = CStr(GVFAZ.GetFocusedRowCellValue(colRMS_SIFRA))
            myNewRok.mySerBr = ""
            myNewRok.mySklad = CShort(GVFAZ.GetFocusedRowCellValue(colRMZ_SKLADISTE))
            myNewRok.myDok = CStr(GVFAZ.GetFocusedRowCellValue(colRMZ_DOK))
            myNewRok.myDatDok = CDate(GVFAZ.GetFocusedRowCellValue(colRMZ_DATDOK))
            myNewRok.MyUlaz = CDec(GVFAZ.GetFocusedRowCellValue(colRMS_ULAZ))
            myNewRok.MyIzlaz = CDec(GVFAZ.GetFocusedRowCellValue(colRMS_IZLAZ))
            ST_RMS_ROK = NullToPrazno(GVFAZ.GetFocusedRowCellValue(colRMS_ROK))
            ' Only a string that IsDate accepts is passed on; anything else becomes empty, so the
            ' editor starts without an expiry.
            If ST_RMS_ROK = "" Then
                myNewRok.MyROK = ""
            Else
                If IsDate(ST_RMS_ROK) Then
                    myNewRok.MyROK = ST_RMS_ROK
                Else
                    myNewRok.MyROK = ""
                End If
            End If
            myNewRok.myTip = Ptip
            ' The editor reports back through RokCallBack with the row id and the new expiry;
            ' Owner ties its window to this form.
            myNewRok.SetRokCallBack = AddressOf Me.RokCallBack
            myNewRok.Owner = Me
            myNewRok.Show()

        End If

    End Sub

    Private Sub RokCallBack(ByVal STAID As Integer, ByVal ROK As String)

        Try
            ' The new expiry goes to the row whose id matches STAID. Any failure leaves
            ' the grid unchanged.
            For i = 0 To GVFAZ.RowCount - 1
                Dim rowId = GVFAZ.GetRowCellValue(i, colRMS_ID)
                If IsNumeric(rowId) AndAlso CInt(rowId) = STAID Then
                    GVFAZ.SetRowCellValue(i, colRMS_ROK, ROK)
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

End Class
