' Sets up the form: the constructor restores saved user settings and records the edit button's
' offset from the new button, while the Load handler fills the grid, resources and options combo,
' with isLoading set throughout.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Partial Public Class PutniInoForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_PutniInoForm_GV.xml"
    Dim myTip As String = LR(655, -1)
    Dim myTip2 As String = LR(656, -1)

    Sub New()
        InitializeComponent()

        LoadUserSettings()

        ' Original top of the btnIzmjeni
        originalIzmjeniTop = btnIzmjeni.Location.Y - btnNovi.Location.Y

    End Sub

    Private Sub PutniInoForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1805)
        ' Cancelling stops the default help-cursor behaviour after the help topic opens.
        e.Cancel = True
    End Sub

    Private Sub PutniInoForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' isLoading stays True across every fill step and is cleared only at the end.
        isLoading = True

        ' prvo napuni listu
        GView.SetRowCellValue(-2147483646, colPI_GODINA, Year(Now))

        PopulateGrid()

        isLockedWindow = False

        Resursi()

        PopulateComboOpcije()

        isLoading = False
    End Sub

End Class
