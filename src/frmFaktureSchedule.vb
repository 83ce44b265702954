' Code-behind for a scheduled-invoice form built around a header grid (GVZag). Most actions read
' the focused header row's ID, partner or currency. They use it to open partner, CRM, article or
' discount forms, to print or email a customer ledger report, or to convert a price by an exchange
' rate. A lookup combo built by PopulateComboOpcije works as a command menu, and the form-level
' isLoading flag keeps it and cboSifra quiet while the form fills. The recurrence region converts
' DevExpress WeekOfMonth and WeekDays values to short codes and back, and switches the visible
' recurrence panel. classTemplAsync fetches header data off the form and hands the table back on
' the UI thread through Invoke, to a callback chosen by an action string.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports LineWin.FaktureSchedule

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    Private Delegate Sub UpdateUIDelegat(ByVal Param1 As Short, Param2 As String)

#Region "Ponavljanja"

    ''' <summary>
    ''' Backed by Short with explicit values 0, 1 and 2, which are the numbers any conversion of
    ''' these members to an integer will produce.
    ''' </summary>
    Public Enum VrsteFaktureIndex As Short
        NormalnaFaktura = 0
        AvansnaFaktura = 1
        ReklamiranaFaktura = 2
    End Enum

#End Region

    ''' <summary>
    ''' One handler serves four buttons: each button's caption is parsed with CInt and passed to
    ''' PostaviFont, so every caption must be numeric or the click throws.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click, SimpleButton2.Click, SimpleButton3.Click, SimpleButton4.Click
        Dim sender2 As SimpleButton = CType(sender, SimpleButton)
        PostaviFont(CInt(sender2.Text))
    End Sub

    ''' <summary>
    ''' Opens the discount form without blocking, only when the focused header has a positive ID;
    ''' the form calls back to reload the items grid when it is done.
    ''' </summary>
    Private Sub GlobalniPopust()
        Dim myZaglID As Integer = 0

        ' With no focused row the cell value is Nothing, which CType turns into 0, so the form is
        ' not opened.
        myZaglID = CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer)
        If myZaglID > 0 Then
            Dim cForm As New FaktureGlobaliPopustForm With {
                .myZagID = myZaglID,
                .MyCallBack = AddressOf _GlobalPopustCallback,
                .Owner = Me
            }
            cForm.Show()
        End If

    End Sub

    Private Sub _GlobalPopustCallback()
        ' Reads the header ID focused at the moment the callback runs, not the ID the discount
        ' form was opened with.
        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
    End Sub

    ''' <summary>
    ''' Sets bPoreskiTretmanSaPorezom to False only when a partner is given and its country differs
    ''' from the firm's; an empty partner or a same-country partner gives True.
    ''' </summary>
    Private Sub PoreskiTretmanNaFakturi(ByVal zaPartnera As String)
        If Not String.IsNullOrEmpty(zaPartnera) Then
            Dim cPartner As New classPartneri(zaPartnera)
            If cPartner.DrzavaPartnera <> GetFirma.DrzavaID Then
                bPoreskiTretmanSaPorezom = False
            Else
                bPoreskiTretmanSaPorezom = True
            End If
        Else
            bPoreskiTretmanSaPorezom = True
        End If
    End Sub

    Private Sub lbnKupac_Click(sender As Object, e As EventArgs) Handles lbnKupac.Click
        ' Only users whose GK right for the current firm is at least 1 can open the partner card;
        ' the Using block disposes the modal form when it closes.
        If GetUser.UserRights(gFirmaGUID).GK >= 1 Then
            Using cform As New PartnerInfoForm()
                cform.myPosiljalac = KarticePosiljalac.KarticaKupca
                cform.myPartner = txtKupac.Text
                cform.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites any existing recipient description with a blank line followed by four label lines
    ''' for the user to fill in.
    ''' </summary>
    Private Sub blbSL2_Click(sender As Object, e As EventArgs) Handles blbSL2.Click
        Dim myString As String = ""

        myString += vbNewLine
        myString += "Broj putne isprave:" & vbCrLf
        myString += "Odredišna zemlja:" & vbCrLf
        myString += "Adresa:" & vbCrLf
        myString += "Broj računa u banci:" & vbCrLf
        txtPrimalacOpis.Text = myString
    End Sub

    ''' <summary>
    ''' Spinning one of these editors moves focus instead of changing the value: up sends Shift+Tab
    ''' to the previous control, down sends Tab, and Handled stops the editor's own spin.
    ''' </summary>
    Private Sub txtPolja_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles txtGarancija.Spin, txtDodatniOpis.Spin, txtSerBr.Spin,
        deRokTrajanja.Spin, txtRokIsporuke.Spin
        If e.IsSpinUp = True Then
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    Private Sub lblMPC_Click(sender As Object, e As EventArgs) Handles lblMPC.Click
        Dim dTecaj As Decimal = 0
        ' The rate is looked up for the focused header's currency at the current time; for example
        ' a price of 10 with a rate of 1.5 becomes 15 before formatting.
        dTecaj = classKursnaLista.GetKursNaDatumLINQ(CType(GVZag.GetFocusedRowCellValue(colRMZ_VALUTA), String), Now, Date.MinValue)
        Dim dMpc As Decimal = 0
        dMpc = CType(ceMPC.EditValue, Decimal)
        dMpc = dMpc * dTecaj
        ' FMDec is called with a fixed 2 decimals here, while the VPC handler uses gZ;
        ' PreracunStavki then recomputes the other item fields from ceMPC as the changed source.
        ceMPC.EditValue = FMDec(dMpc, 2)
        PreracunStavki(ceMPC)
    End Sub

    Private Sub lblVPC_Click(sender As Object, e As EventArgs) Handles lblVPC.Click
        Dim dTecaj As Decimal = 0
        dTecaj = classKursnaLista.GetKursNaDatumLINQ(CType(GVZag.GetFocusedRowCellValue(colRMZ_VALUTA), String), Now, Date.MinValue)
        Dim dvpc As Decimal = 0
        dvpc = CType(ceVPC.EditValue, Decimal)
        dvpc = dvpc * dTecaj
        ' Same conversion as for MPC, but the result is passed through FMDec with gZ decimals
        ' before PreracunStavki recalculates from ceVPC.
        ceVPC.EditValue = FMDec(dvpc, gZ)
        PreracunStavki(ceVPC)
    End Sub

    ''' <summary>
    ''' The IDs 0 to 3 in this table are the values cboOpcije_EditValueChanged matches as strings,
    ''' so adding or renumbering an option means changing both places; only the first two names are
    ''' localized through LR.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim DT As New DataTable("Opcije")
        Dim ColID As DataColumn = DT.Columns.Add("ID", Type.GetType("System.Int16"))
        Dim ColNaziv As DataColumn = DT.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim rowOdabirKolicine As DataRow = DT.NewRow()
        rowOdabirKolicine("ID") = 0
        rowOdabirKolicine("Naziv") = LR(61, -1)
        DT.Rows.Add(rowOdabirKolicine)

        Dim rowOdabirIzvora As DataRow = DT.NewRow()
        rowOdabirIzvora("ID") = 1
        rowOdabirIzvora("Naziv") = LR(62, -1)
        DT.Rows.Add(rowOdabirIzvora)

        Dim rowDetach As DataRow = DT.NewRow()
        rowDetach("ID") = 2
        rowDetach("Naziv") = "Detach"
        DT.Rows.Add(rowDetach)

        Dim rowMailLista As DataRow = DT.NewRow()
        rowMailLista("ID") = 3
        rowMailLista("Naziv") = "e-mail Lista"
        DT.Rows.Add(rowMailLista)

        cboOpcije.Properties.DataSource = DT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim Col As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(Col)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Options are ignored while the form is loading, so setting up the combo cannot trigger an
        ' action.
        If isLoading Then Return

        Dim MyComboValue As Object = cboOpcije.EditValue
        If MyComboValue Is Nothing Then Exit Sub

        Select Case MyComboValue.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                Detach_Window()
            Case "3"
                Email_Lista()
        End Select

        ' Clearing the value lets the same option be picked again; the change re-enters this
        ' handler, which then stops at the Nothing check.
        cboOpcije.EditValue = Nothing
    End Sub

    Private Sub Detach_Window()
        ' Dropping the MDI parent turns the form into a top-level window, and owning it by fmain
        ' keeps it above the main window and minimizes it along with it.
        Me.MdiParent = Nothing
        Me.Owner = fmain
    End Sub

    ''' <summary>
    ''' Walks every row the grid currently shows and gathers semicolon-separated addresses: the
    ''' partner's email and, if it contains "@", the contact person field; a partner on several rows
    ''' is added once per row.
    ''' </summary>
    Private Sub Email_Lista()
        Dim i As Integer = 0
        Dim IDPartner As String = ""
        Dim myPartner As classPartneri
        Dim myEmail As String = ""
        Dim myKontakt As String = ""

        ' Rows with a blank partner code are skipped before any partner object is created.
        For i = 0 To GVZag.RowCount - 1
            IDPartner = NullToPrazno(GVZag.GetRowCellValue(i, colRMZ_PARTNER)).Trim
            If IDPartner = "" Then Continue For

            myPartner = New classPartneri(IDPartner)
            If myPartner IsNot Nothing AndAlso NullToPrazno(myPartner.Email).Trim <> "" Then

                If myEmail = "" Then
                    myEmail = NullToPrazno(myPartner.Email).Trim
                Else
                    myEmail = myEmail & ";" & NullToPrazno(myPartner.Email).Trim
                End If

                myKontakt = NullToPrazno(myPartner.KontaktOsoba).Trim

                If myKontakt.Contains("@") Then
                    If myEmail = "" Then
                        myEmail = myKontakt
                    Else
                        myEmail = myEmail & ";" & myKontakt
                    End If
                End If

                ' The counter is the grid row index, not the address count, so a blank line is
                ' inserted after rows 30, 60 and so on, and only when that row had an email.
                If i Mod 30 = 0 AndAlso i <> 0 Then myEmail = myEmail & vbCrLf & vbCrLf

            End If

            ' Each partner object is disposed at the end of its iteration, including rows whose
            ' partner had no email.
            myPartner.Dispose()

        Next

        If myEmail <> "" Then
            MyNotePad(myEmail)
        End If


    End Sub

#Region "Ponavljanja"

    Private Sub rgPonavljanje_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgPonavljanje.SelectedIndexChanged

        ' Each choice moves its panel to the same point (135, 25) and hides the other two, so the
        ' three panels share one spot; any other index leaves the panels unchanged.
        Select Case rgPonavljanje.SelectedIndex
            Case 0
                DnevnoPonavljanje.Location = New Point(135, 25)
                DnevnoPonavljanje.Visible = True
                SedmicnoPonavljanje.Visible = False
                MjesecnoPonavljanje.Visible = False
            Case 1
                SedmicnoPonavljanje.Location = New Point(135, 25)
                DnevnoPonavljanje.Visible = False
                SedmicnoPonavljanje.Visible = True
                MjesecnoPonavljanje.Visible = False
            Case 2
                MjesecnoPonavljanje.Location = New Point(135, 25)
                DnevnoPonavljanje.Visible = False
                SedmicnoPonavljanje.Visible = False
                MjesecnoPonavljanje.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Encodes the week as bit values 1, 2, 4, 8 and 16; None is stored as 1, so reading it back
    ''' through PretvoriUWeekOfMonth gives First, and any other value returns 0.
    ''' </summary>
    Private Function PretvodiIzWeekOfMonth(ByVal ulaz As WeekOfMonth) As Short
        Dim Rezultat As Short = 0

        Select Case ulaz
            Case WeekOfMonth.First
                Rezultat = 1
            Case WeekOfMonth.Second
                Rezultat = 2
            Case WeekOfMonth.Third
                Rezultat = 4
            Case WeekOfMonth.Fourth
                Rezultat = 8
            Case WeekOfMonth.Last
                Rezultat = 16

            Case WeekOfMonth.None
                Rezultat = 1
        End Select

        Return Rezultat
    End Function

    ''' <summary>
    ''' Inverse of PretvodiIzWeekOfMonth; 3 or any code not listed leaves Rezultat at Nothing, which
    ''' for an enum is its zero value.
    ''' </summary>
    Private Function PretvoriUWeekOfMonth(ByVal ulaz As Integer) As WeekOfMonth
        Dim Rezultat As WeekOfMonth = Nothing

        Select Case ulaz
            Case 1
                Rezultat = WeekOfMonth.First
            Case 2
                Rezultat = WeekOfMonth.Second
            Case 4
                Rezultat = WeekOfMonth.Third
            Case 8
                Rezultat = WeekOfMonth.Fourth
            Case 16
                Rezultat = WeekOfMonth.Last

            Case 3
                ' nije moguce da se desi ali ostavio sam.
        End Select

        Return Rezultat
    End Function

    ''' <summary>
    ''' Codes 1 to 7 map to single days from Sunday to Saturday and 8 to 10 to the grouped values;
    ''' an unlisted code returns the enum's zero value.
    ''' </summary>
    Private Function PretvoriUWeekDays(ByVal ulaz As Integer) As WeekDays
        Dim Rezultat As WeekDays = Nothing
        Select Case ulaz
            Case 1
                Rezultat = WeekDays.Sunday
            Case 2
                Rezultat = WeekDays.Monday
            Case 3
                Rezultat = WeekDays.Tuesday
            Case 4
                Rezultat = WeekDays.Wednesday
            Case 5
                Rezultat = WeekDays.Thursday
            Case 6
                Rezultat = WeekDays.Friday
            Case 7
                Rezultat = WeekDays.Saturday
            Case 8
                Rezultat = WeekDays.EveryDay
            Case 9
                Rezultat = WeekDays.WorkDays
            Case 10
                Rezultat = WeekDays.WeekendDays
        End Select
        Return Rezultat
    End Function

    ''' <summary>
    ''' Matches exact values only, so a WeekDays value that combines days other than the three
    ''' grouped ones, such as Monday with Friday, falls through and returns 0.
    ''' </summary>
    Private Function PretvoriIzWeekDays(ByVal ulaz As WeekDays) As Short
        Dim Rezultat As Short = 0

        Select Case ulaz
            Case WeekDays.Sunday
                Rezultat = 1
            Case WeekDays.Monday
                Rezultat = 2
            Case WeekDays.Tuesday
                Rezultat = 3
            Case WeekDays.Wednesday
                Rezultat = 4
            Case WeekDays.Thursday
                Rezultat = 5
            Case WeekDays.Friday
                Rezultat = 6
            Case WeekDays.Saturday
                Rezultat = 7
            Case WeekDays.EveryDay
                Rezultat = 8
            Case WeekDays.WorkDays
                Rezultat = 9
            Case WeekDays.WeekendDays
                Rezultat = 10

        End Select

        Return Rezultat

    End Function

#End Region

    Private Sub cm_printListZag_Click(sender As Object, e As EventArgs) Handles cm_printListZag.Click
        Popis()
    End Sub

    Private Sub cm_karticaKupca_Click(sender As Object, e As EventArgs) Handles cm_karticaKupca.Click
        Dim Partner As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Trim
        If Partner = "" Then Exit Sub

        ' The ledger starts on January 1 of the previous year, built as a "year-01-01" string and
        ' converted implicitly to Date.
        Dim bDatum As Date = (Now.Year - 1).ToString & "-01-01"
        Dim NazivPartnera As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)).Trim
        Dim Valuta As String = GetFirma.DomVal
        Dim myReport As XtraReport = New KarticaReport("Kupci", Partner, bDatum, NazivPartnera, Valuta, False, False, Date.MinValue, 0, False, False, False, 0)

        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport)
        ' The preview opens without blocking; BringToFront keeps it in front of this form.
        tool.ShowRibbonPreview()
        tool.PreviewRibbonForm.BringToFront()

    End Sub

    Private Sub cm_CRM_Click(sender As Object, e As EventArgs) Handles cm_CRM.Click
        Dim sPartner As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Trim
        If sPartner = "" Then Return

        ' The hourglass is turned on before the CRM form is created and shown without blocking.
        SetHourGlass(True)

        Dim cForm As New CRMForm With {
                .Owner = Me,
                .MyPartnerProsljedjeni = sPartner
            }
        cForm.Show()
    End Sub

    Private Sub cm_ArtikalInfo_Click(sender As Object, e As EventArgs) Handles cm_ArtikalInfo.Click
        Dim sPartner As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Trim
        If sPartner = "" Then Exit Sub

        SetHourGlass(True)
        Dim cForm As New RMProdajaArtiklaForm With {
            .prosljedjeniPartner = sPartner,
            .Owner = Me
        }
        cForm.Show()
    End Sub

    Private Sub cm_eMailKartica_Click(sender As Object, e As EventArgs) Handles cm_eMailKartica.Click
        _sendEmail(0)
    End Sub

    Private Sub cm_eMailKartica2_Click(sender As Object, e As EventArgs) Handles cm_eMailKartica2.Click
        _sendEmail(1)
    End Sub

    ''' <summary>
    ''' VrstaDatuma 0 sends the ledger from January 1 of the current year and 1 from January 1 of
    ''' the previous year; nothing is sent without a focused partner, and a partner without an email
    ''' gets a warning instead.
    ''' </summary>
    Private Sub _sendEmail(ByVal VrstaDatuma As Short)
        Dim Valuta As String = GetFirma.DomVal
        Dim ReportName As String = "Kupci"
        Dim Partner As String = ""
        Dim PartnerNaziv As String = ""
        Dim PartnerEMail As String = ""

        Partner = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
        If Partner = "" Then Exit Sub

        PartnerNaziv = NullToPrazno(GVZag.GetFocusedRowCellValue(colPARTNERNAZIV))

        ' The address comes from the cached partner table through Rows.Find, which looks the
        ' partner code up by the table's primary key; a missing row or a null email leaves it
        ' empty.
        Dim rowPartner As DataRow = classPartneri.cachePartneri.Rows.Find(Partner)
        If rowPartner IsNot Nothing AndAlso Not IsDBNull(rowPartner("P_EMAIL")) Then PartnerEMail = CStr(rowPartner("P_EMAIL"))

        Dim bDatum As Date = Now.Year.ToString & "-01-01"

        Select Case VrstaDatuma
            Case 1 ' Prethodna Godina
                bDatum = DateAdd(DateInterval.Year, -1, bDatum)
        End Select

        If Not String.IsNullOrEmpty(PartnerEMail) Then
            ' Declaring the upper bound 10 gives eleven slots, which are the report parameters
            ' passed by position to Slanje_Emaila_Reporta.
            Dim aParams(10) As Object
            aParams(0) = ReportName
            aParams(1) = Partner ' KupacSifra
            aParams(2) = bDatum
            aParams(3) = PartnerNaziv
            aParams(4) = Valuta
            aParams(5) = Nothing
            aParams(6) = 0
            aParams(7) = False
            aParams(8) = False
            aParams(9) = False
            aParams(10) = False

            Dim sMessage As String = "Poštovani, u prilogu je kartica. Molimo Vas da izmirite dospjele obaveze kako ne bi bili prisiljeni da obračunavamo zatezne kamate. "
            sMessage += Get_sBody_Dodatak()

            ' Spaces in the partner name become underscores, so partner P01 named "Alfa Beta"
            ' gives Kartica_P01_Alfa_Beta.
            Dim sFileName As String = $"Kartica_{Partner}_{PartnerNaziv.Trim.Replace(" ", "_")}"

            classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", aParams, sFileName, PartnerEMail, $"{"Kartica"} {PartnerNaziv}", sMessage, "", False)
        Else
            WarningMessage(LR(1327, -1))
        End If

    End Sub

    Private Sub cboSifra_EditValueChanged(sender As Object, e As EventArgs) Handles cboSifra.EditValueChanged
        ' A new code reloads the header grid unless the form is still loading.
        If isLoading Then Exit Sub

        PopulateGridZaglavlja()
    End Sub
End Class

''' <summary>
''' Fetches the header table and returns it to the form through a delegate chosen by the
''' constructor, so the form's UI controls are only touched on the UI thread.
''' </summary>
Friend Class classTemplAsync : Implements IDisposable
    Private Delegate Sub ReturnDTDelegat(ByVal myDT As DataTable, ByVal sMessage As String)
    Private _callClient As ReturnDTDelegat
    Private _clientApp As System.Windows.Forms.Form
    Private disposedValue As Boolean ' To detect redundant calls

    ''' <summary>
    ''' "Zag" binds the header callback and "Sta" the items callback; any other action leaves
    ''' _callClient as Nothing.
    ''' </summary>
    Public Sub New(ByVal ClientApp As XtraForm, ByVal Akcija As String)
        _clientApp = ClientApp
        If Akcija = "Zag" Then _callClient = New ReturnDTDelegat(AddressOf CType(ClientApp, FaktureSchedule).PopulateGridZagPrekoKlaseCallBack)
        If Akcija = "Sta" Then _callClient = New ReturnDTDelegat(AddressOf CType(ClientApp, FaktureSchedule).PopulateGridStaPrekoKlaseCallBack)
    End Sub

    Friend Sub PopulateGridZaglavlja(ByVal Skladiste As Short, ByVal Sifra As String)
        ' The query runs on the calling thread outside the Try, so its exceptions propagate to the
        ' caller instead of being reported here.
        Dim myDT As DataTable = classSCHZag.PopulateGridZagSch(Skladiste, Sifra)
        Dim sPoruka As String = String.Empty
        Try
            ' An ObjectDisposedException or InvalidOperationException here means the form was
            ' closed before loading finished, and it is ignored; any other error is reported. The
            ' message passed back is always empty.
            _clientApp.Invoke(_callClient, New Object() {myDT, sPoruka})
            ' Short sleep after the UI callback has returned, giving up the rest of the thread's
            ' time slice.
            System.Threading.Thread.Sleep(1)
        Catch eOD As ObjectDisposedException
        Catch eIO As InvalidOperationException
        Catch ex As Exception
            GlobalServiceMessage("classTemplAsync-PopulateGridZaglavlja", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only records that disposal happened; no resources are released, and later calls see the flag
    ''' and do nothing.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Me.disposedValue = True
        End If
    End Sub

#Region "IDisposable Support"
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this object once Dispose has run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
