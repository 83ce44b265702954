' Sets up the bank statement import form: it stores a callback delegate, routes the title-bar help
' button to a help topic, and on load fills the option and bank lists, restores saved choices from
' firm settings, zeroes the totals and adds row colouring to the grid. isLoading is True from the
' start of the load routine until its last line.
Option Strict On
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class GKImportIzvoda
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Keeps the delegate in _PopulateGKDnevniCallback; the property has no getter, so it cannot be
    ''' read back through here.
    ''' </summary>
    Public WriteOnly Property PopulateGKDnevniCallback As PopulateGKDnevniDelegat
        Set(value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property

    Private Sub GKImportIzvoda_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(CStr(11010304))
        ' Cancelling stops the form's default help handling after the help topic has been opened.
        e.Cancel = True
    End Sub
    Private Sub GKImportIzvoda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        RESURSI()
        PopulateComboOpcije()
        PopulateCboBanke()
        Try
            cboBanke.SelectedIndex = CInt(FirmaSettings()(FirmaSettingsEnum.ImportIzvoda_Index.ToString).Value1)
            rgPromet.SelectedIndex = CInt(FirmaSettings()(FirmaSettingsEnum.ImportIzvoda_Tip.ToString).Value1)
            ' Reads Value2 of the same ImportIzvoda_Tip entry whose Value1 sets rgPromet.
            cePrepisiPartnera.Checked = Boolean.Parse(FirmaSettings()(FirmaSettingsEnum.ImportIzvoda_Tip.ToString).Value2)
        Catch ex As Exception
            cboBanke.SelectedIndex = 0
            rgPromet.SelectedIndex = 0
            cePrepisiPartnera.Checked = False
        End Try
        lbnUKorist.Text = CStr(FMDec(0D, 2))
        lbnNaTeret.Text = CStr(FMDec(0D, 2))
        lbnSaldo.Text = CStr(FMDec(0D, 2))
        lblPrijedlogVN.Text = String.Empty
        lblPrijedlogKontaIzvoda.Text = String.Empty

        ' Rows with Nauceno 1 get a yellow gradient and rows with 2 a salmon one; any other value
        ' keeps the default look.
        Dim styleFormatCondition1 As New StyleFormatCondition()
        styleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Yellow
        styleFormatCondition1.Appearance.BackColor2 = System.Drawing.Color.YellowGreen
        styleFormatCondition1.Appearance.Options.UseBackColor = True
        styleFormatCondition1.ApplyToRow = True
        styleFormatCondition1.Column = colNauceno
        styleFormatCondition1.Condition = FormatConditionEnum.Expression
        styleFormatCondition1.Expression = "[Nauceno] = 1"

        Dim styleFormatCondition2 As New StyleFormatCondition()
        styleFormatCondition2.Appearance.BackColor = System.Drawing.Color.SeaShell
        styleFormatCondition2.Appearance.BackColor2 = System.Drawing.Color.LightSalmon
        styleFormatCondition2.Appearance.Options.UseBackColor = True
        styleFormatCondition2.ApplyToRow = True
        styleFormatCondition2.Column = colNauceno
        styleFormatCondition2.Condition = FormatConditionEnum.Expression
        styleFormatCondition2.Expression = "[Nauceno] = 2"

        gView.FormatConditions.AddRange(New StyleFormatCondition() {styleFormatCondition1, styleFormatCondition2})

        isLoading = False
    End Sub
End Class
