' A form that loads its settings when built, fills its lists, grid and defaults when first shown,
' and opens a separate help topic for each of KUF and KIF. MyPosiljalac picks both the help topic
' and whether txtDOK can be edited. Both loading flags stay True while setup runs.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Data


Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend MyPosiljalac As String = ""
    ''' <summary>
    ''' The layout file path is built by adding a fixed file name to the user's Documents folder.
    ''' </summary>
    Private isLoading As Boolean = True, putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KUFKIFForm_GV.xml", MyIndex As Integer = 0
    Private isLoadingBoje As Boolean = True, isBojaMode As Boolean = False
    Private nizMjeseci As String() = {LR(253, -1), LR(801, -1), LR(802, -1), LR(803, -1), LR(804, -1), LR(805, -1), LR(806, -1), LR(807, -1), LR(808, -1), LR(809, -1), LR(810, -1), LR(811, -1), LR(812, -1)}
    ''' <summary>
    ''' Eight labels, each prefixed with a letter from "A. " to "H. ".
    ''' </summary>
    Private nizPerioda As String() = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    Private _partnerEmail As String = ""
    Private _DDC As String = ""
    Private _DocName As String = ""
    Private _KufKif As String = ""
    Private _Partner As String = ""
    Private _Subject As String = ""
    Private _Body As String = ""

    Private Sub GKKUFKIFForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        If MyPosiljalac = "KUF" Then
            HelpPoziv(1106) ' 1106 za KUF ; 1107 KIF
            ' Setting Cancel keeps the default help handling from running. For any other
            ' MyPosiljalac value it still runs.
            e.Cancel = True
        ElseIf MyPosiljalac = "KIF" Then
            HelpPoziv(1107) ' 1106 za KUF ; 1107 KIF
            e.Cancel = True
        End If
    End Sub


    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
    End Sub

    Private Sub KUFKIFForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoadingBoje = True
        isLoading = True
        Resursi()
        PopulateCBOVrsta()
        PopulateGodine()
        PopulateMjesec()
        PopulateComboOpcije()
        PopulateCBOKnjiga()
        PopulateVN()
        PopulateRepository()
        PopulateGW()
        PopulateComboDPDV()
        ' Defaults runs only after every list is filled, and the periods list follows it.
        Defaults()
        PopulateCboPeriodi()
        ' In this one-line If, the colon makes both assignments depend on the KIF check. Nothing
        ' disables the box again otherwise.
        If MyPosiljalac = "KIF" Then txtDOK.Enabled = True : txtDOK.ReadOnly = False
        isLoading = False
        isLoadingBoje = False
    End Sub

End Class
