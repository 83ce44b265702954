' A picker form lists partners of one type from a shared cache in a grid and hands the chosen
' partner's code and name back to the caller. On load it sets localized captions first and then
' binds a filtered, sorted view of the cache. Enter, a left double-click on a data row, or the
' transfer button all lead to one selection step. That step reports the focused row through a
' callback the caller may set, marks the dialog result OK and closes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Public Class FaktureVozaci
    ' Items
    Dim dvMain As DataView
    ''' <summary>
    ''' Set by the caller through the write-only property; if it stays Nothing, a selection only
    ''' closes the form with OK.
    ''' </summary>
    Dim _SetPartnerCallBack As SetPartnerDelegat

    Public WriteOnly Property SetPartnerCallBack() As SetPartnerDelegat
        Set(ByVal Value As SetPartnerDelegat)
            _SetPartnerCallBack = Value
        End Set
    End Property

#Region "FORM"

    '---------------------------------------------------------------------------------------
    ' Procedure : FaktureVozaci_Load
    '---------------------------------------------------------------------------------------
    Private Sub FaktureVozaci_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Resursi()
        PopulateGrid()

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : Resursi
    '---------------------------------------------------------------------------------------
    Private Sub Resursi()

        Me.Text = LR(367)

        btnIzlaz.Text = LR(15)
        btnPrenesi.Text = LR(2224)

        colP_SIFRA.Caption = LR(181)
        ' The window title and the name column share resource 367.
        colP_NAZIV.Caption = LR(367)

    End Sub
#End Region

#Region "LOAD DATA"
    '---------------------------------------------------------------------------------------
    ' Procedure : PopulateGrid
    '---------------------------------------------------------------------------------------
    Friend Sub PopulateGrid()

        SetHourGlass(True)

        ' A fresh DataView is built on each call, so its filter and sort do not change the cached
        ' table or other views of it.
        dvMain = New DataView(classPartneri.cachePartneri)
        ' Only rows with P_TIP equal to 256 are shown, ordered by name ascending.
        dvMain.RowFilter = "P_TIP=256"
        dvMain.Sort = "P_NAZIV"
        GCC.DataSource = dvMain

        SetHourGlass(False)

    End Sub
#End Region

#Region "GRID EVENTS"
    '---------------------------------------------------------------------------------------
    ' Procedure : GView_KeyDown
    '---------------------------------------------------------------------------------------
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Prenesi()
        End Select
    End Sub
#End Region

#Region "IZLAZ"
    '---------------------------------------------------------------------------------------
    ' Procedure : btnIzlaz_Click
    '---------------------------------------------------------------------------------------
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
#End Region

#Region "PRENESI NOSIOCA"
    '---------------------------------------------------------------------------------------
    ' Procedure : GView_RowClick
    '---------------------------------------------------------------------------------------
    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        ' Only a left-button click with two or more clicks counts, and negative row handles, which
        ' are not data rows, are ignored.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Prenesi()
            End If
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : btnPrenesi_Click
    '---------------------------------------------------------------------------------------
    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        Prenesi()
    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : Prenesi
    '---------------------------------------------------------------------------------------
    Private Sub Prenesi()
        ' This guard skips the step when no row is focused or the filter leaves the grid empty, so
        ' no cell values are read from an invalid handle.
        If GView.FocusedRowHandle >= 0 AndAlso GView.RowCount <> 0 Then
            Dim Sifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colP_SIFRA).ToString
            Dim Naziv As String = GView.GetRowCellValue(GView.FocusedRowHandle, colP_NAZIV).ToString

            ' Setting OK lets a ShowDialog caller tell a selection apart from closing through the
            ' exit button.
            Me.DialogResult = Windows.Forms.DialogResult.OK

            ' set partner
            If _SetPartnerCallBack IsNot Nothing Then _SetPartnerCallBack.Invoke(Sifra, Naziv)

            ' The callback has already run, so the partner is delivered before the form closes.
            Me.Close()
        End If
    End Sub

#End Region


End Class
