' Sets up the form on load and dispatches its options menu. The Load handler fills the options
' lookup, the grid and the status combo while myLoading is True, so the options handler ignores
' edits raised during setup. Once loaded, picking an entry in cboOpcije runs one routine chosen by
' its ID and then clears the selection. Ctrl+K gives a direct route to the address print.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Drawing.Printing
Imports System.Xml
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns

Partial Public Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' myLoading starts True, so any EditValueChanged raised before Load finishes is ignored.
    ''' putDoXML is an XML file path under the user's Documents folder.
    ''' </summary>
    Private myID As Int32 = -1 : Private myLoading As Boolean = True : Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_FiskalizacijaForm_GV.xml"
    Private isLockedWindow As Boolean = False
    Private myRowIndex As Integer = 0

    Private Sub FiskalizacijaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The flag is cleared only after all three populate calls, so the combos can be bound
        ' without their handlers acting.
        myLoading = True : PopulateComboOpcije() : PopulateGrid() : PopulateCboStatus() : isLockedWindow = False : myLoading = False
        cm_FolderOtkaz.Visible = False
        cm_KreirajFolder.Visible = False
    End Sub

    Public Sub New()
        InitializeComponent() : LoadUserSettings()
    End Sub

    Private Sub FiskalizacijaForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+K calls Printaj_Adresu with True, whereas menu entry 12 passes False. KeyDown
        ' reaches the form only if KeyPreview is enabled or the form itself has focus.
        If e.Control AndAlso e.KeyCode = Keys.K Then Printaj_Adresu(True)
    End Sub

    Private Sub PopulateComboOpcije()
        ' The ID column is Int16, but the handler compares the value as text, so ID 3 arrives as
        ' "3". Each row's ID must match a Case in cboOpcije_EditValueChanged, or picking it does
        ' nothing.
        Dim tableOpcije As New DataTable("Opcije") : tableOpcije.Columns.Add("ID", Type.GetType("System.Int16")) : tableOpcije.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim row As DataRow = tableOpcije.NewRow() : row("ID") = 0 : row("Naziv") = LR(61, -1) : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 1 : row("Naziv") = LR(62, -1) : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 2 : row("Naziv") = LR(138, -1) : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 3 : row("Naziv") = "Broj Uređaja - SVI" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 4 : row("Naziv") = "Broj Uređaja - FISKALIZOVAN" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 5 : row("Naziv") = "Dupli IBFU" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 6 : row("Naziv") = "Broj Uređaja - po Tipu AKTIVNI" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 7 : row("Naziv") = "Broj Uređaja - po Tipu NEAKTIVNI" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 8 : row("Naziv") = "Lista" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 9 : row("Naziv") = "Obrazac: Preuzimanje na Servis" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 10 : row("Naziv") = "Izvještaj: Na Servisu" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 11 : row("Naziv") = "Pripremi e-Mail Adrese" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 12 : row("Naziv") = "Printaj Adresu (23x11)" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 13 : row("Naziv") = "Detach" : tableOpcije.Rows.Add(row)
        row = tableOpcije.NewRow() : row("ID") = 14 : row("Naziv") = "Obrazac: Povrat Uređaja" : tableOpcije.Rows.Add(row)
        cboOpcije.Properties.DataSource = tableOpcije : cboOpcije.Properties.DisplayMember = "Naziv" : cboOpcije.Properties.ValueMember = "ID"
        ' Only the Naziv column is shown in the drop-down, 60 pixels wide.
        Dim LookUp As New LookUpColumnInfo("Naziv", "Naziv", 60) : cboOpcije.Properties.Columns.Add(LookUp)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If myLoading = True Then Exit Sub
        ' Clearing EditValue at the end raises this event again. The Nothing check makes that
        ' second pass return at once.
        Dim Value = cboOpcije.EditValue : If Value Is Nothing Then Exit Sub
        Dim V As String = Value.ToString()
        Select Case V
            Case "0" : SaveUserSettings()
            Case "1" : DeleteUserSettings()
            ' Places the column chooser to the right of the grid, shifted by the form's Left, and
            ' 300 pixels below the grid's top.
            Case "2" : GView.ColumnsCustomization(New Point((GControl.Width) + Left, Top + GControl.Top + 300))
            Case "3" : Broj_Uredjaja("")
            Case "4" : Broj_Uredjaja("FISKALIZOVAN")
            Case "5" : Dupli_IBFU()
            Case "6" : Broj_Uredjaja_po_Tipu(True)
            Case "7" : Broj_Uredjaja_po_Tipu(False)
            Case "8" : Lista()
            ' Options 9 and 14 share one routine, passing 0 or 1 to choose which form to produce.
            Case "9" : Preuzimanje_na_Servis(0)
            Case "10" : Uredjaji_na_Servisu()
            Case "11" : Pripremi_Email_Adrese()
            Case "12" : Printaj_Adresu(False)
            ' Detaching removes the form from its MDI parent but keeps fmain as its owner, so it
            ' floats while staying tied to that window.
            Case "13" : MdiParent = Nothing : Owner = fmain
            Case "14" : Preuzimanje_na_Servis(1)
        End Select
        ' Resetting lets the user pick the same option again, because re-choosing an unchanged
        ' value raises no change event.
        cboOpcije.EditValue = Nothing
    End Sub

End Class
