''' <summary>
''' Dialog for creating or editing a single header record with a number, a date and a note, saved
''' through the CloudSifrarnici service. The caller sets the Friend fields before showing the form,
''' and the Load handler fills the inputs either with the service's next number or with those passed
''' values. Saving requires a number, rejects it when the duplicate check returns anything but zero,
''' and then calls SS_INV_SaveZag. If that save succeeds and a callback is set, the form closes and
''' the callback gets the returned ID. Each service call builds a new client with the global
''' credentials and endpoint, closes it on success and aborts it on failure.
''' </summary>
Public Class SSInventuraZag

    ''' <summary>
    ''' True makes Load request the next number and today's date; False shows myDok, myDatDok and
    ''' MyNapomena instead.
    ''' </summary>
    Friend myNew As Boolean = False
    ''' <summary>
    ''' Passed unchanged to the duplicate check and to SS_INV_SaveZag; it stays -1 unless the caller
    ''' sets it.
    ''' </summary>
    Friend myZagID As Integer = -1
    Friend myDok As String = ""
    Friend myDatDok As Date = Nothing
    Friend MyNapomena As String = ""
    ''' <summary>
    ''' Runs only after a successful save and receives myNew, the ID returned by the service, and
    ''' the number, date and note as entered.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegate5 = Nothing

    Private Sub SSInventuraZag_Load(sender As Object, e As EventArgs) _
    Handles MyBase.Load

        Resursi()

        If (myNew = True) Then
            ' If the service call fails, this is an empty string, so Snimi's required-number check
            ' blocks saving until the user types a number.
            txtBroj.Text = Inv_DajMiSljedeciBrojDokumenta(Year(Now()))
            deDatum.EditValue = FMDT(Now(), vbShortDate)
            txtNapomena.Text = ""
        Else
            txtBroj.Text = myDok
            deDatum.EditValue = myDatDok
            txtNapomena.Text = MyNapomena
        End If

        ' Selecting the prefilled number lets the user type over it at once.
        txtBroj.Focus()
        txtBroj.SelectAll()

    End Sub

    Private Function Inv_DajMiSljedeciBrojDokumenta(Godina As Integer) As String

        Dim S_DajMiSljedeciBrojDokumenta As String = ""
        Dim CSS As New CloudSifrarnici.CloudSifrarniciClient()

        CSS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CSS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CSS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try

            S_DajMiSljedeciBrojDokumenta = CSS.SS_INV_DajMiSljedeciBrojDokumenta(gFirmaGUID, Godina)
            CSS.Close()

        Catch ex As Exception
            ' A failed call can leave the channel faulted, and Close would then throw, so the
            ' client is aborted instead.
            CSS.Abort()
            Return ""

        End Try

        Return S_DajMiSljedeciBrojDokumenta

    End Function

    Private Sub Resursi()

        Text = LR(102, -1) + " - " + LR(1354, -1)
        btnSnimi.Text = LR(162, -1)
        btnIzlaz.Text = LR(15, -1)
        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblNapomena.Text = LR(290, -1)

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) _
    Handles btnIzlaz.Click

        Close()

    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) _
    Handles btnSnimi.Click

        Snimi()

    End Sub

    Private Sub Snimi()

        ' An empty date is filled first so that the Year() calls and the save below always get a
        ' date.
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now(), vbShortDate)

        '---------------------- Provjera validnosti unesenih vrijednosti --------------------------
        Dim S As String = ""
        ' Only txtBroj is validated, so whenever S is non-empty, o has been set and o.Focus() is
        ' safe.
        Dim o As Control = Nothing

        If txtBroj.Text = "" Then
            S = LR(176, -1) + vbNewLine
            S = S + " - " + lblBroj.Text + vbNewLine
            o = txtBroj
        End If

        If S <> "" Then
            MessageBox.Show(S + vbNewLine + LR(352, -1), LR(20, -1), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            o.Focus()
            Exit Sub
        End If

        '---------------------- Provjera Dokumenta -----------------------
        Dim iRes As Integer = 0
        Dim sMessage As String = ""

        iRes = Inv_DaLiInventuraSaOvimBrojemVecPostoji(myZagID, txtBroj.Text, Year(deDatum.EditValue), sMessage)
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If

        If iRes <> 0 Then
            MessageBox.Show(LR(1577, -1), LR(20, -1), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim CSS As New CloudSifrarnici.CloudSifrarniciClient()
        Dim bOK As Boolean = False
        Dim L_ID As Integer = 0

        Try

            CSS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CSS.ClientCredentials.UserName.Password = gAutoLoginPassword
            CSS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
            ' Cleared so that only a message returned by the save call stops the flow.
            sMessage = ""

            L_ID = CSS.SS_INV_SaveZag(gFirmaGUID, myZagID, txtBroj.Text, deDatum.EditValue, txtNapomena.Text, sMessage)

            If sMessage <> "" Then
                WarningMessage(sMessage)
                ' Exit Sub inside Try still runs Finally, where bOK is False and the client is
                ' aborted.
                Exit Sub
            End If

            CSS.Close()

            bOK = True

        Catch ex As Exception
            WarningMessage("Local:" + ex.ToString)
            Exit Sub

        Finally
            If bOK = False Then
                CSS.Abort()
            End If

        End Try

        ' Without a callback the form stays open even after a successful save.
        If Not myCallBack Is Nothing Then
            If bOK = True Then
                Me.Close()
                myCallBack(myNew, L_ID, txtBroj.Text, deDatum.EditValue, txtNapomena.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shared so it can be called without a form instance; it returns the service's result, or -1
    ''' after showing the exception.
    ''' </summary>
    Friend Shared Function Inv_DaLiInventuraSaOvimBrojemVecPostoji(ZagID As Integer,
                                                                   Dok As String,
                                                                   Godina As Integer,
                                                                   ByRef sMessage As String) As Integer

        Dim S_DaLiInventuraSaOvimBrojemVecPostoji As Integer
        Dim CSS As New CloudSifrarnici.CloudSifrarniciClient()

        CSS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CSS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CSS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try

            S_DaLiInventuraSaOvimBrojemVecPostoji = CSS.SS_INV_DaLiInventuraSaOvimBrojemVecPostoji(gFirmaGUID, ZagID, Dok, Godina, sMessage)

            CSS.Close()

        Catch ex As Exception
            CSS.Abort()
            WarningMessage(ex.ToString)
            Return -1

        End Try

        Return S_DaLiInventuraSaOvimBrojemVecPostoji

    End Function

End Class
