Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class RealUgovoriForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the form in a fixed order: lookup sources first, then the contract grid, the detail
    ''' grids, the mail settings and the buttons, and finally hides the unused pages.
    ''' </summary>
    Private Sub RealUgovoriForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' isLoading stays True only while resources, the object grid and the lookup lists are
        ' filled; it is cleared before any grid showing contract data is populated.
        isLoading = True

        Resursi()

        PopulateGridObjekti()
        PopulateCBO()

        isLockedWindow = False     'locked za otkljucati formu za promjene

        isLoading = False

        PopulateGrid()              'Grid RealUgovori

        PopulateGridPoslovni()      'Grid Bilateral
        PopulateGridEuroStat()      'Grid Eurostat
        PopulateGridDokumenti()     'Grid Dokumenti
        PopulateGridAlerti()        'Grid Alerti

        ' Mail settings are read only while myPosiljalac is empty, so a sender that is already set
        ' is kept and not read again.
        If myPosiljalac = "" Then 'punjenje hostname, direktorija baze i lozinke za slanje emaila iz user settings
            LoadUserSettings()
        End If
        PopulateComboOpcije()
        ' Kept after all fill steps; moving it earlier would run it before the grids hold their
        ' rows.
        ButtonsEnabled()

        ' These pages and col_OstaleUsluge are hidden on every load, whatever the designer sets,
        ' so showing them again needs a change here.
        xTPOstaleUsluge.PageVisible = False
        xTPPrihodi.PageVisible = False

        col_OstaleUsluge.Visible = False

    End Sub

    Private Sub Me_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each object is checked for Nothing so closing still works when it was never created;
        ' dvMain is released before dsMain.
        If Not dvMain Is Nothing Then dvMain.Dispose()
        If Not dsMain Is Nothing Then dsMain.Dispose()
    End Sub

End Class
