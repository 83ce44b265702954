' Loads one stay record from the CloudHotel service into this form and fetches related values: the
' next document number, the extra-services text and the account balance. Each method builds its
' own CloudHotelClient with the auto-login credentials and the endpoint from Get_BL_Service_URI.
' It makes one call and closes the client, and the Finally block aborts the client if that close
' never ran. Errors come back in a trailing string argument. If that string is not empty, the
' method shows it as a warning and returns early with an empty or zero result. GetSaldo reads
' gboFirma and gboGost, so LoadFields must set both before it asks for the balance.
Imports LineWin
Imports DevExpress.XtraEditors

Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Fills every control from the first table returned for MyID. Each row overwrites the same
    ''' controls, so with several rows the last one wins. If any assignment in a row throws, the
    ''' rest of that row is skipped and shown in a MsgBox, and the loop goes on.
    ''' </summary>
    Private Sub LoadFields()
        Dim ds As New DataSet
        Dim p1 As String = ""
        Dim i As Integer = 0

        ' A new client is created for each call, never shared between methods, so one failed
        ' channel cannot affect the others.
        Dim wb As New CloudHotel.CloudHotelClient

        wb.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wb.ClientCredentials.UserName.Password = gAutoLoginPassword
        wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' The trailing p1 receives the service's error text; an empty string means the DataSet
            ' is usable.
            ds = wb.Posjete_LoadFields(gFirmaGUID, MyID, "", p1)
            wb.Close()

            ' A reported error leaves the controls untouched, because the Sub exits before the row
            ' loop.
            If p1 <> "" Then
                WarningMessage(p1)
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("PosjeteSingleWin-LoadFields", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' Close is only reached on the success path, so after an exception the channel is
            ' still open and is aborted here instead.
            If wb.State <> System.ServiceModel.CommunicationState.Closed Then wb.Abort()
        End Try

        ' With zero rows no control is changed, but the Walk In check after the loop still runs.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Try

                ' The extra-services text comes from MyID, not from the row, so every iteration
                ' makes the same service call.
                txtExtraUsluge.Text = RefreshExtra(MyID)

                seBroj.EditValue = ds.Tables(0).Rows(i).Item("POSS_ID")
                ' Each timestamp is split into a date editor and a time editor. CDate throws on a
                ' null value, so a missing POSS_DATUM, ODREZ or DOREZ ends this row's assignments.
                deDatum.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_DATUM")), DateFormat.ShortDate)
                teDatum.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_DATUM")), DateFormat.ShortTime)
                deOdRez.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_ODREZ")), DateFormat.ShortDate)
                teOdRez.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_ODREZ")), DateFormat.ShortTime)
                deDoRez.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_DOREZ")), DateFormat.ShortDate)
                teDoRez.EditValue = FMDT(CDate(ds.Tables(0).Rows(i).Item("POSS_DOREZ")), DateFormat.ShortTime)

                seKol.EditValue = CInt(ds.Tables(0).Rows(i).Item("POSS_KOL"))
                txtNapomenaRez.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_NAPOMENAREZ"))

                cboTip.EditValue = ds.Tables(0).Rows(i).Item("POSS_SOB_TIP")
                cboKat.EditValue = ds.Tables(0).Rows(i).Item("POSS_SOB_KAT")
                gboUsluga.EditValue = ds.Tables(0).Rows(i).Item("POSS_ARTIKAL")

                gboGost.EditValue = ds.Tables(0).Rows(i).Item("POSS_OSOBAID")
                ' Price and discounted price use gZ decimals and the discount uses one more.
                ' NullToNula turns a missing value into 0 before formatting.
                ceCijena.EditValue = FMDec(NullToNula(ds.Tables(0).Rows(i).Item("POSS_CIJENA")), gZ)
                cePopustPos.EditValue = FMDec(NullToNula(ds.Tables(0).Rows(i).Item("POSS_POPUST")), gZ + 1)
                ceCijenaPopust.EditValue = FMDec(NullToNula(ds.Tables(0).Rows(i).Item("POSS_CIJENAPOPUST")), gZ)

                ' CInt on a null value throws, so POSS_POCINJE, STATUS, VRSTADOK and
                ' AGENCIJADUGPOT must be present for the row to load completely.
                cboPocinjeSa.EditValue = CInt(ds.Tables(0).Rows(i).Item("POSS_POCINJE"))
                gboSoba.EditValue = ds.Tables(0).Rows(i).Item("POSS_SOB_ID")

                ' The board dates are optional. An empty value clears both editors instead of
                ' failing in CDate.
                If NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_ODBOR")) = "" Then
                    deOdBor.EditValue = Nothing
                    teOdBor.EditValue = Nothing
                Else
                    deOdBor.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_ODBOR")), DateFormat.ShortDate)
                    teOdBor.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_ODBOR")), DateFormat.ShortTime)
                End If

                If NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_DOBOR")) = "" Then
                    deDoBor.EditValue = Nothing
                    teDoBor.EditValue = Nothing
                Else
                    deDoBor.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_DOBOR")), DateFormat.ShortDate)
                    teDoBor.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_DOBOR")), DateFormat.ShortTime)
                End If

                cboStatus.EditValue = CInt(ds.Tables(0).Rows(i).Item("POSS_STATUS"))
                cboVrstaDokumenta.EditValue = CInt(ds.Tables(0).Rows(i).Item("POSS_VRSTADOK"))

                txtBrojDokumenta.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_BROJDOK"))
                cePomocniKrevet.EditValue = ds.Tables(0).Rows(i).Item("POSS_POM")
                seDjete.EditValue = ds.Tables(0).Rows(i).Item("POSS_DJETE")

                gboDogadjaj.EditValue = ds.Tables(0).Rows(i).Item("POSS_GRUPAID")
                gboFirma.EditValue = ds.Tables(0).Rows(i).Item("POSS_FIRMAID")
                ' This runs after gboFirma and gboGost are set from this row, so the balance
                ' belongs to the loaded stay.
                txtInfo.Text = FormatNumber(GetSaldo(), 2)
                gboAgencija.EditValue = ds.Tables(0).Rows(i).Item("POSS_AGENCIJAID")
                txtRefNo.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_REFNO"))
                cboDugujePotrazuje.EditValue = CInt(ds.Tables(0).Rows(i).Item("POSS_AGENCIJADUGPOT"))

                ceConfirmation.EditValue = ds.Tables(0).Rows(i).Item("POSS_REZCONF")
                ceCheckOut.EditValue = ds.Tables(0).Rows(i).Item("POSS_CHECKOUT")
                ceCheckIn.EditValue = ds.Tables(0).Rows(i).Item("POSS_CHECKIN")

                txtOsobaIme.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_OSOBAIME"))
                txtAdresa.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_ADRESA"))

                cboDrzava.EditValue = ds.Tables(0).Rows(i).Item("POSS_DRZAVAID")
                ' Status 9 marks the stay as canceled. If the comparison itself fails, for example
                ' on a null value, the box is left unchecked.
                Try
                    If ds.Tables(0).Rows(i).Item("POSS_STATUSSTAVKE") = 9 Then
                        ceCanceled.Checked = True
                    Else
                        ceCanceled.EditValue = False
                    End If
                Catch ex As Exception
                    ceCanceled.EditValue = False
                End Try

                If NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_DATUMDOK")) = "" Then
                    deDatumDokumenta.EditValue = Nothing
                Else
                    deDatumDokumenta.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_DATUMDOK")), DateFormat.ShortDate)
                End If

                ' A failure here is swallowed, so cboSpol keeps its previous value.
                Try
                    cboSpol.EditValue = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_SPOL"))
                Catch ex As Exception

                End Try

                If NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_DATROD")) = "" Then
                    deDatRod.EditValue = Nothing
                Else
                    deDatRod.EditValue = FormatDateTime(CDate(ds.Tables(0).Rows(i).Item("POSS_DATROD")), DateFormat.ShortDate)
                End If

                txtMjestoRod.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_MJESTOROD"))

                ' A null value gives 0. When the status is 1, the parent id is replaced by MyID,
                ' so the record counts as its own parent.
                myOtacID = Convert.ToInt32(NullToNula(ds.Tables(0).Rows(i).Item("POSS_OTACID")))

                If NullToNula(ds.Tables(0).Rows(i).Item("POSS_STATUS")) = 1 Then
                    myOtacID = MyID
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Next
        ds.Dispose()

        ' Runs once after the loop, on the remark text left by the last row loaded.
        If txtNapomenaRez.Text = "Walk In" Then
            GCRez.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the service's current number plus one, as a string. For example, "41" gives "42",
    ''' while an empty or non-numeric reply gives "1". A service error returns "", which a caller
    ''' can tell apart from a real number.
    ''' </summary>
    Private Function GetNextBroj() As String
        Dim DrURef As String = ""
        Dim i As Integer = 0
        Dim p1 As String = ""

        Dim wb As New CloudHotel.CloudHotelClient

        wb.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wb.ClientCredentials.UserName.Password = gAutoLoginPassword
        wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            DrURef = wb.Posjete_getNextBroj(gFirmaGUID, gHotel_ObjekatID, p1)
            wb.Close()

            If p1 <> "" Then
                WarningMessage(p1)
                Return ""
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("PosjeteSingleWin-GetNextBroj", ex.ToString)
            Return ""
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Return ""
        Finally
            If wb.State <> System.ServiceModel.CommunicationState.Closed Then wb.Abort()
        End Try

        ' An empty reply means no previous number exists, so numbering starts from zero.
        If DrURef = "" Then
            i = 0
        Else
            Try
                i = CInt(DrURef)
            Catch ex As Exception
                i = 0
            End Try
        End If

        ' The integer sum is implicitly converted to String on assignment.
        DrURef = i + 1

        Return DrURef
    End Function

    ''' <summary>
    ''' Returns the extra-services text for the open stay, or "" when the service reports an error
    ''' or the call fails.
    ''' </summary>
    Private Function RefreshExtra(ByVal POSS_ID As Integer) As String
        Dim p1 As String = ""
        Dim p2 As String = ""

        Dim wb As New CloudHotel.CloudHotelClient

        wb.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wb.ClientCredentials.UserName.Password = gAutoLoginPassword
        wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            p1 = wb.Posjete_GetExtraUsluge(gFirmaGUID, MyID, p2)
            wb.Close()

            If p2 <> "" Then
                WarningMessage(p2)
                Return ""
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("PosjeteSingleWin-RefreshExtra", ex.ToString)
            Return ""
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Return ""
        Finally
            If wb.State <> System.ServiceModel.CommunicationState.Closed Then wb.Abort()
        End Try

        Return p1
    End Function

    ''' <summary>
    ''' Picks whose balance to fetch. The company is used if its lookup shows text, otherwise the
    ''' guest. With neither selected, txtInfo shows 0.00 and the function returns the Decimal
    ''' default of 0 without calling the service.
    ''' </summary>
    Private Function GetSaldo() As Decimal
        Dim p1 As String = ""
        Dim p2 As Decimal = 0
        Dim p3 As String = ""

        If gboFirma.Text <> "" Then
            p3 = CStr(gboFirma.EditValue)
        ElseIf gboGost.Text <> "" Then
            p3 = CStr(gboGost.EditValue)
        Else
            p3 = ""
            txtInfo.Text = FormatNumber(0, 2)
            Exit Function
        End If

        Dim wb As New CloudHotel.CloudHotelClient

        wb.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wb.ClientCredentials.UserName.Password = gAutoLoginPassword
        wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))


        Try
            ' p3 is the selected party's id converted to a string, and p1 receives any error text.
            p2 = wb.Posjete_getSaldo(gFirmaGUID, p3, p1)
            wb.Close()

            If p1 <> "" Then
                WarningMessage(p1)
                ' Any failure returns 0, so the caller shows 0.00 and a failed call looks the same
                ' as a zero balance.
                Return 0
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("PosjeteSingleWin-GetSaldo", ex.ToString)
            Return 0
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Return 0
        Finally
            If wb.State <> System.ServiceModel.CommunicationState.Closed Then wb.Abort()
        End Try

        Return p2
    End Function

    ''' <summary>
    ''' Recomputes the balance from the current company or guest selection, which may differ from
    ''' the loaded stay once the user changes either lookup.
    ''' </summary>
    Private Sub btnSaldo_Click(sender As Object, e As EventArgs) Handles btnSaldo.Click
        txtInfo.Text = FormatNumber(GetSaldo(), 2)
    End Sub


End Class
