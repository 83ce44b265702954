' Sets up the virmani form and routes its buttons, print menu items, grid keys and double-clicks
' to the Novi, Izmjeni, Snimi, Brisi and Printaj operations. The constructor loads user settings,
' and Load fills the grid, sets captions, fills the combos and decides which buttons are enabled.
' The isLockedWindow flag is shared by these handlers: when it is set, the edit button saves and
' the exit button cancels, and otherwise they start an edit or close the form. Closing the form
' clears modMain.fVirmani.
Imports Microsoft.VisualBasic.FileSystem
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports VB = Microsoft.VisualBasic
Partial Public Class VirmaniForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Dijelovi forme koji nisu u generisanom kodu"
    ''' <summary>
    ''' Built once when the form object is created, from the user's My Documents folder plus a fixed
    ''' file name.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_VirmaniForm_GV.xml"
    Dim nazivForme As String
    ''' <summary>
    ''' Both strings start with the same LR(704, -1) text, and Resursi shows myTip on lblTIP.
    ''' </summary>
    Dim myTip As String = CStr(modPomocneFunkcije.LR(704, -1))
    Dim myTip2 As String = CStr(modPomocneFunkcije.LR(704, -1))
    ''' <summary>
    ''' Makes PopulateGrid create the check-mark selection only on the first fill, even if the grid
    ''' is refilled later.
    ''' </summary>
    Dim PostavioSelektirano As Boolean = False
    ' Parametri
    Dim nizTipova() As String =
        {CStr(modPomocneFunkcije.LR(153, -1)), 'Ulazni
         CStr(modPomocneFunkcije.LR(91, -1)), 'Izlazni
         CStr(modPomocneFunkcije.LR(523, -1)), 'Virmana
         CStr(modPomocneFunkcije.LR(283, -1)) & "1",
         CStr(modPomocneFunkcije.LR(283, -1)) & "2",
         CStr(modPomocneFunkcije.LR(283, -1)) & "3",
         CStr(modPomocneFunkcije.LR(283, -1)) & "4",
         CStr(modPomocneFunkcije.LR(283, -1)) & "5"}

#End Region

#Region "Events"
    ''' <summary>
    ''' Kreira formu
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent so any designer controls it touches already exist.
        LoadUserSettings()
    End Sub
    ''' <summary>
    ''' Scope forme
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VirmaniForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the module-level reference so a closed form is not reached through
        ' modMain.fVirmani.
        modMain.fVirmani = Nothing
    End Sub

    ''' <summary>
    ''' Poziv pomoći po F1 System
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VirmaniForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        modMain.HelpPoziv(1801)
        ' Cancelling the event stops WinForms from switching to the help cursor after the help
        ' call.
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' Notify da je prosla prva inicijalizacija
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VirmaniForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' isLoading stays True until the end of this handler, covering grid, caption and combo
        ' setup.
        isLoading = True 'Označava da je Inicijalizacija forme u toku
        ' The grid is filled before ButtonsEnabled runs, so the enable state reflects the real row
        ' count.
        PopulateGrid()
        ' Starting unlocked means the edit button begins an edit instead of saving, and the exit
        ' button closes the form.
        isLockedWindow = False

        Resursi()
        PopulateComboOpcije()
        PopulateCboTipovi()
        ButtonsEnabled()
        isLoading = False 'Označava da je završena prva inicijalizacija forme
    End Sub
    ''' <summary>
    ''' Ako nema redova u NT polja znače da nema ni podataka i da nema posla sa položajima
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonsEnabled()
        ' For example, with zero rows edit, delete and print are disabled, while Novi keeps its
        ' current state.
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
        'Filijale da pregledavaju sve ali ne mogu ništa dati da izmjene
        If (GetUser.UserRights(gFirmaGUID).Sifrarnici = 1) Or gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If
    End Sub
    Private Sub Resursi()
        ' The title joins two LR texts with " - ".
        Me.Text = CStr(modPomocneFunkcije.LR(148, -1)) & " - " & CStr(modPomocneFunkcije.LR(129, -1))
        ' Ostale labele
        Me.lblTIP.Text = myTip
        Me.xTP1.Text = CStr(modPomocneFunkcije.LR(281, -1)) ' Položaj na šifarniku
        Me.btnNovi.Text = CStr(modPomocneFunkcije.LR(157, 0))
        Me.btnIzmjeni.Text = CStr(modPomocneFunkcije.LR(158, 0))
        Me.btnPrintaj.Text = CStr(modPomocneFunkcije.LR(160, 0))
        Me.btnBrisi.Text = CStr(modPomocneFunkcije.LR(159, 0))
        Me.btnIzlaz.Text = CStr(modPomocneFunkcije.LR(56, 1))
        Me.btnPrintajNalog.Caption = CStr(modPomocneFunkcije.LR(1404, 0))
        ' The three printer variants reuse the LR(160, 0) caption and add a fixed suffix in
        ' parentheses.
        Me.btnPrintajBlank.Caption = CStr(modPomocneFunkcije.LR(160, 0)) & " (Blank Grafotisak)"
        Me.btnPrintajDOS.Caption = CStr(modPomocneFunkcije.LR(160, 0)) & " (DOS Grafotisak)"
        Me.btnPrintajDOSPostavke.Caption = CStr(modPomocneFunkcije.LR(160, 0)) & " (DOS) " & CStr(modPomocneFunkcije.LR(2884, -1))
        Me.btnPrintajEpson.Caption = CStr(modPomocneFunkcije.LR(160, 0)) & " (Epson Grafotisak)"
        ' Grid Kolone
        Me.colVI_UPLATIO.Caption = CStr(modPomocneFunkcije.LR(707, -1))
        Me.colVI_SVRHA.Caption = CStr(modPomocneFunkcije.LR(689, -1))
        Me.colVI_PRIM.Caption = CStr(modPomocneFunkcije.LR(690, -1))
        Me.colVI_MJESTO.Caption = CStr(modPomocneFunkcije.LR(691, -1))
        Me.colVI_DATUM.Caption = CStr(modPomocneFunkcije.LR(261, -1))
        Me.colVI_RAC1.Caption = CStr(modPomocneFunkcije.LR(692, -1))
        Me.colVI_RAC2.Caption = CStr(modPomocneFunkcije.LR(693, -1))
        ' The currency caption is fixed text, not an LR lookup.
        Me.colVI_KM.Caption = "KM"
        Me.colVI_HITNO.Caption = CStr(modPomocneFunkcije.LR(694, -1))
        Me.colVI_BPO.Caption = CStr(modPomocneFunkcije.LR(695, -1))
        Me.colVI_VRSTAU.Caption = CStr(modPomocneFunkcije.LR(696, -1))
        Me.colVI_VRSTAP.Caption = CStr(modPomocneFunkcije.LR(697, -1))
        Me.colVI_OPCINA.Caption = CStr(modPomocneFunkcije.LR(700, -1))
        Me.colVI_BUORG.Caption = CStr(modPomocneFunkcije.LR(698, -1))
        Me.colVI_PNB.Caption = CStr(modPomocneFunkcije.LR(699, -1))
        Me.colVI_OD.Caption = CStr(modPomocneFunkcije.LR(701, -1))
        Me.colVI_DO.Caption = CStr(modPomocneFunkcije.LR(609, -1))
        Me.colVI_SELECT.Caption = "P"
        Me.colVI_TIP.Caption = CStr(modPomocneFunkcije.LR(2637, -1))
        'Form labele
        Me.lblVI_UPLATIO.Text = CStr(modPomocneFunkcije.LR(688, -1))
        Me.lblVI_SVRHA.Text = CStr(modPomocneFunkcije.LR(689, -1))
        Me.lblVI_PRIM.Text = CStr(modPomocneFunkcije.LR(690, -1))
        Me.lblVI_MJESTO.Text = CStr(modPomocneFunkcije.LR(691, -1))
        Me.lblVI_DATUM.Text = CStr(modPomocneFunkcije.LR(261, -1))
        Me.lblVI_RAC1.Text = CStr(modPomocneFunkcije.LR(692, -1))
        Me.lblVI_RAC2.Text = CStr(modPomocneFunkcije.LR(693, -1))
        Me.lblVI_KM.Text = "KM"
        Me.lblVI_HITNO.Text = CStr(modPomocneFunkcije.LR(694, -1))
        Me.lblVI_BPO.Text = CStr(modPomocneFunkcije.LR(695, -1))
        Me.lblVI_VRSTAU.Text = CStr(modPomocneFunkcije.LR(696, -1))
        Me.lblVI_VRSTAP.Text = CStr(modPomocneFunkcije.LR(697, -1))
        Me.lblVI_OPCINA.Text = CStr(modPomocneFunkcije.LR(700, -1))
        Me.lblVI_BUORG.Text = CStr(modPomocneFunkcije.LR(698, -1))
        Me.lblVI_PNB.Text = CStr(modPomocneFunkcije.LR(699, -1))
        Me.lblVI_OD.Text = CStr(modPomocneFunkcije.LR(701, -1))
        Me.lblVI_DO.Text = CStr(modPomocneFunkcije.LR(609, -1))
        Me.lblTipVirmana.Text = CStr(modPomocneFunkcije.LR(2637, -1))
    End Sub
#Region "Centralni buttoni"
    Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    ''' <summary>
    ''' Ako je locked znači da je u pitanju snimanje i vraća na izbornu strukturu, u suprotnom mijenja zakJelo polja za izmjenu
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
        ' A locked window means an edit is in progress, so the same button saves it.
        If isLockedWindow = True Then
            Snimi()
        Else
            Izmjeni()
        End If
    End Sub

    Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        ' Only this button refreshes the selection before printing; the Nalog and Blank menu items
        ' call Printaj directly.
        OsvjeziSelektovane()
        Printaj(0)
    End Sub
    Private Sub btnPrintajNalog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajNalog.ItemClick
        Printaj(1)
    End Sub
    Private Sub btnPrintajBlank_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajBlank.ItemClick
        Printaj(2)
    End Sub
    Private Sub btnPrintajDOSPostavke_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajDOSPostavke.ItemClick
        Try
            ' Any exception from closing a previous instance is ignored, so the window is always
            ' shown again afterwards.
            VirmaniDOS.Close()
        Catch ex As Exception
        End Try
        ' Setting the owner keeps the settings window on top of this form and ties it to this
        ' form's lifetime.
        VirmaniDOS.Owner = Me
        VirmaniDOS.Show()
    End Sub

    Private Sub btnPrintajdos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajDOS.ItemClick
        PrintajDOS()
    End Sub
    Private Sub btnPrintajEpson_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajEpson.ItemClick
        PrintajEpson()
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        'Ako je widn zaključan znači da se želi izaći iz snimanja ili editovanja i pokupljaju se samo prethodno
        If isLockedWindow Then
            ' Cancelling an edit unlocks the window, then recomputes the buttons, because the lock
            ' may have changed their enabled state.
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            ' Closing raises FormClosed, which clears modMain.fVirmani.
            Me.Close()
        End If
    End Sub
#End Region
#End Region

#Region "Popunjava ostale i pomoćne komponente"
    Private Sub PopulateGrid()
        ' The data source is replaced on every call.
        GControl.DataSource = classVirmani.PopulateGrid
        If Not PostavioSelektirano Then ' Samo prvi put kada se puni forma uključuje selektiranje
            ' The check-mark column is created once and moved to the first visible position.
            selektiranO = New GridCheckMarkSelection(GView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            PostavioSelektirano = True
        End If
    End Sub
    Private Sub PopulateCboTipovi()
        ' Adds the eight nizTipova entries in order, where the last five share one base text with
        ' suffixes 1 to 5. Items are appended to whatever the combo already holds, and Load calls
        ' this once.
        For Each un As String In nizTipova
            cboTipVirmana.Properties.Items.Add(un)
        Next
    End Sub
#End Region

#Region "KeyPress, RowClick"

    Private Sub GView_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            ' Unlike RowClick, the key handlers do not check the focused row handle before calling
            ' Brisi or Izmjeni.
            Case Keys.Delete
                Brisi()
            Case Keys.Enter
                Izmjeni()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left-button double (or more) click counts; And evaluates both conditions.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative handles belong to non-data rows such as group rows or the new-item row, so
            ' clicks on them do not open an edit.
            If e.RowHandle >= 0 Then   'Ako je koordinata svaka druga od upisa u Add mode
                Izmjeni()
            End If
        End If
    End Sub
#End Region
End Class
