' Edits or previews a contract template: a rich-text document plus a type, a name and a secure
' flag, all kept through the CloudAlati web service. On load, the form takes one of two paths set
' by myPrint. In edit mode it fills the type lookup and, for an existing record, reads the stored
' fields before calling LoadBluePrint. In print mode it locks the type and name to myPrint_Tip and
' myPrint_Naziv and calls UcitajKaoPrint. Saving stores the editor's RTF as UTF-16 bytes, reports
' the result through myCallBack and closes the form, while the Next button steps myPageIndex
' through the rows of DT.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Text
Imports DevExpress.Office.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Model

Partial Public Class UgovoriTemplateSingle
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls' events, as btnSnimi
    ''' and btnNext do below.
    ''' </summary>
    Friend WithEvents ToggleDifferentFirstPageItem1 As DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem
    Friend WithEvents ToggleDifferentOddAndEvenPagesItem1 As DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem
    Friend WithEvents ClosePageHeaderFooterItem1 As DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem
    Friend WithEvents HeaderFooterToolsRibbonPageCategory1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory
    Friend WithEvents HeaderFooterToolsDesignRibbonPage1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage
    Friend WithEvents HeaderFooterToolsDesignNavigationRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignNavigationRibbonPageGroup
    Friend WithEvents HeaderFooterToolsDesignOptionsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignOptionsRibbonPageGroup
    Friend WithEvents HeaderFooterToolsDesignCloseRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignCloseRibbonPageGroup
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraRichEdit.UI.FileRibbonPage
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup
    Friend WithEvents HomeRibbonPage1 As DevExpress.XtraRichEdit.UI.HomeRibbonPage
    Friend WithEvents ClipboardRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.FontRibbonPageGroup
    Friend WithEvents ParagraphRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup
    Friend WithEvents StylesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup
    Friend WithEvents EditingRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup
    Friend WithEvents InsertRibbonPage1 As DevExpress.XtraRichEdit.UI.InsertRibbonPage
    Friend WithEvents PagesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PagesRibbonPageGroup
    Friend WithEvents TablesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup
    Friend WithEvents LinksRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup
    Friend WithEvents HeaderFooterRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup
    Friend WithEvents TextRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TextRibbonPageGroup
    Friend WithEvents SymbolsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageBackgroundRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup
    Friend WithEvents MailingsRibbonPage1 As DevExpress.XtraRichEdit.UI.MailingsRibbonPage
    Friend WithEvents MailMergeRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.MailMergeRibbonPageGroup
    Friend WithEvents ViewRibbonPage1 As DevExpress.XtraRichEdit.UI.ViewRibbonPage
    Friend WithEvents DocumentViewsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentViewsRibbonPageGroup
    Friend WithEvents ShowRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ShowRibbonPageGroup
    Friend WithEvents ZoomRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ZoomRibbonPageGroup
    Friend WithEvents RichEditBarController1 As DevExpress.XtraRichEdit.UI.RichEditBarController
    Friend WithEvents lblVrstaDokumenta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTip As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceSecure As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GB As GroupBox

    ''' <summary>
    ''' In both branches isLoading is True while captions, the lookup and the fields are filled, and
    ''' it is cleared before LoadBluePrint or UcitajKaoPrint is called with False.
    ''' </summary>
    Private Sub UgovoriTemplateSingle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If myPrint = False Then
            isLoading = True

            Resursi()

            PopulateCboTipDokumenta()

            If myNew = False Then
                LoadFields()
            Else
                ' A new template loads nothing from the service; its only setup is setting the
                ' first section's paper to A4.
                REC.Document.Sections(0).Page.PaperKind = PaperKind.A4
            End If

            isLoading = False

            LoadBluePrint(False)
        Else
            isLoading = True

            Resursi()
            PopulateCboTipDokumenta()

            ' In print mode, btnSnimi gets another caption because btnSnimi_Click only closes the
            ' form when myPrint is True.
            cboTip.EditValue = myPrint_Tip
            cboTip.Enabled = False

            txtNaziv.Text = myPrint_Naziv
            txtNaziv.Enabled = False

            ceSecure.Visible = False

            btnSnimi.Text = LR(56, -1)

            isLoading = False
            UcitajKaoPrint(False)
        End If
    End Sub
    ''' <summary>
    ''' Each caption comes from LR with a numeric id and -1, and the window title adds " Template"
    ''' to its entry.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(523, -1) + " Template"
        lblVrstaDokumenta.Text = LR(938, -1)
        lblNaziv.Text = LR(336, -1)
        btnSnimi.Text = LR(162, -1)
    End Sub
    ''' <summary>
    ''' The lookup stores the VM column as its value and shows only the DM column, 100 wide, in its
    ''' dropdown.
    ''' </summary>
    Private Sub PopulateCboTipDokumenta()
        Dim dt As DataTable = GetUgovorTemplateTipDT()

        cboTip.Properties.DataSource = dt
        cboTip.Properties.ValueMember = "VM"
        cboTip.Properties.DisplayMember = "DM"

        Dim columnInfo As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        columnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboTip.Properties.Columns.Add(columnInfo)

        ' This default of 0, typed as Short, stays unless LoadFields or print mode sets another
        ' value.
        cboTip.EditValue = CShort(0)
    End Sub
    ''' <summary>
    ''' The service client is built with the auto-login credentials and the CloudAlati endpoint, and
    ''' the Finally block closes it on both success and failure. If the call throws, a warning is
    ''' shown and the controls keep their defaults.
    ''' </summary>
    Private Sub LoadFields()
        Dim ds As New DataSet
        Dim bl As New CloudAlati.CloudAlatiClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim cmdText As String = String.Empty

        Try
            ds = bl.UT_LoadFields(gFirmaGUID, myID)
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            bl.Close()
        End Try
        ' Only the first returned row is read, and an empty result leaves every control as it was.
        If ds.Tables(0).Rows.Count > 0 Then
            cboTip.EditValue = ds.Tables(0).Rows(0).Item("UT_TIP")
            txtNaziv.Text = NullToPrazno(ds.Tables(0).Rows(0).Item("UT_NAZIV"))
            ' A null or 0 in UT_SECURE clears the check box, and any other number sets it.
            If NullToNula(ds.Tables(0).Rows(0).Item("UT_SECURE")) = 0 Then
                ceSecure.Checked = False
            Else
                ceSecure.Checked = True
            End If

            If NullToPrazno(ds.Tables(0).Rows(0).Item("UT_TEMPLATE")) <> "" Then
                Dim R As String = ""
                ' The template is stored as UTF-16 bytes, matching Encoding.Unicode in Snimi, so
                ' the same encoding must be used on both sides.
                R = Encoding.Unicode.GetString(CType(ds.Tables(0).Rows(0).Item("UT_TEMPLATE"), Byte()))
                REC.RtfText = R
            End If
        End If
        ds.Dispose()

        txtNaziv.Select()
        txtNaziv.Focus()
    End Sub
    ''' <summary>
    ''' The form has no separate close button here: in edit mode this button saves, and in print
    ''' mode it just closes.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If myPrint = False Then
            Snimi()
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Each check below overwrites warn and st instead of appending, so when both the name and the
    ''' document are empty, only the document line is shown and REC gets the focus.
    ''' </summary>
    Private Sub Snimi()

        Dim warn As String = ""
        Dim st As Control = Nothing

        If txtNaziv.Text = "" Then
            warn = LR(176, -1) + vbCrLf
            warn += " - " + lblNaziv.Text + vbCrLf

            st = txtNaziv
        End If
        If REC.Text = "" Then
            warn = LR(176, -1) + vbCrLf
            warn += " - RFT" + vbCrLf

            st = REC
        End If


        ' When validation fails, the message gets LR text 352 added and focus moves to the
        ' first-reported empty control, and nothing is sent.
        If warn <> "" Then
            WarningMessage(warn + vbCrLf + LR(352, -1))

            st.Focus()
            Exit Sub
        End If

        Dim o As Integer = 0

        Dim secure As Integer = 0

        ' The service receives the flag as an integer, 1 when checked and 0 otherwise, the same
        ' values LoadFields reads back.
        If ceSecure.Checked = False Then
            secure = 0
        Else
            secure = 1
        End If


        Dim rtf As Byte() = Nothing
        Dim RtfText As String = ""
        ' Encoding.Unicode is UTF-16 with two bytes per character, so an RTF string of 6
        ' characters becomes 12 bytes.
        rtf = System.Text.Encoding.Unicode.GetBytes(REC.RtfText)

        Dim bl As New CloudAlati.CloudAlatiClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            ' The type is sent as CInt of the lookup value, and myNew with myID tell the service
            ' whether to insert or update this record.
            o = bl.UT_Snimi(gFirmaGUID, myNew, myID, CInt(cboTip.EditValue), txtNaziv.Text, secure, rtf, RtfText)
            ' RtfText is sent empty and checked after the call; non-empty text is shown as a
            ' warning and stops the save before the callback and before the form closes.
            If RtfText <> "" Then
                WarningMessage(RtfText)
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            bl.Close()
        End Try

        ' The caller receives o, the value UT_Snimi returned, together with myNew; with no
        ' callback the form just closes.
        If Not myCallBack Is Nothing Then
            myCallBack(o, myNew)
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' The index is capped at the last row: with 3 rows, index 2 becomes 3 and is set back to 2.
    ''' With an empty DT the cap is -1, so the index ends at -1. The page is then reloaded by the
    ''' method for the current mode, with True.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        myPageIndex = myPageIndex + 1
        If myPageIndex > DT.Rows.Count - 1 Then myPageIndex = DT.Rows.Count - 1

        If myPrint = False Then
            LoadBluePrint(True)
        Else
            UcitajKaoPrint(True)
        End If
    End Sub
End Class
