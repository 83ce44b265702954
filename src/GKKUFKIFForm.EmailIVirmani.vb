' Handles the grid's context actions: a printable comparison of the "Gl.Knjiga" and "Pom.Knjiga"
' totals for the focused row's order date, fetched from the CloudGK service; payment orders built
' from the selected rows; and emailing the focused row's document. Both email handlers store the
' recipient, attachment name, subject and body in form fields. The CC dialog's callback reads
' those fields later, so it depends on cm_EmailSaListom_Click having set them first. MyPosiljalac
' decides the payment direction: "KUF" versus any other value. The file also fills the city lookup
' and the period combo, and turns a chosen period into a date range.
Imports LineWin
Imports DevExpress.XtraEditors
Imports LineWin.WCFSupplychain_class
Imports LineWin.modPomocneFunkcije
Imports LineWin.modMain
Imports LineWin.modConstants
Imports LineWin.CloudGK

Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm





    Private Sub cm_usporediGK_Click(sender As Object, e As EventArgs) Handles cm_usporediGK.Click
        Dim MyDatumNaloga As Date = Nothing
        Dim TABELA As New DataSet
        Dim MySer_err As String = ""
        Dim VNN As String
        Dim i As Integer = 0
        Dim A As String = ""


        ' Reading the focused cell can fail when no row is focused or the cell is not a date. The
        ' catch turns that into Nothing, so the check below skips the whole report.
        Try
            MyDatumNaloga = GView.GetFocusedRowCellValue(colDATNALOG)
        Catch ex As Exception
            MyDatumNaloga = Nothing
        End Try


        ' A Date set to Nothing holds Date.MinValue, so this test passes only when a real order
        ' date was read.
        If MyDatumNaloga <> Nothing Then
            Dim CloudGKClient As New CloudGKClient()
            CloudGKClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudGKClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            ' The service is called with the auto-login user's credentials, at an address resolved
            ' by name at runtime rather than one fixed in configuration.
            CloudGKClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
            Try

                ' Any text left in MySer_err after the call is treated as a service error. It is
                ' shown to the user and stops the method before the report is built.
                TABELA = CloudGKClient.KUF_KIF_UsporediGK(gFirmaGUID, MyDatumNaloga, MyPosiljalac, MySer_err)
                CloudGKClient.Close()
                If MySer_err <> "" Then
                    GlobalServiceMessage(Me.GetType.Name + "-" + System.Reflection.MethodBase.GetCurrentMethod.Name, MySer_err)
                    Exit Sub
                End If
            Catch err As Exception
                ' Abort is used rather than Close because a faulted WCF channel cannot be closed
                ' gracefully, and Close could throw again inside the handler.
                CloudGKClient.Abort()
                GlobalServiceMessage(Me.GetType.Name + "-" + System.Reflection.MethodBase.GetCurrentMethod.Name, err.ToString)
                Exit Sub
            End Try

            ' Table 0 holds the summary rows. Each field is padded to a fixed width so the columns
            ' line up under the header when viewed in a monospaced font. The order key is
            ' left-aligned to 12 characters, and GK_OSN, KIF_OSN and RAZ are right-aligned to 15,
            ' 23 and 20. For example, VN "10" and NALOG "5" give "10-5" followed by 8 spaces.
            For i = 0 To TABELA.Tables(0).Rows.Count - 1
                A += (TABELA.Tables(0).Rows(i).Item("GKM_VN") & "-" & TABELA.Tables(0).Rows(i).Item("GKM_NALOG")).ToString.PadRight(12, " ") & FormatNumber(TABELA.Tables(0).Rows(i).Item("GK_OSN"), 2).ToString.PadLeft(15, " "c) & FormatNumber(TABELA.Tables(0).Rows(i).Item("KIF_OSN"), 2).ToString.PadLeft(23, " "c) & FormatNumber(TABELA.Tables(0).Rows(i).Item("RAZ"), 2).ToString.PadLeft(20, " "c) & vbNewLine
            Next
            VNN = ""
            VNN &= "Stanje prihoda na dan (datum naloga): " & FormatDateTime(MyDatumNaloga, DateFormat.ShortDate) & vbNewLine
            VNN &= "----------------------------------------------------------------------" & vbNewLine
            VNN &= "Nalog             Gl.Knjiga             Pom.Knjiga             Razlika" & vbNewLine
            VNN &= "----------------------------------------------------------------------" & vbNewLine
            VNN &= A & vbNewLine & vbNewLine

            ' The second section lists the detail lines from table 1. Its widths are 12, 6 and 8
            ' for order, account and document, and 15 and 15 for the two amounts, followed by the
            ' description.
            VNN &= "Nalog       Konto Dokument         Duguje      Potrazuje  Opis" & vbNewLine
            VNN &= "------------------------------------------------------------------------------" & vbNewLine
            ' A is reused for the detail lines, so it is cleared here; otherwise the summary lines
            ' would be repeated in the second section.
            A = ""
            For i = 0 To TABELA.Tables(1).Rows.Count - 1

                A &= TABELA.Tables(1).Rows(i).Item("NAL").ToString.PadRight(12, " ") _
                & TABELA.Tables(1).Rows(i).Item("GKM_KONTO").ToString.PadRight(6, " ") _
                & TABELA.Tables(1).Rows(i).Item("GKM_DOK").ToString.PadRight(8, " ") _
                & FormatNumber(TABELA.Tables(1).Rows(i).Item("GKM_DUGUJE"), 2).ToString.PadLeft(15, " "c) _
                & FormatNumber(TABELA.Tables(1).Rows(i).Item("GKM_POTRAZUJE"), 2).ToString.PadLeft(15, " "c) _
                & "  " & TABELA.Tables(1).Rows(i).Item("GKM_OPIS") & vbNewLine
            Next


            ' Both sections are handed to the viewer as a single text.
            MyNotePad(VNN & A)
        End If
    End Sub

    ''' <summary>
    ''' Builds one payment-order row per selected grid row. Each row is saved immediately and the
    ''' source journal row is marked, so a failure partway through leaves the earlier rows already
    ''' saved and marked.
    ''' </summary>
    Private Sub cm_virmani_Click(sender As Object, e As EventArgs) Handles cm_virmani.Click
        Dim i As Integer
        Dim dt As New DataTable("DT")
        Dim m As DataRow
        Dim p As classPartneri
        Dim Lid As String = ""

        dt.Columns.Add("VI_VIRMANID", GetType(Integer))
        dt.Columns.Add("VI_UPLATIO", GetType(String))
        dt.Columns.Add("VI_SVRHA", GetType(String))
        dt.Columns.Add("VI_PRIM", GetType(String))
        dt.Columns.Add("VI_MJESTO", GetType(String))
        dt.Columns.Add("VI_DATUM", GetType(DateTime))
        dt.Columns.Add("VI_RAC1", GetType(String))
        dt.Columns.Add("VI_RAC2", GetType(String))
        dt.Columns.Add("VI_KM", GetType(Decimal))
        dt.Columns.Add("VI_HITNO", GetType(String))
        dt.Columns.Add("VI_BPO", GetType(String))
        dt.Columns.Add("VI_VRSTAU", GetType(String))
        dt.Columns.Add("VI_VRSTAP", GetType(String))
        dt.Columns.Add("VI_OPCINA", GetType(String))
        dt.Columns.Add("VI_BUORG", GetType(String))
        dt.Columns.Add("VI_PNB", GetType(String))
        dt.Columns.Add("VI_OD", GetType(DateTime))
        dt.Columns.Add("VI_DO", GetType(DateTime))
        dt.Columns.Add("VI_TIPVIRMANA", GetType(String))
        dt.Columns.Add("VI_SELECT", GetType(Boolean))
        dt.Columns.Add("VI_TIP", GetType(String))

        For i = 0 To GView.RowCount - 1
            If GView.IsRowSelected(i) Then
                m = dt.NewRow
                ' For "KUF" the company pays the partner: RAC1 is the company's account, RAC2 is
                ' the partner's, and the type is 0. For any other sender the payer and recipient
                ' swap, the accounts swap, and the type is 3.
                If MyPosiljalac = "KUF" Then
                    Lid = NullToPrazno(GView.GetRowCellValue(i, colP_SIFRA))
                    p = New classPartneri(Lid)
                    m("VI_VIRMANID") = NewInt()
                    m("VI_UPLATIO") = GetFirma.FirmaIme & "," & GetFirma.Adresa & "," & GetFirma.Tel
                    m("VI_SVRHA") = "Uplata po  " & GView.GetRowCellValue(i, colDOK)
                    m("VI_PRIM") = p.Naziv & "," & p.Ulica & "," & p.GradIme
                    m("VI_MJESTO") = GetFirma.GradIme
                    ' The short-date string is converted back into the DateTime column, so the
                    ' stored date has no time part.
                    m("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)

                    m("VI_RAC1") = GetFirma.RacunPlate
                    m("VI_RAC2") = p.BankaRacun
                    ' FormatNumber gives a string rounded to 2 decimals, which the Decimal column
                    ' parses back on assignment.
                    m("VI_KM") = FormatNumber(GView.GetRowCellValue(i, colIZNOS), 2)
                    m("VI_HITNO") = String.Empty
                    m("VI_BPO") = String.Empty
                    m("VI_VRSTAU") = String.Empty
                    m("VI_VRSTAP") = String.Empty
                    m("VI_OPCINA") = String.Empty
                    m("VI_BUORG") = String.Empty
                    m("VI_PNB") = String.Empty
                    m("VI_OD") = DBNull.Value
                    m("VI_DO") = DBNull.Value
                    m("VI_TIPVIRMANA") = 0
                    m("VI_SELECT") = BooleanUBit(True)
                    m("VI_TIP") = LR(153, -1)
                    ' The partner object is disposed once its name, address and account have been
                    ' copied into the row.
                    p.Dispose()
                Else
                    Lid = NullToPrazno(GView.GetRowCellValue(i, colP_SIFRA))
                    p = New classPartneri(Lid)
                    m("VI_VIRMANID") = NewInt()
                    m("VI_UPLATIO") = p.Naziv & "," & p.Ulica & "," & p.GradIme
                    m("VI_SVRHA") = "Uplata po  " & GView.GetRowCellValue(i, colDOK)
                    m("VI_PRIM") = GetFirma.FirmaIme & "," & GetFirma.Adresa & "," & GetFirma.Tel
                    m("VI_MJESTO") = p.GradIme
                    m("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)

                    m("VI_RAC1") = p.BankaRacun
                    m("VI_RAC2") = GetFirma.RacunPlate
                    m("VI_KM") = FormatNumber(GView.GetRowCellValue(i, colIZNOS), 2)
                    m("VI_HITNO") = String.Empty
                    m("VI_BPO") = String.Empty
                    m("VI_VRSTAU") = String.Empty
                    m("VI_VRSTAP") = String.Empty
                    m("VI_OPCINA") = String.Empty
                    m("VI_BUORG") = String.Empty
                    m("VI_PNB") = String.Empty
                    m("VI_OD") = DBNull.Value
                    m("VI_DO") = DBNull.Value
                    m("VI_TIPVIRMANA") = 3
                    m("VI_SELECT") = BooleanUBit(True)
                    m("VI_TIP") = LR(152, -1)
                    p.Dispose()
                End If

                ' The row is saved before the journal entry is marked "V". The mark therefore
                ' follows the save, and a save that throws leaves this grid row unmarked.
                classVirmani.Snimi(True, m)
                classGKDnevni.Galrania_Update_Virman(CInt(GView.GetRowCellValue(i, colID)), "V")
            End If
        Next

        Me.Text = "Virmani Kreirani"

        ' The grid is reloaded so the rows just marked show their new state.
        PopulateGW()
    End Sub

    Private Sub cm_email_Click(sender As Object, e As EventArgs) Handles cm_email.Click

        ' Int32.MinValue is the grid's invalid row handle, and the auto-filter row holds no data.
        ' In either case there is no document to send.
        If GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        ' The partner's email is found by key in the cached partner table. A partner that is not
        ' found gives an empty address, which is rejected further down.
        Dim partnerRow As DataRow = classPartneri.cachePartneri.Rows.Find(GView.GetFocusedRowCellValue(colP_SIFRA))
        _partnerEmail = If(partnerRow Is Nothing, "", NullToPrazno(partnerRow.Item("P_EMAIL")))
        _DDC = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_DDC))
        ' Without a GKM_DDC value there is nothing to attach, so the user is warned before any
        ' other field is prepared.
        If _DDC = "" Then
            WarningMessage(LR(2980, -1))
            Exit Sub
        End If
        ' The attachment name is the document number with spaces changed to underscores, plus
        ' _DDC's extension taken from its last dot. For example, DOK "UF 12" and a _DDC ending in
        ' "abc.pdf" give "UF_12.pdf". With no dot in _DDC, no extension is added.
        _DocName = GView.GetFocusedRowCellValue(colDOK).ToString.Replace(" ", "_") & If(_DDC.LastIndexOf(".") >= 0, _DDC.Substring(_DDC.LastIndexOf(".")), "")
        _KufKif = NullToPrazno(GView.GetFocusedRowCellValue(colRBR))
        _Partner = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))

        _Subject = MyPosiljalac & " " & _DocName
        _Body = MyPosiljalac & ":" & _KufKif & "  " & "(" & _DocName & ")  " & "Partner:" & _Partner

        ' The address is checked only after the subject and body are built, so the fields stay
        ' filled even when the send is refused.
        If String.IsNullOrEmpty(_partnerEmail) Then
            WarningMessage($"{LR(1327, -1)} {LR(2034, -1).ToLower} {GView.GetFocusedRowCellValue(colPARTNER)}")
            Exit Sub
        End If

        classGKDnevni.Slanje_Emaila_Dokument(_DocName, _DDC, _partnerEmail, _Subject, _Body, "")

    End Sub

    ''' <summary>
    ''' Prepares the same fields as cm_email_Click, but the send happens later, in the dialog's
    ''' callback, after the user picks the extra addresses. Unlike cm_email_Click, this handler does
    ''' not stop on an empty partner address.
    ''' </summary>
    Private Sub cm_EmailSaListom_Click(sender As Object, e As EventArgs) Handles cm_EmailSaListom.Click
        If GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        Dim partnerRow As DataRow = classPartneri.cachePartneri.Rows.Find(GView.GetFocusedRowCellValue(colP_SIFRA))
        _partnerEmail = If(partnerRow Is Nothing, "", NullToPrazno(partnerRow.Item("P_EMAIL")))
        _DDC = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_DDC))
        If _DDC = "" Then
            WarningMessage(LR(2980, -1))
            Exit Sub
        End If
        _DocName = GView.GetFocusedRowCellValue(colDOK).ToString.Replace(" ", "_") & If(_DDC.LastIndexOf(".") >= 0, _DDC.Substring(_DDC.LastIndexOf(".")), "")
        _KufKif = NullToPrazno(GView.GetFocusedRowCellValue(colRBR))
        _Partner = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))

        _Subject = MyPosiljalac & " " & _DocName
        _Body = MyPosiljalac & ":" & _KufKif & "  " & "(" & _DocName & ")  " & "Partner:" & _Partner

        ' The dialog calls back into _SlanjeEmailaCCCallback while it is open. Using disposes the
        ' dialog once ShowDialog returns.
        Using f = New SlanjeEmailaCCForm
            f.PartnerToEmail = _partnerEmail
            f.SetEmailCallBack = AddressOf _SlanjeEmailaCCCallback
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Sends with the fields stored by cm_EmailSaListom_Click, with the partner address as the main
    ''' recipient and Emailovi as the additional list.
    ''' </summary>
    Private Sub _SlanjeEmailaCCCallback(OsnovniEMail As String, Emailovi As String)
        classGKDnevni.Slanje_Emaila_Dokument(_DocName, _DDC, _partnerEmail, _Subject, _Body, Emailovi)
    End Sub

    ''' <summary>
    ''' The lookup stores GRAD_ID as its value and shows a single column, G_GRADIME.
    ''' </summary>
    Private Sub PopulateLookUpGrad()
        Dim dt As New DataTable("Gradovi")
        Dim c2 As DevExpress.XtraEditors.Controls.LookUpColumnInfo

        dt = classDrzaveKantoniOpcine.PopulateLookupGradEx
        LookUpGrad.Properties.DataSource = dt
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        c2 = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("G_GRADIME", "Grad", 100)
        LookUpGrad.Properties.Columns.Add(c2)
    End Sub

    Private Sub PopulateCboPeriodi()
        ' The items are cleared first so that repeated calls do not duplicate the periods.
        cboPeriodi.Properties.Items.Clear()
        For Each el In nizPerioda
            cboPeriodi.Properties.Items.Add(el)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        Dim MyIndex As Integer

        ' While the form is loading, changing the selection must not overwrite the dates that the
        ' loading code sets.
        If isLoading = True Then Exit Sub

        MyIndex = cboPeriodi.SelectedIndex
        ' The selected index picks the suggested period; the second argument 0 returns its start
        ' date and 1 its end date.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
        deDoDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)

        ' Focus moves to the print button so the user can run the report with the new range right
        ' away.
        btnPrintaj.Focus()
    End Sub

End Class
