' Shows a grid of header rows for a period chosen in cboGodina and drives actions on them through
' buttons and function keys. PopulateCboGodina fills the combo before either loader reads it. The
' loaders turn the combo value into a mode plus from/to years and pass them to classRMZag
' directly, or to classRMAsync on a background thread. dtZag holds the loaded table, which the
' grid, the synchronous loader and FormClosing share. ButtonsEnabled recomputes the action buttons
' from myPRIKAZ, the row count and the online/offline state.
Partial Public Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosTroska As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnSniniSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblKontoPartnera As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojKalk As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_newTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZNAKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGetStavkePartner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMZ_DPO As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' The path is built once, when the form instance is created, under the current user's
    ''' Documents folder.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_UlazFakt_GV.xml"

    ''' <summary>
    ''' ButtonsEnabled reads this: 0 allows new, delete and post, and any other value leaves at most
    ''' edit enabled.
    ''' </summary>
    Dim myPRIKAZ As Integer = 0
    Dim myTip As String = LR(2713, -1)

    ''' <summary>
    ''' PopulateGridZaglavlja replaces this reference, and FormClosing disposes whichever table is
    ''' current.
    ''' </summary>
    Dim dtZag As New DataTable

    Dim xDTGodine As New Data.DataTable("Godine")
    Dim bSkocioCjenovnik As Boolean = False         'True = async thread je došao do kraja PCPKa
    Dim bMultiStavke As Boolean = False             'True = već ima stavki u DT za multiRM
    Dim bDodaoGodineKol As Boolean = False          'Prvi puta kada se aktivira GC GodineKol-> Napuni comboGodine iz tih podataka.

    ''' <summary>
    ''' Stays empty if the service call in PostaviDefKontoPretporeza fails.
    ''' </summary>
    Dim DefKontoPretporeza As String = ""

    Dim staID As Integer = 0    'RedniBroj staveke

    Dim myNaruzba As String = ""

    'Async
    Dim clAsync As classRMAsync

    ''' <summary>
    ''' Held in a field so the loader thread stays reachable after PopulateGridZagPrekoKlaseAsync
    ''' returns.
    ''' </summary>
    Dim populateThread As System.Threading.Thread

    Private Sub UlazneFaktureForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If dtZag Is Nothing = False Then
            dtZag.Dispose()
        End If
    End Sub

    Private Sub UlazneFaktureForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2409)
        ' Cancelling the event suppresses the default help-button behaviour once the form's own
        ' help call has run.
        e.Cancel = True
    End Sub

    Private Sub UlazneFaktureForm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F9 Then

            Call _GetStavkePartner()

        ElseIf e.KeyCode = Keys.F10 Then

            Snimi()

        ElseIf e.KeyCode = Keys.F12 Then

            SnimiStavku()

        End If

    End Sub

    Private Sub UlazneFaktureForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' isLoading stays True through the whole load, so code that checks it sees the form as
        ' still loading until the end.
        isLoading = True

        ' Must run before the loader, which reads cboGodina.EditValue to pick the period.
        PopulateCboGodina()
        ' Starts the load on a background thread and returns at once, so the row count checked
        ' below may still be zero.
        PopulateGridZagPrekoKlaseAsync()
        PostaviDefKontoPretporeza()
        isLockedWindow = False

        Resursi()

        If GView.RowCount > 0 Then
            GView.FocusedRowHandle = 0
            GView.SelectRow(0)
        End If

        PopulateComboOpcije()

        isLoading = False
        ' Clears the wait cursor that the loader set at its start, though the background thread
        ' may still be running.
        SetHourGlass(False)

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        LoadUserSettings()

    End Sub

    Private Sub ButtonsEnabled()

        ' With myPRIKAZ 0 and three rows, new, edit, delete and post are all enabled; with
        ' myPRIKAZ 1 and three rows, only edit is.
        If myPRIKAZ = 0 Then

            btnNovi.Enabled = True

            If GView.RowCount = 0 Then

                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
                btnKnjizi.Enabled = False

            Else

                btnIzmjeni.Enabled = True
                btnBrisi.Enabled = True
                btnKnjizi.Enabled = True

            End If

        Else

            btnNovi.Enabled = False
            btnBrisi.Enabled = False
            btnKnjizi.Enabled = False

            If GView.RowCount = 0 Then

                btnIzmjeni.Enabled = False

            Else

                btnIzmjeni.Enabled = True

            End If

        End If

        ' Offline mode overrides both branches above and disables all four actions whatever the
        ' row count.
        If gOnlineOffLine = OnlineOffLine.OffLine Then

            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnNovi.Enabled = False
            Me.btnKnjizi.Enabled = False

        End If

    End Sub

    Private Sub Resursi()

        Text = LR(2713, -1)

        Me.lblTip.Text = myTip

        Me.xTP1.Text = LR(281, -1)

        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnKnjizi.Text = LR(457, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.btnSnimi.Text = LR(162, 0)
        Me.btnOtkazi.Text = LR(15, 0)

        Me.colRMZ_DOKPRATECI.Caption = LR(223, -1)  'Br.Rac.Dobav.
        Me.colRMZ_DATDOK.Caption = LR(261, -1)      'Datum
        ' Two columns share each caption, so " #" marks the number column apart from the name
        ' column; the unit columns follow the same pattern.
        Me.colRMZ_PARTNER.Caption = LR(497, -1) + " #"     'Partner
        Me.colPARTNERNAZIV.Caption = LR(497, -1)     'Partner
        Me.colRMZ_OBRJED.Caption = LR(1003, -1) + " #"     'Struk.Jedinica
        Me.colOBRJEDNAZIV.Caption = LR(1003, -1)     'Struk.Jedinica
        Me.colRMZ_FAKIZNOS.Caption = LR(940, -1)    'Ukupno

        Me.colRMZ_PDVDA.Caption = LR(2002, -1)      'PDV Da
        Me.colRMZ_PDVNE.Caption = LR(2001, -1)      'PDV Ne

        Me.colOZNAKA.Caption = LR(526, -1)
        Me.colSifra.Caption = LR(838, -1)

        Me.colRMZ_DPO.Caption = LR(933, -1)

        Me.GCStavke.Text = LR(1447, -1)    'Stavke

        Me.lblBrojRacuna.Text = LR(223, -1)
        Me.lblDatum.Text = LR(261, -1)
        Me.lblDobavljac.Text = LR(497, -1)
        Me.lblDPO.Text = LR(933, -1)
        Me.lblObrJed.Text = LR(932, -1)
        Me.lblIznosSaPDV.Text = LR(2032, -1)


        Me.lblPDVDa.Text = LR(2002, -1)
        Me.lblPDVNe.Text = LR(2001, -1)

        Me.lblOznaka.Text = LR(526, -1)         'Oznaka
        Me.lblSifra.Text = LR(181, -1)
        Me.lblKolicina.Text = LR(929, -1)
        Me.lblIznos.Text = LR(709, -1)

        Me.colRMS_SIFRA.Caption = LR(181, -1)
        Me.colART_NAZIV.Caption = LR(336, -1)
        Me.colRMS_ULAZ.Caption = LR(929, -1)
        Me.colRMS_ULAZVPV.Caption = LR(709, -1) & " (" & LR(838, -1) & ")"


        Me.cm_New.Text = LR(2333, -1)
        Me.cm_newTemp.Text = LR(409, -1)
        Me.cm_view.Text = LR(1189, -1)
        Me.cm_Brisi.Text = LR(159, -1)


        Me.lblBrojKalk.Text = ""

    End Sub

    Private Sub btnNovi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi(True)
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnKnjizi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' While the window is locked, exit acts as cancel: it unlocks the window and recalculates
        ' the buttons without closing, so a second press is needed to close.
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub PostaviDefKontoPretporeza()

        ' A new client is created for each call, using the stored auto-login credentials and the
        ' endpoint resolved for CloudGK.
        Dim BLLine As New CloudGK.CloudGKClient
        BLLine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BLLine.ClientCredentials.UserName.Password = gAutoLoginPassword
        BLLine.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try

            Me.DefKontoPretporeza = BLLine.UF_KontoPretPorez_Load(gFirmaGUID)
            ' Close sits inside the Try, so a failure while closing also reaches the Abort path.
            Call BLLine.Close()

        Catch ex As Exception

            ' A faulted WCF channel cannot be closed gracefully, so Abort releases it; the error
            ' is reported and DefKontoPretporeza keeps its previous value.
            BLLine.Abort()
            GlobalServiceMessage(MyBase.GetType.Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Loads the table synchronously, binds it, then rewrites each Sifra cell in place as the code
    ''' plus the article name.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()

        SetHourGlass(True)

        Dim vrstaPerioda As Short = 0
        Dim odGodine As Short = 0
        Dim doGodine As Short = 0

        ' "Dnevnik" selects mode 0 with both years zero.
        If cboGodina.EditValue = "Dnevnik" Then


            vrstaPerioda = 0
            odGodine = 0
            doGodine = 0

        ElseIf Not IsNumeric(Me.cboGodina.EditValue) Then

            ' Any other non-numeric value is read as a from-to range split on the hyphen, and both
            ' parts must convert to Short.
            vrstaPerioda = 1

            Dim odDoGodine As String = cboGodina.EditValue.ToString

            Dim split() As String = odDoGodine.Split(New Char() {"-"c})

            ' For example, "2019-2021" gives odGodine 2019, doGodine 2021 and mode 1.
            odGodine = CShort(split(0).ToString)
            doGodine = CShort(split(1).ToString)

        Else
            ' A single year such as 2021 goes in doGodine with odGodine 0 and mode 2.
            vrstaPerioda = 2

            odGodine = 0

            doGodine = cboGodina.EditValue

        End If

        ' doGodine is passed before odGodine here.
        dtZag = classRMZag.PopulateGridUlazneFaktureZag(1, 61, vrstaPerioda, doGodine, odGodine)

        ' The grid is bound before the Sifra cells are rewritten, so the loop below changes rows
        ' already on display.
        GControl.DataSource = dtZag

        Dim i As Integer = 0
        Dim clArt1 As classArtikal
        For i = 0 To dtZag.Rows.Count - 1

            ' A row whose article lookup throws keeps its original Sifra, and the loop moves on.
            Try

                clArt1 = New classArtikal(CStr(dtZag.Rows(i).Item("Sifra")))
                ' For Sifra "A1" and article name "Bolt" the cell becomes "A1 - Bolt", so later
                ' reads of this column get the combined text, not the bare code.
                dtZag.Rows(i).Item("Sifra") = dtZag.Rows(i).Item("Sifra") & " - " & clArt1.Naziv
                clArt1.Dispose()

            Catch
            End Try

        Next

        ' Clearing first leaves the first row as the only selection.
        GView.ClearSelection()

        If dtZag.Rows.Count > 0 Then

            GView.FocusedRowHandle = 0
            GView.SelectRow(0)

        End If

        ' Runs after the load because the button state depends on the new row count.
        ButtonsEnabled()

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Parses the period the same way as PopulateGridZaglavlja, but the load runs on a new thread
    ''' through classRMAsync, and this method returns before any rows arrive.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()

        SetHourGlass(True)

        Dim vrstaPerioda As Short = 0
        Dim odGodine As Short = 0
        Dim doGodine As Short = 0

        If cboGodina.EditValue = "Dnevnik" Then


            vrstaPerioda = 0
            odGodine = 0
            doGodine = 0

        ElseIf Not IsNumeric(Me.cboGodina.EditValue) Then

            vrstaPerioda = 1

            Dim odDoGodine As String = cboGodina.EditValue.ToString

            Dim split() As String = odDoGodine.Split(New Char() {"-"c})

            odGodine = CShort(split(0).ToString)
            doGodine = CShort(split(1).ToString)

        Else
            vrstaPerioda = 2

            odGodine = 0

            doGodine = cboGodina.EditValue

        End If

        ' Each call makes a fresh classRMAsync from this form, its name and the "Zag" tag,
        ' replacing any earlier instance in clAsync.
        clAsync = New classRMAsync(Me, MyBase.Name, "Zag")

        ' The lambda captures the period values parsed above, so later combo changes do not affect
        ' a load already started; 101 is passed ahead of the same arguments the synchronous path
        ' uses.
        populateThread = New Threading.Thread(Sub() clAsync.PopulateGridZaglavlja(101, 1, 61, vrstaPerioda, doGodine, odGodine))
        ' As a background thread it does not keep the process alive when the application's
        ' foreground threads end.
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()

    End Sub

End Class
