' Presents three linked grids, where the first grid's focused row supplies the ID that fills the
' second, and the second's focused row fills the third. Load fills that chain starting at row 0
' while isLoading is True. ButtonsEnabled sets the edit and new buttons from the row counts of
' dvDrzave, dvKantoni and dvOpcine. Offline mode and the Sifrarnici rights level can then only
' disable them further. Closing disposes whichever of the three views exist.
Partial Public Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim isDKO As Integer = 0
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_DrzaveKantoniOpcineForm_GV.xml"
    ''' <summary>
    ''' Filter expressions, one per grid level, that keep rows whose flag column is non-zero.
    ''' </summary>
    Dim myFilterDrzave As String = "DR_AKTIVNO <> 0"
    Dim myFilterKantoni As String = "K_AKTIVNO <> 0"
    Dim myFilterOpcine As String = "G_AKTIVNO <> 0"
    Dim myTip1 = LR(238)
    Dim myTip11 = LR(239)
    Dim myTip2 = LR(236)
    Dim myTip22 = LR(237)
    Dim myTip3 = LR(234)
    Dim myTip33 = LR(235)
    Dim nizEntiteta() As String = {"Federacija", "Republika Srpska", "Brčko Distrikt", "Ostalo"}
    Dim cDKO As New classDrzaveKantoniOpcine

    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
    End Sub

    Private Sub DrzaveKantoniOpcineForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The lower views are built only when the chain is filled, so they may be Nothing here.
        If dvDrzave IsNot Nothing Then
            dvDrzave.Dispose()
        End If
        If dvKantoni IsNot Nothing Then
            dvKantoni.Dispose()
        End If
        If dvOpcine IsNot Nothing Then
            dvOpcine.Dispose()
        End If
    End Sub
    Private Sub DrzaveKantoniOpcineForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Call HelpPoziv(PoglavljeHelpa.Sifrarnici_OpcineDrzave)
        ' Cancelling stops WinForms from entering its context-help cursor mode after the help is
        ' shown.
        e.Cancel = True
    End Sub
    Private Sub DrzaveKantoniOpcineForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Check_Available("tblDrzave,tblKantoni,tblGradovi")
        ' Stays True until the end of Load, so code that checks it can tell population apart from
        ' user actions.
        isLoading = True

        Call PopulateGridDrzava()
        ' With no rows in the first grid, the other two grids stay unfilled and their views stay
        ' Nothing.
        If GViewDrzave.RowCount > 0 Then
            GViewDrzave.SelectRow(0)
            GViewDrzave.FocusedRowHandle = 0
            myDrzava = CInt(GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colDRZAVA_ID))
            Call PopulateGridKantona(myDrzava)
            myKanton = CInt(GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colKANTON_ID))
            Call PopulateGridOpcina(myKanton)
        End If

        isLockedWindow = False
        Call Resursi()
        Call PopulateComboOpcije()
        Call PopulateCboEntiteti()
        isLoading = False
    End Sub
    Private Sub ButtonsEnabled()
        ' dvDrzave has no Nothing check, so this must run after PopulateGridDrzava has built it.
        If dvDrzave.Count = 0 Then
            btnIzmjeniDrzavu.Enabled = False
            btnPrintaj.Enabled = False
            btnNoviKanton.Enabled = False
        Else
            btnIzmjeniDrzavu.Enabled = True
            btnPrintaj.Enabled = True
            btnNoviKanton.Enabled = True
        End If

        If dvKantoni IsNot Nothing Then
            If dvKantoni.Count = 0 Then
                btnIzmjeniKanton.Enabled = False
            Else
                btnIzmjeniKanton.Enabled = True
            End If
        Else
            btnIzmjeniKanton.Enabled = False
        End If

        If dvOpcine IsNot Nothing Then
            If dvOpcine.Count = 0 Then
                btnIzmjeniGrad.Enabled = False
            Else
                btnIzmjeniGrad.Enabled = True
            End If
        Else
            btnIzmjeniGrad.Enabled = False
        End If

        'KAKO NEMA ONLINE OPCIJA, SVE JE ZATVORENO
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeniGrad.Enabled = False
            btnNoviGrad.Enabled = False
            btnIzmjeniKanton.Enabled = False
            btnNoviKanton.Enabled = False
            btnIzmjeniDrzavu.Enabled = False
            btnNovaDrzava.Enabled = False
        End If

        'Automatsko zatvaranje zbog prava pristupa
        If modMain.GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
            btnIzmjeniGrad.Enabled = False
            btnNoviGrad.Enabled = False
            btnIzmjeniKanton.Enabled = False
            btnNoviKanton.Enabled = False
            btnIzmjeniDrzavu.Enabled = False
            btnNovaDrzava.Enabled = False
        Else
            If modMain.GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then
                btnIzmjeniGrad.Enabled = False
                btnIzmjeniKanton.Enabled = False
                btnIzmjeniDrzavu.Enabled = False
            Else
                If modMain.GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then
                Else
                    If modMain.GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then
                        btnIzmjeniGrad.Enabled = False
                        btnIzmjeniKanton.Enabled = False
                        btnIzmjeniDrzavu.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub
End Class
