' Context-menu actions for the CRM form: deleting a task and its linked document, printing the
' journal and contact grids, assigning contacts to partners or releasing them, and switching the
' contact list filter. Every action works on whichever row is focused in GVTasks, GVPartneri or
' GVKontakti when the menu item is clicked. Task deletion must call _BrisiDoc before the row
' leaves the grid, because _BrisiDoc reads the document path from the focused row. The contact
' filter keeps its state in MySlobodni between clicks.
Imports DevExpress.XtraEditors
Partial Public Class CRMForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Enumerations"
    Public Enum enmTip As Short          ' Tip unosa 0 - Korespodencija, 1 - Sastanak, 2 - Zadaci, 3 - Dokumenti, 4 - Kampanje, 5 - Proizvodi, 6 - Zabiljeske
        Korespodencija = 0
        Sastanci = 1
        Zadaci = 2
        Dokumenti = 3
        Kampanje = 4
        Proizvodi = 5
        Zabiljeske = 6
    End Enum
#End Region

#Region "Brisi"
    ''' <summary>
    ''' Deletes the focused task only after an ownership check and the user's confirmation, then
    ''' moves focus to the row above it.
    ''' </summary>
    Private Sub _BrisiTask()
        Dim ID As Integer, RHTask As Integer = 0

        ' Int32.MinValue is the DevExpress handle for no focused row, and -2147483646 is the
        ' handle of the auto-filter row, so neither case is deleted.
        If GVTasks.FocusedRowHandle <> Int32.MinValue And GVTasks.FocusedRowHandle <> -2147483646 Then
            ' Only the user whose first name and surname, joined by a space, match the row's user
            ' column may delete the task.
            If GVTasks.GetFocusedRowCellValue(cotUSERNAME) <> GetUser.Ime & " " & GetUser.Prezime Then
                WarningMessage("Nije dozvoljeno")
                Exit Sub
            End If

            ID = GVTasks.GetFocusedRowCellValue(cotCRM_ID)
            ShowYesNo(LR(2362, -1) & " " & GVTasks.GetFocusedRowCellValue(cotCRM_NAPOMENA), "", LR(21, -1), False)

            ' ShowYesNo stores the answer in gYesNo, so answering No leaves both the grid and the
            ' stored data unchanged.
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            ' Runs while the task row is still focused, because _BrisiDoc takes its path from the
            ' focused row.
            _BrisiDoc()

            ' The handle is kept so focus can go back to the neighbouring row once this one is
            ' removed.
            RHTask = GVTasks.FocusedRowHandle
            CRM_BrisiTask(ID)
            GVTasks.DeleteRow(RHTask)

            ' For example, deleting the row with handle 3 selects and focuses handle 2, but
            ' deleting handle 0 leaves focus where the grid puts it.
            If RHTask > 0 And GVTasks.RowCount > 0 Then
                GVTasks.ClearSelection()
                GVTasks.SelectRow(RHTask - 1)
                GVTasks.FocusedRowHandle = RHTask - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits the stored "location/name" value at the first slash and asks the document manager to
    ''' delete that file, so "Local/report.pdf" gives location "Local" and name "report.pdf". An
    ''' empty or blank value skips the deletion.
    ''' </summary>
    Private Sub _BrisiDoc()
        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = GCTasks.FocusedView
        Dim sFileName As String = NullToPrazno(GV.GetRowCellValue(GV.FocusedRowHandle, cotCRM_DDC))
        Dim iIndex As Integer
        Dim sLocation As String
        Dim sDocName As String

        If String.IsNullOrWhiteSpace(sFileName) Then Exit Sub

        ' kod brisanja rows vodimo racuna da li jge tip dokumenta lokalni ili jaz

        iIndex = sFileName.IndexOf("/")
        sLocation = sFileName.Substring(0, iIndex)

        sDocName = sFileName.Substring(iIndex + 1)

        sFileName = String.Empty

        sFileName = classDocumentManager.DeleteDocument(sLocation, sDocName)
    End Sub
#End Region

#Region "Journal Events"

    Private Sub cm_journal_printaj_Click(sender As Object, e As EventArgs) Handles cm_journal_printaj.Click
        MsgBox("Under Construction")
    End Sub

    Private Sub cm_journal_email_Click(sender As Object, e As EventArgs) Handles cm_journal_email.Click
        MsgBox("Under Construction")
    End Sub

    Private Sub cm_journal_printajlistu_Click(sender As Object, e As EventArgs) Handles cm_journal_printajlistu.Click
        Dim sHeader1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim sHeader2 As String = "CRM"
        Dim sHeader3 As String = LR(2995, -1)
        Dim sFooter1 = My.Application.Info.Copyright
        ' The bracketed text is a DevExpress page-info placeholder, filled in as the current page
        ' and total page count.
        Dim sFooter2 As String = "[Page # of Pages #]"
        ' The footer shows the first name and surname initial.
        Dim sFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' When the company setting DatumNaDokumentima is on, the current date and time are added
        ' after the user initials.
        If GetFirma.DatumNaDokumentima Then
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PCL_Journal.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Clearing first stops repeated prints from piling up extra header and footer lines.
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Header.Content.AddRange(New String() {sHeader1, sHeader2, sHeader3})
        pageHF.Footer.Content.AddRange(New String() {sFooter1, sFooter2, sFooter3})

        ' The document is built after the header and footer are set, so the preview shows them.
        PCL_Journal.CreateDocument()

        PCL_Journal.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

#End Region

#Region "Kontakti Menu"
    ''' <summary>
    ''' Assigns the focused contact to the focused partner, and does nothing unless both codes are
    ''' non-empty.
    ''' </summary>
    Private Sub cm_kontakti_Dodaj_Click(sender As Object, e As EventArgs) Handles cm_kontakti_Dodaj.Click
        Dim sPartner As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))
        Dim sKontakt As String

        If sPartner = "" Then Exit Sub
        If sPartner = Nothing Then Exit Sub

        sKontakt = NullToPrazno(GVKontakti.GetFocusedRowCellValue(cokP_SIFRA))
        If sKontakt = "" Then Exit Sub
        If sKontakt = Nothing Then Exit Sub

        CRM_Kontakti_ZaduziRazduzi(sKontakt, sPartner)

    End Sub

    ''' <summary>
    ''' Passing an empty partner code to the same routine releases the contact from its partner.
    ''' </summary>
    Private Sub cm_konkatki_razduzi_Click(sender As Object, e As EventArgs) Handles cm_konkatki_razduzi.Click
        Dim sPartner As String = ""
        Dim sKontakt As String

        sKontakt = NullToPrazno(GVKontakti.GetFocusedRowCellValue(cokP_SIFRA))
        If sKontakt = "" Then Exit Sub
        If sKontakt = Nothing Then Exit Sub

        CRM_Kontakti_ZaduziRazduzi(sKontakt, sPartner)

    End Sub

    Private Sub cm_kontakti_kolone_Click(sender As Object, e As EventArgs) Handles cm_kontakti_kolone.Click
        ' Opens the column chooser just right of the contacts grid, 300 pixels below the grid's
        ' top.
        GVKontakti.ColumnsCustomization(New Point(GCKontakti.Width + Left, Top + GCKontakti.Top + 300))
    End Sub

    Private Sub cm_kontakti_novi_Click(sender As Object, e As EventArgs) Handles cm_kontakti_novi.Click
        MsgBox("Under Construction")
    End Sub

    Private Sub cm_kontakti_izmjeni_Click(sender As Object, e As EventArgs) Handles cm_kontakti_izmjeni.Click
        MsgBox("Under Construction")
    End Sub

    Private Sub cm_kontakti_printaj_Click(sender As Object, e As EventArgs) Handles cm_kontakti_printaj.Click
        Dim sHeader1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim sHeader2 As String = "CRM"
        Dim sHeader3 As String = LR(289, -1)
        Dim sFooter1 = My.Application.Info.Copyright
        Dim sFooter2 As String = "[Page # of Pages #]"
        Dim sFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima Then
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PCL_Kontakti.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Header.Content.AddRange(New String() {sHeader1, sHeader2, sHeader3})
        pageHF.Footer.Content.AddRange(New String() {sFooter1, sFooter2, sFooter3})

        PCL_Kontakti.CreateDocument()

        PCL_Kontakti.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Switches MySlobodni between 0 and 1, so any non-zero value becomes 0, then reloads the
    ''' contacts grid with the new filter value.
    ''' </summary>
    Private Sub cm_kontakti_slobodni_Click(sender As Object, e As EventArgs) Handles cm_kontakti_slobodni.Click

        If MySlobodni = 0 Then 'invertuj logiku
            MySlobodni = 1
        Else
            MySlobodni = 0
        End If

        PopulateGVKontakti(MySlobodni)
    End Sub

#End Region

End Class
