' Sets up a work order form that shows a header grid and a line grid on two panels stacked at the
' top left of the client area. The constructor builds shared structures once, sets two XML file
' paths under the user's Documents folder, loads user settings and applies decimal formats. It
' also hides cost and margin fields when the current user's rights for the selected company lack
' Profit. Load marks the form as loading and runs its setup routines in a fixed order. Ctrl+P
' prints, and closing releases the three tables.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These stay empty until the constructor fills them with paths in My Documents.
    ''' </summary>
    Dim putDoXMLFaz As String = "", putDoXMLFas As String = ""

    ''' <summary>
    ''' Header and line tables, plus the one below, live as long as the form and are cleared and
    ''' disposed in FormClosed.
    ''' </summary>
    Dim dtZag As New DataTable, dtSta As New DataTable

    ''' <summary>
    ''' Reset to 0 on every Load.
    ''' </summary>
    Private myPRIKAZ As Integer = 0
    Dim isPrintano As Boolean = False
    Dim dtTLV As New DataTable

    Private Sub RadniNalogForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Works only if the form sees key events before its child controls do.
        If e.Control AndAlso e.KeyCode = Keys.P Then
            Printaj(True, 0, False)
        End If
    End Sub

    Private Sub RadniNalogForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Set before the setup calls. This file never sets it back to False.
        isLoading = True
        myPRIKAZ = 0

        Resursi()

        PopulateCboGodina()

        PopulateTLV()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' CreateStructure runs only while cachoRM_Created is False, so forms opened later can skip
        ' it.
        If Not cachoRM_Created Then
            CreateStructure()
        End If

        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RNZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RNSta.xml"

        LoadUserSettings()

        ' Read after InitializeComponent, so it holds the designer's row colour rather than a
        ' colour set at run time.
        _DefBGColor = GVZag.Appearance.Row.BackColor

        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)

        ' Both panels get the full client size at the same origin, so they overlap and only one
        ' can be seen at a time.
        pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)

        'formatiranje prikaza decimala
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        ' The decimals come from globals. For example, if gNC is 4 the format is "n4", which shows
        ' 1234.5 as 1,234.5000.
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        ceNC.Properties.DisplayFormat.FormatString = "n" & gNC
        ceNC.Properties.EditFormat.FormatString = "n" & gNC
        ceNC.Properties.Mask.EditMask = "n" & gNC
        ceNC.Properties.Precision = gNC
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK
        ' The quantity coefficient always uses three decimals, whatever the globals hold.
        ceKoeficijentKolicine.Properties.DisplayFormat.FormatString = "n3"
        ceKoeficijentKolicine.Properties.EditFormat.FormatString = "n3"
        ceKoeficijentKolicine.Properties.Mask.EditMask = "n3"
        ceKoeficijentKolicine.Properties.Precision = 3

        ceMarza.Properties.DisplayFormat.FormatString = "n" & gZ
        ceMarza.Properties.EditFormat.FormatString = "n" & gZ
        ceMarza.Properties.Mask.EditMask = "n" & gZ
        ceMarza.Properties.Precision = gZ
        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPC.Properties.EditFormat.FormatString = "n" & gZ
        ceVPC.Properties.Mask.EditMask = "n" & gZ
        ceVPC.Properties.Precision = gZ


        'rad s licencom za lom poslova
        If (ImaLicencuLomPoslova()) Then
            'prikaz koeficijenta kolicine (broja komada)
            lblKoeficijentKolicine.Visible = 1
            ' The value 1 is converted to True.
            ceKoeficijentKolicine.Visible = 1
        End If

        ' Columns are hidden and also removed from the customization form, so the user cannot show
        ' them again from the column chooser.
        If GetUser.UserRights(gFirmaGUID).Profit = False Then
            colRMS_NC.Visible = 0
            colRMS_IZLAZNV.Visible = 0
            colRMS_NC.OptionsColumn.ShowInCustomizationForm = 0
            colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = 0

            colRMS_NC2.Visible = 0
            colRMS_MARZA2.Visible = 0
            colRMS_NC2.OptionsColumn.ShowInCustomizationForm = 0
            colRMS_MARZA2.OptionsColumn.ShowInCustomizationForm = 0

            lblNC.Visible = False
            lblMarza.Visible = False
            ceNC.Visible = False
            ceMarza.Visible = False

            btnKalkulacija.Enabled = 0
            btnKalkulacijeL.Enabled = 0
            btnKalkulacijaMPC.Enabled = 0
        End If

    End Sub
    Private Sub RadniNalogForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        HelpPoziv(1409)
        ' Cancelling stops the default help behaviour after the custom help call.
        e.Cancel = True
    End Sub

    Private Sub RadniNalogForm_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Each table is cleared and then disposed, and a Nothing table is skipped.
        If Not (dtZag Is Nothing) Then
            dtZag.Clear()
            dtZag.Dispose()
        End If
        If Not (dtSta Is Nothing) Then
            dtSta.Clear()
            dtSta.Dispose()
        End If
        If Not (dtTLV Is Nothing) Then
            dtTLV.Clear()
            dtTLV.Dispose()
        End If

    End Sub
    Private Sub RadniNalogForm_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        isLoading = True
    End Sub
End Class
