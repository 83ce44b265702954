' Builds a DevExpress tax specification report in one of three layouts chosen by ReportName
' ("DL1", "DL2" or "DL3"). Unless the caller passes a ready table, the constructor fetches the
' data from the SolreRel service first. It then fills the ID-number and period header fields and,
' for DL2 and DL3, relabels and resizes columns. Last, it binds the table to PlateDataSet1 and
' sets the footer through FixedResursi. A service error is shown to the user and also replaces the
' report title.
Imports DevExpress.XtraReports.UI
Imports LineWin.SolreRel
Imports LineWin.modConstants
Public Class PLSpecifikacijaRSReport
    Sub New(ByVal ReportName As String, ByVal PLZID As Integer, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal ENTITET As Short, ByVal Niz As String, Optional ByVal DT2 As DataTable = Nothing)
        InitializeComponent()
        ' Stays empty unless the service reports an error or an exception is caught; at the end, a
        ' non-empty value overwrites txtTitle.
        Dim GreskaString As String = String.Empty
        ' A non-null DT2 skips the service call entirely and goes straight to layout and binding.
        If DT2 Is Nothing Then
            Dim DS2 As New DataSet("PlateDataSet1")
            Dim PlateService As New SolreRelClient()
            PlateService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            PlateService.ClientCredentials.UserName.Password = gAutoLoginPassword
            PlateService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
            Dim EncryptedNiz As String = ""
            Dim EncryptionDAT As String = ""
            ' Niz is encrypted only when non-empty. The EncryptionDAT value left after
            ' EncryptString is prefixed to the ciphertext, so the service gets both in one string.
            ' With an empty Niz, DL2/DL3 send an empty string.
            If NullToPrazno(Niz) <> "" Then
                EncryptedNiz = EncryptString(Niz, EncryptionDAT)
                EncryptedNiz = EncryptionDAT & EncryptedNiz
            End If
            Try
                ' An unmatched ReportName leaves DS2 as the empty DataSet, so Tables(0) below
                ' throws and the Catch records the message.
                Select Case ReportName
                    Case "DL1"
                        DS2 = PlateService.SpecifikacijaRS_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, False, "", GreskaString)
                    Case "DL2"
                        DS2 = PlateService.UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(gFirmaGUID, EncryptedNiz, GreskaString)
                    Case "DL3"
                        DS2 = PlateService.UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(gFirmaGUID, EncryptedNiz, GreskaString)
                End Select
                If Not String.IsNullOrWhiteSpace(GreskaString) Then
                    WarningMessage(GreskaString)
                Else
                    ' The first table is copied so it can be renamed and added to PlateDataSet1.
                    ' Every report type gets the same table name. On a service error DT2 stays
                    ' Nothing.
                    DT2 = DS2.Tables(0).Copy()
                    DT2.TableName = "RS_DL1"
                End If
                PlateService.Close()
            Catch ex As Exception
                GreskaString = ex.Message
                ' Abort rather than Close is used, since the call may have left the channel
                ' faulted.
                PlateService.Abort()
            End Try
        End If
        ' When ENTITET is nonzero, the ID is read from the first data row. An empty table or a
        ' Nothing DT2 throws, and the Catch falls back to the firm's own JIB.
        If ENTITET = 0 Then
            txtJIB.Text = Kockice(GetFirma.JIB)
        Else
            Try
                txtJIB.Text = Kockice(NullToPrazno(DT2.Rows(0).Item("OJ_JIB")))
            Catch ex As Exception
                txtJIB.Text = Kockice(GetFirma.JIB)
            End Try
        End If
        ' Each branch builds "from" as day+month (always "01" plus a two-digit month) and "to" as
        ' last day+month+year. For example, month 4 gives "0104" and "30" & "04" & year.
        If ReportName = "DL1" Then
            ' For DL1 the month arrives offset by 800: 803 becomes "3", then is padded to "03".
            ' The same subtraction feeds DaysInMonth, which throws if the result is outside 1–12.
            Dim MJ As String = MJESEC - 800
            Dim DD As String = "01"
            If MJ.Length = 1 Then MJ = "0" & MJ
            txtPeriodOD.Text = Kockice(DD & MJ)
            DD = DateTime.DaysInMonth(GODINA, MJESEC - 800)
            If DD.Length = 1 Then DD = "0" & DD
            txtPeriodDO.Text = Kockice(DD & MJ & GODINA.ToString)
        ElseIf ReportName = "DL2" Then
            txtDL.Text = "DL2 - Isplate po osnovu autorskih prava i prava srodnih autorskom pravu"
            txtVI.Text = "VI 2 - Isplate po osnovu autorskih prava i prava srodnih autorskom pravu"
            ' DL2 and DL3 use MJESEC directly, with no offset.
            Dim MJ As String = MJESEC
            Dim DD As String = "01"
            If MJ.Length = 1 Then MJ = "0" & MJ
            txtPeriodOD.Text = Kockice(DD & MJ)
            DD = DateTime.DaysInMonth(GODINA, MJESEC)
            If DD.Length = 1 Then DD = "0" & DD
            txtPeriodDO.Text = Kockice(DD & MJ & GODINA.ToString)

            ' Column number captions are shifted down by one, because the hours column is hidden
            ' below.
            txt5.Text = "4"
            txt6.Text = "5"
            txt7.Text = "6"
            txt8.Text = "7"
            txt9.Text = "8"
            txt10.Text = "9"

            XrLabel30.Text = "Dohodak od autorskih prava" & Chr(13) & Chr(10) & "4-(9+10)"
            XrLabel38.Text = "Iznos Poreza" & Chr(13) & Chr(10) & "(14x%)"
            XrLabel39.Text = "Prihod od autorskih prava" & Chr(13) & Chr(10) & "4-(9+13+15)"

            TXTTotal.Text = "Suma iznosi za DL 2"

            ' The hours header and fields are hidden. Each 38.54F widening below adds to the
            ' current width, so running it twice would double the shift.
            txt4.Visible = False
            txtSati.Visible = False
            FLDSati.Visible = False
            FLDSatiTotal.Visible = False

            txt3.SizeF = New System.Drawing.SizeF(txt3.SizeF.Width + 38.54F, txt3.SizeF.Height)
            txtJMBG.SizeF = New System.Drawing.SizeF(txtJMBG.SizeF.Width + 38.54F, txtJMBG.SizeF.Height)
            FLDJMBG.SizeF = New System.Drawing.SizeF(FLDJMBG.SizeF.Width + 38.54F, FLDJMBG.SizeF.Height)
            FLDOPCINA.SizeF = New System.Drawing.SizeF(FLDOPCINA.SizeF.Width + 38.54F, FLDOPCINA.SizeF.Height)
            TXTTotal.SizeF = New System.Drawing.SizeF(TXTTotal.SizeF.Width + 38.54F, TXTTotal.SizeF.Height)
        ElseIf ReportName = "DL3" Then
            txtDL.Text = "DL3 - Lična primanja koja nisu iz radnog odnosa"
            txtVI.Text = "VI 3 - Isplate ličnog primanja koja nisu iz radnog odnosa, na koja se plaća porez na dohodak i doprinosi"

            Dim MJ As String = MJESEC
            Dim DD As String = "01"
            If MJ.Length = 1 Then MJ = "0" & MJ
            txtPeriodOD.Text = Kockice(DD & MJ)
            DD = DateTime.DaysInMonth(GODINA, MJESEC)
            If DD.Length = 1 Then DD = "0" & DD
            txtPeriodDO.Text = Kockice(DD & MJ & GODINA.ToString)

            txt5.Text = "4"
            txt6.Text = "5"
            txt7.Text = "6"
            txt8.Text = "7"
            txt9.Text = "8"
            txt10.Text = "9"
            txt11.Text = "10"
            txt12.Text = "11"
            txt13.Text = "12"
            txt14.Text = "13"
            txt15.Text = "14"
            txt16.Text = "15"

            XrLabel17.Text = "Ukupni mjesečni prihod"
            XrLabel30.Text = "Dohodak" & Chr(13) & Chr(10) & "(4-9)"
            XrLabel34.Text = "Iznos poreza za povrat fizičkom licu" & Chr(13) & Chr(10) & "(11x%)"
            XrLabel36.Text = "Osnovica za obračun poreza" & Chr(13) & Chr(10) & "(10-11)"
            XrLabel38.Text = "Iznos Poreza" & Chr(13) & Chr(10) & "(13x%)"
            XrLabel39.Text = "Neto primanje" & Chr(13) & Chr(10) & "10-(12+14)"

            TXTTotal.Text = "Suma iznosi za DL 3"

            txt4.Visible = False
            txtSati.Visible = False
            FLDSati.Visible = False
            FLDSatiTotal.Visible = False
            txt3.SizeF = New System.Drawing.SizeF(txt3.SizeF.Width + 38.54F, txt3.SizeF.Height)
            txtJMBG.SizeF = New System.Drawing.SizeF(txtJMBG.SizeF.Width + 38.54F, txtJMBG.SizeF.Height)
            FLDJMBG.SizeF = New System.Drawing.SizeF(FLDJMBG.SizeF.Width + 38.54F, FLDJMBG.SizeF.Height)
            FLDOPCINA.SizeF = New System.Drawing.SizeF(FLDOPCINA.SizeF.Width + 38.54F, FLDOPCINA.SizeF.Height)
            TXTTotal.SizeF = New System.Drawing.SizeF(TXTTotal.SizeF.Width + 38.54F, TXTTotal.SizeF.Height)
        End If
        ' Existing tables are cleared before adding DT2. If no data was obtained, the dataset is
        ' left empty.
        PlateDataSet1.Tables.Clear()
        If DT2 IsNot Nothing Then PlateDataSet1.Tables.Add(DT2)
        ' Runs after binding, regardless of ReportName or errors.
        FixedResursi()
        If GreskaString <> "" Then txtTitle.Text = GreskaString
    End Sub
    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma().DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
