Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Public Class FaktureSCHPregledForm
    Friend posiljalacVrijednost As Guid
    ''' <summary>
    ''' Partner code set by the caller before the form is shown; it filters both invoice lists and
    ''' is loaded again as a partner when advance invoices are copied.
    ''' </summary>
    Friend myPartnerSifra As String
    ''' <summary>
    ''' Warehouse passed to the list queries and, in scheduler mode, handed to the job editor.
    ''' </summary>
    Friend mySkladiste As Short
    ''' <summary>
    ''' Reference date for the list queries; in scheduler mode only its year goes to the job editor.
    ''' </summary>
    Friend myNaDan As Date
    ''' <summary>
    ''' Chooses the captions, the data source, the accept behaviour and which grid gestures do
    ''' anything. It must be set before Load, because Resursi and PopulateGrid read it there.
    ''' </summary>
    Friend myVrstaPregleda As PregledEnum
    Enum PregledEnum As Short
        ListaAvansnihFaktura
        ListaDokumenataZaStorno
        ListaFakturaSaSQLJobova
    End Enum
    ''' <summary>
    ''' Created only in ListaAvansnihFaktura mode. In the other modes it stays Nothing, and only the
    ''' advance branch of btnPrihvati_Click reads it.
    ''' </summary>
    Private WithEvents selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Called in ListaDokumenataZaStorno mode with the focused row's BrojFiskalnogIsjecka value and
    ''' three empty strings.
    ''' </summary>
    Private _SetGenericCallBack As SetCetiriStringaDelegat
    ''' <summary>
    ''' Called once for each copied advance invoice, with the header after it has been saved under
    ''' its new ID. It is skipped when no handler has been assigned.
    ''' </summary>
    Private _SetPovratnaAvansna As StornoAvansneFaktureDelegat

#Region "CallBack delegati"
    ''' <summary>
    ''' Write-only, so the caller assigns it before showing the form and never reads it back.
    ''' </summary>
    Public WriteOnly Property SetGenericCallBack() As SetCetiriStringaDelegat
        Set(ByVal value As SetCetiriStringaDelegat)
            _SetGenericCallBack = value

        End Set
    End Property
    Public WriteOnly Property SetPovratnaAvansna() As StornoAvansneFaktureDelegat
        Set(ByVal value As StornoAvansneFaktureDelegat)
            _SetPovratnaAvansna = value

        End Set
    End Property
#End Region

#Region "INITS"
    Private Sub FaktureSCHPregledForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Detaches the grid from its data before the form closes; FormClosed then disposes the form
    ''' itself.
    ''' </summary>
    Private Sub FaktureSCHPregledForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GControl.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Captions are set before the grid is filled; both steps branch on myVrstaPregleda.
    ''' </summary>
    Private Sub FaktureSCHPregledForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Resursi()
        PopulateGrid()
    End Sub
    ''' <summary>
    ''' A mode outside the three enum values matches no Case, so only the cancel button gets a
    ''' caption.
    ''' </summary>
    Private Sub Resursi()
        btnOtkazi.Text = LR(15, -1)
        Select Case myVrstaPregleda
            Case PregledEnum.ListaAvansnihFaktura
                Me.Text = LR(2549, -1)
                btnPrihvati.Text = LR(508, -1)
            Case PregledEnum.ListaDokumenataZaStorno
                Me.Text = LR(2555, -1)
                btnPrihvati.Text = LR(16, -1)
            Case PregledEnum.ListaFakturaSaSQLJobova
                Me.Text = LR(1468, -1)
                btnPrihvati.Text = LR(16, -1)

        End Select
    End Sub

    ''' <summary>
    ''' popunjava odgovarajuci grid preko (novog) datasourca
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PopulateGrid()
        Select Case myVrstaPregleda
            Case PregledEnum.ListaAvansnihFaktura
                GControl.DataSource = classRMZag.ListaAvansnihFakturaZaPartnera(Me.myPartnerSifra, Me.myNaDan, Me.mySkladiste)
                ' The check-mark column is added only for advance invoices, because only that mode
                ' lets the user accept several rows at once.
                selektiranO = New GridCheckMarkSelection(Me.gView, True)
                ' Puts the check box first and hides the grid's first data column; a VisibleIndex
                ' of -1 removes that column from the visible order.
                Me.selektiranO.CheckMarkColumn.VisibleIndex = 0
                Me.gView.Columns(0).Visible = False
                Me.gView.Columns(0).VisibleIndex = -1
            Case PregledEnum.ListaDokumenataZaStorno
                GControl.DataSource = classRMZag.ListaFakturaZaStorniranjeZaPartnera(Me.myPartnerSifra, Me.myNaDan, Me.mySkladiste)

            Case PregledEnum.ListaFakturaSaSQLJobova
                GControl.DataSource = classFaktureScheduler.ListaScheduledFaktura()

        End Select
    End Sub
#End Region

#Region "BUTTONS"
    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub
    Private Sub btnPrihvati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrihvati.Click
        Dim i As Integer
        Select Case myVrstaPregleda
            Case PregledEnum.ListaAvansnihFaktura
                i = selektiranO.SelectedCount
                ' With nothing checked, the result is Abort, which ends a modal dialog without
                ' creating any document.
                If i = 0 Then Me.DialogResult = Windows.Forms.DialogResult.Abort : Exit Sub
                Dim cRMZ As classRMZag
                Dim sWarnMsg As String = String.Empty
                Dim lPOvID As Integer
                Dim decM As Decimal = 0
                Dim dRow As System.Data.DataRow
                Dim dDatDok As Date
                Dim sPom1, sPom2 As String
                Dim dDPO As Date
                Dim sDB, sPartnerNaziv, sKontoPardNaziv, sPartnerTip As String

                sPom2 = ""
                ' The partner's name and type are read once, outside the loop, since every listed
                ' row belongs to myPartnerSifra.
                Dim p As New classPartneri(myPartnerSifra)
                sPartnerNaziv = p.Naziv
                sPartnerTip = p.TipPartnera
                p.Dispose()
                ' i is reused as the loop index; each pass copies one checked advance invoice into
                ' a new document.
                For i = 0 To selektiranO.SelectedCount - 1
                    dRow = CType(selektiranO.GetSelectedRow(i), System.Data.DataRowView).Row
                    cRMZ = New classRMZag(dRow("ID"))

                    ' The original payment term is kept in days. For example, with DATDOK on 1
                    ' March and DPO on 31 March, DaniValute is 30, so the new DPO is today plus 30
                    ' days.
                    Dim DaniValute As Long = DateDiff(DateInterval.Day, cRMZ.P04_RMZ_DATDOK, cRMZ.P17_RMZ_DPO)
                    sDB = cRMZ.P13_RMZ_PARTNER
                    dDatDok = FMDT(Now, DateFormat.ShortDate)
                    ' Gets a fresh number for the same warehouse and document type in the current
                    ' year; it becomes both the document number and the accompanying document
                    ' number.
                    sDB = cRMZ.DajMiNoviBrojFakture(cRMZ.P02_RMZ_SKLADISTE, Year(Now), cRMZ.P09_RMZ_VD, False, "")
                    dDPO = DateAdd(DateInterval.Day, DaniValute, dDatDok)
                    ' Passed as the third argument when the items are copied to the new header.
                    decM = -1
                    sPom1 = classObrJed.GetObrJed(cRMZ.P08_RMZ_OBRJED)("OJ_NAZIV")
                    Dim k As New classKonta(cRMZ.P14_RMZ_KONTOPAR)
                    sKontoPardNaziv = k.NazivKonta
                    k.Dispose()
                    'pustam nakon sto iscitam postojece podatke
                    With cRMZ
                        ' Keeps the source header's ID before P01_RMZ_ID is replaced, so the items
                        ' can be copied from the original document.
                        lPOvID = dRow("ID")
                        .P17_RMZ_DPO = dDPO
                        .P04_RMZ_DATDOK = dDatDok
                        .P03_RMZ_DOK = sDB
                        .P10_RMZ_PodVD = "Avansna faktura"
                        .P11_RMZ_OTAC_ID = -14 'definisan tip fakture
                        .P05_RMZ_VN = ""
                        .P06_RMZ_NALOG = ""
                        .P07_RMZ_DATNALOG = Date.MinValue
                        .P24_RMZ_DOKPRATECI = sDB
                        .P25_RMZ_DATDOKPRATECI = dDatDok
                        ' The order matters: RF takes the old BF value before BF is cleared, so
                        ' swapping these two lines would lose it.
                        .P27_RMZ_RF = .P26_RMZ_BF
                        .P26_RMZ_BF = ""
                        .P41_RMZ_USERID = New Guid(modMain.GetUser().UserID)
                        .P37_RMZ_KNJIZENO = False

                        .P42_RMZ_ISPORUKA_NACIN = 0 'podesi
                        .P43_RMZ_ISPORUKA_STATUS = 0 'trenutno
                        .P44_RMZ_ISPORUKA_BESPLATNA = True 'po defaultu
                        .P45_RMZ_ISPORUKA_BROJ = 1
                        .P46_RMZ_TKM = ""

                        .F02_SKL_NAZIV = sPom2
                        .F08_OBRJEDNAZIV = sPom1
                        .F13_PARTNERNAZIV = sPartnerNaziv
                        .F14_KONTOPARNAZIV = sKontoPardNaziv
                        .F15_PRIMALACNAZIV = .P16_RMZ_PRIMALACOPIS
                        .F44_TIPPARTNERA = sPartnerTip

                        ' P42 and P43 were just set to 0, so in practice the Case 0 captions are
                        ' chosen here.
                        Select Case .P42_RMZ_ISPORUKA_NACIN
                            Case 0 : .F42_ISPORUKANACIN = LR(1150, -1)
                            Case 1 : .F42_ISPORUKANACIN = LR(1151, -1)
                            Case Else : .F42_ISPORUKANACIN = CInt(.P42_RMZ_ISPORUKA_NACIN)
                        End Select
                        Select Case .P43_RMZ_ISPORUKA_STATUS
                            Case 0 : .F43_ISPORUKASTATUS = CInt(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1152, -1)
                            Case 1 : .F43_ISPORUKASTATUS = CInt(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1153, -1)
                            Case 2 : .F43_ISPORUKASTATUS = CInt(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1154, -1)
                            Case 3 : .F43_ISPORUKASTATUS = CInt(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(2343, -1)
                            Case 4 : .F43_ISPORUKASTATUS = CInt(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1155, -1)

                        End Select
                    End With
                    ' A temporary ID goes in as oldID; the ID returned by SnimiZagSync replaces
                    ' it.
                    Dim lNewID As Integer = NewInt()
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    lNewID = New classRMSnimiZagAsync(True, cRMZ, "", "") With {.oldID = lNewID, .iTip = 1, .pomocniDT = Nothing}.SnimiZagSync(sWarnMsg)
                    ' The saved ID is stored on the header so that the callback and the storno
                    ' marking see the new document.
                    cRMZ.P01_RMZ_ID = lNewID
                    ' A warning stops the whole handler. Documents saved in earlier passes stay
                    ' saved, and DialogResult stays unset, so the form remains open.
                    If Not String.IsNullOrWhiteSpace(sWarnMsg) Then modPomocneFunkcije.WarningMessage(sWarnMsg) : cRMZ.Dispose() : Exit Sub
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    'promeni stavke RMSta da imaju dpToleranca
                    Dim cRMS As New classRMSnimiStaAsync
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    sWarnMsg = cRMS.SnimiStaPrekoCopy(lPOvID, lNewID, decM)
                    ' Here the header is already saved but the item copy reported a problem. The
                    ' loop stops and the source invoice is left unmarked.
                    If Not String.IsNullOrWhiteSpace(sWarnMsg) Then modPomocneFunkcije.WarningMessage(sWarnMsg) : cRMZ.Dispose() : Exit Sub
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    'postavlja da je avans storniran na originalnom dovoljnici i prebacuje avans u kolonu kao vrati za dato vristo avansa
                    If Me._SetPovratnaAvansna IsNot Nothing Then Me._SetPovratnaAvansna.Invoke(cRMZ)
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    cRMZ.OznaciAvansnuFakturuStorniranom(dRow("ID"), lNewID)
                    ' The header is disposed only after the callback and the marking call have
                    ' used it.
                    cRMZ.Dispose()
                Next i
                ' OK is returned only after every checked row has been copied without a warning.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case PregledEnum.ListaDokumenataZaStorno

                ' A negative handle means no data row is focused, for example when the grid is
                ' empty; the click then does nothing and the form stays open.
                If Me.gView.FocusedRowHandle >= 0 Then
                    ' SetGenericCallBack is called without a null check, so the caller has to
                    ' assign it before using this mode.
                    _SetGenericCallBack(CStr(Me.gView.GetRowCellValue(Me.gView.FocusedRowHandle, "BrojFiskalnogIsjecka")), "", "", "")
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            Case PregledEnum.ListaFakturaSaSQLJobova
                ' None keeps the list open after the job editor closes, so another job can be
                ' edited.
                Me.DialogResult = Windows.Forms.DialogResult.None
                Me.IzmjeniSchJob()
        End Select
    End Sub

    ''' <summary>
    ''' Izmjeni odabrani schedulirani Job
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub IzmjeniSchJob()
        ' Every path into this method uses the focused row, including a double-click, because the
        ' clicked row is also the one that gets focus.
        Dim lRbr As Integer = Me.gView.GetRowCellValue(Me.gView.FocusedRowHandle, "FAZ_ID")
        Using f As New FaktureSCHForm
            f._fakturaID = lRbr
            f._FakturaBroj = Me.gView.GetRowCellValue(Me.gView.FocusedRowHandle, "DOK")
            ' The year comes from myNaDan, not from the selected row.
            f._FakturaGodina = Year(Me.myNaDan)
            f._FakturaSkladiste = Me.mySkladiste
            f.ShowDialog()
        End Using
    End Sub
#End Region

#Region "GRID EVENTS"
    Private Sub gView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gView.KeyDown
        If Me.myVrstaPregleda = PregledEnum.ListaFakturaSaSQLJobova Then
            Select Case e.KeyCode
                Case Keys.Enter
                    Me.IzmjeniSchJob()
            End Select
        End If
    End Sub

    Private Sub GControl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GControl.DoubleClick
        ' Converts the screen mouse position to grid coordinates so the hit test can find the
        ' clicked row.
        Dim p As GridHitInfo = Me.gView.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If Me.myVrstaPregleda = PregledEnum.ListaFakturaSaSQLJobova Then
            ' Only data rows have non-negative handles; group rows and empty space are ignored.
            If p.RowHandle >= 0 Then
                If Me.gView.GetDataRow(p.RowHandle) Is Nothing Then Exit Sub
                Me.IzmjeniSchJob()
            End If
        End If

    End Sub
#End Region

End Class
