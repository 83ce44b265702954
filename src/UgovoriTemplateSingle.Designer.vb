' Layout of UgovoriTemplateSingle: a top strip (GB) with document type, name, secure flag, save and
' page buttons, and the rich text editor (REC) filling the rest. The rich edit ribbon pages and groups
' it declares are created as components (the form declares no ribbon to show them on).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UgovoriTemplateSingle
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToggleDifferentFirstPageItem1 = New DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem()
        Me.ToggleDifferentOddAndEvenPagesItem1 = New DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem()
        Me.ClosePageHeaderFooterItem1 = New DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem()
        Me.HeaderFooterToolsRibbonPageCategory1 = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory()
        Me.HeaderFooterToolsDesignRibbonPage1 = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage()
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignNavigationRibbonPageGroup()
        Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignOptionsRibbonPageGroup()
        Me.HeaderFooterToolsDesignCloseRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignCloseRibbonPageGroup()
        Me.FileRibbonPage1 = New DevExpress.XtraRichEdit.UI.FileRibbonPage()
        Me.CommonRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup()
        Me.HomeRibbonPage1 = New DevExpress.XtraRichEdit.UI.HomeRibbonPage()
        Me.ClipboardRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup()
        Me.FontRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.FontRibbonPageGroup()
        Me.ParagraphRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup()
        Me.StylesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup()
        Me.EditingRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup()
        Me.InsertRibbonPage1 = New DevExpress.XtraRichEdit.UI.InsertRibbonPage()
        Me.PagesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.PagesRibbonPageGroup()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup()
        Me.IllustrationsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup()
        Me.HeaderFooterRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup()
        Me.TextRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TextRibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup()
        Me.PageLayoutRibbonPage1 = New DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage()
        Me.PageSetupRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.PageSetupRibbonPageGroup()
        Me.PageBackgroundRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup()
        Me.MailingsRibbonPage1 = New DevExpress.XtraRichEdit.UI.MailingsRibbonPage()
        Me.MailMergeRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.MailMergeRibbonPageGroup()
        Me.ViewRibbonPage1 = New DevExpress.XtraRichEdit.UI.ViewRibbonPage()
        Me.DocumentViewsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.DocumentViewsRibbonPageGroup()
        Me.ShowRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ShowRibbonPageGroup()
        Me.ZoomRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ZoomRibbonPageGroup()
        Me.RichEditBarController1 = New DevExpress.XtraRichEdit.UI.RichEditBarController()
        Me.lblVrstaDokumenta = New DevExpress.XtraEditors.LabelControl()
        Me.cboTip = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceSecure = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPage = New DevExpress.XtraEditors.LabelControl()
        Me.GB = New System.Windows.Forms.GroupBox()
        Me.REC = New DevExpress.XtraRichEdit.RichEditControl()
        Me.GB.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB
        '
        Me.GB.Controls.Add(Me.lblVrstaDokumenta)
        Me.GB.Controls.Add(Me.cboTip)
        Me.GB.Controls.Add(Me.lblNaziv)
        Me.GB.Controls.Add(Me.txtNaziv)
        Me.GB.Controls.Add(Me.ceSecure)
        Me.GB.Controls.Add(Me.btnPrev)
        Me.GB.Controls.Add(Me.lblPage)
        Me.GB.Controls.Add(Me.btnNext)
        Me.GB.Controls.Add(Me.btnSnimi)
        Me.GB.Dock = System.Windows.Forms.DockStyle.Top
        Me.GB.Location = New System.Drawing.Point(0, 0)
        Me.GB.Name = "GB"
        Me.GB.Size = New System.Drawing.Size(984, 48)
        Me.GB.TabStop = False
        '
        'lblVrstaDokumenta
        '
        Me.lblVrstaDokumenta.Location = New System.Drawing.Point(8, 20)
        Me.lblVrstaDokumenta.Name = "lblVrstaDokumenta"
        Me.lblVrstaDokumenta.Size = New System.Drawing.Size(90, 13)
        Me.lblVrstaDokumenta.Text = "Vrsta dokumenta:"
        '
        'cboTip
        '
        Me.cboTip.Location = New System.Drawing.Point(100, 16)
        Me.cboTip.Name = "cboTip"
        Me.cboTip.Size = New System.Drawing.Size(180, 20)
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(290, 20)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(40, 13)
        Me.lblNaziv.Text = "Naziv:"
        '
        'txtNaziv
        '
        Me.txtNaziv.Location = New System.Drawing.Point(332, 16)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(260, 20)
        '
        'ceSecure
        '
        Me.ceSecure.Location = New System.Drawing.Point(600, 17)
        Me.ceSecure.Name = "ceSecure"
        Me.ceSecure.Size = New System.Drawing.Size(80, 19)
        Me.ceSecure.Properties.Caption = "Zaštićen"
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(688, 14)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(30, 24)
        Me.btnPrev.Text = "<"
        '
        'lblPage
        '
        Me.lblPage.Location = New System.Drawing.Point(724, 20)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(50, 13)
        Me.lblPage.Text = ""
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(778, 14)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(30, 24)
        Me.btnNext.Text = ">"
        '
        'btnSnimi
        '
        Me.btnSnimi.Location = New System.Drawing.Point(880, 14)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 24)
        Me.btnSnimi.Text = "Snimi"
        '
        'REC
        '
        Me.REC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.REC.Location = New System.Drawing.Point(0, 48)
        Me.REC.Name = "REC"
        Me.REC.Size = New System.Drawing.Size(984, 614)
        '
        'UgovoriTemplateSingle
        '
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.REC)
        Me.Controls.Add(Me.GB)
        Me.Name = "UgovoriTemplateSingle"
        Me.Text = "Template"
        Me.GB.ResumeLayout(False)
        Me.GB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
