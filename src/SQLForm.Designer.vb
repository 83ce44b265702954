Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SQLForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.txt1 = New DevExpress.XtraEditors.TextEdit()
        Me.cboProcedura = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblProcedura = New DevExpress.XtraEditors.LabelControl()
        Me.lbl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt3 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt6 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt5 = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnExportCSV = New DevExpress.XtraEditors.SimpleButton()
        Me.cboAce = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnSelectAllCopy = New DevExpress.XtraEditors.SimpleButton()
        Me.ceDD = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 96)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(760, 413)
        Me.GControl.TabIndex = 10
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.ImageOptions.Image = CType(resources.GetObject("btnIzlaz.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 527)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(675, 531)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "print"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.ImageOptions.Image = CType(resources.GetObject("btnExport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExport.Location = New System.Drawing.Point(574, 531)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 9
        Me.btnExport.Text = "export"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(126, 38)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(130, 20)
        Me.txt1.TabIndex = 1
        Me.txt1.Visible = False
        '
        'cboProcedura
        '
        Me.cboProcedura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboProcedura.EnterMoveNextControl = True
        Me.cboProcedura.Location = New System.Drawing.Point(126, 12)
        Me.cboProcedura.Name = "cboProcedura"
        Me.cboProcedura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cboProcedura.Properties.Appearance.Options.UseFont = True
        Me.cboProcedura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboProcedura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboProcedura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProcedura.Properties.DropDownRows = 35
        Me.cboProcedura.Properties.NullText = ""
        Me.cboProcedura.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboProcedura.Properties.ShowFooter = False
        Me.cboProcedura.Properties.ShowHeader = False
        Me.cboProcedura.Size = New System.Drawing.Size(646, 20)
        Me.cboProcedura.TabIndex = 0
        '
        'lblProcedura
        '
        Me.lblProcedura.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblProcedura.Appearance.Options.UseFont = True
        Me.lblProcedura.Location = New System.Drawing.Point(12, 15)
        Me.lblProcedura.Name = "lblProcedura"
        Me.lblProcedura.Size = New System.Drawing.Size(61, 13)
        Me.lblProcedura.TabIndex = 40
        Me.lblProcedura.Text = "Procedura:"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(12, 41)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(20, 13)
        Me.lbl1.TabIndex = 41
        Me.lbl1.Text = "lbl1:"
        Me.lbl1.Visible = False
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(12, 67)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(20, 13)
        Me.lbl2.TabIndex = 43
        Me.lbl2.Text = "lbl2:"
        Me.lbl2.Visible = False
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(126, 64)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(130, 20)
        Me.txt2.TabIndex = 2
        Me.txt2.Visible = False
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(267, 67)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(20, 13)
        Me.lbl4.TabIndex = 47
        Me.lbl4.Text = "lbl4:"
        Me.lbl4.Visible = False
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(381, 64)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(130, 20)
        Me.txt4.TabIndex = 4
        Me.txt4.Visible = False
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(267, 41)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(20, 13)
        Me.lbl3.TabIndex = 45
        Me.lbl3.Text = "lbl3:"
        Me.lbl3.Visible = False
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(381, 38)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(130, 20)
        Me.txt3.TabIndex = 3
        Me.txt3.Visible = False
        '
        'lbl6
        '
        Me.lbl6.Location = New System.Drawing.Point(528, 67)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(20, 13)
        Me.lbl6.TabIndex = 51
        Me.lbl6.Text = "lbl6:"
        Me.lbl6.Visible = False
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(642, 64)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(102, 20)
        Me.txt6.TabIndex = 6
        Me.txt6.Visible = False
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(528, 41)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(20, 13)
        Me.lbl5.TabIndex = 49
        Me.lbl5.Text = "lbl5:"
        Me.lbl5.Visible = False
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(642, 38)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(102, 20)
        Me.txt5.TabIndex = 5
        Me.txt5.Visible = False
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrikazi.ImageOptions.Image = CType(resources.GetObject("btnPrikazi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrikazi.Location = New System.Drawing.Point(114, 527)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrikazi.TabIndex = 7
        Me.btnPrikazi.Text = "prikazi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 39)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 14
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 53
        '
        'btnExportCSV
        '
        Me.btnExportCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportCSV.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExportCSV.ImageOptions.Image = CType(resources.GetObject("btnExportCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportCSV.Location = New System.Drawing.Point(472, 531)
        Me.btnExportCSV.Name = "btnExportCSV"
        Me.btnExportCSV.Size = New System.Drawing.Size(96, 32)
        Me.btnExportCSV.TabIndex = 54
        Me.btnExportCSV.Text = "export"
        '
        'cboAce
        '
        Me.cboAce.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAce.EnterMoveNextControl = True
        Me.cboAce.Location = New System.Drawing.Point(245, 533)
        Me.cboAce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboAce.Name = "cboAce"
        Me.cboAce.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAce.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAce.Properties.NullText = ""
        Me.cboAce.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAce.Properties.ShowFooter = False
        Me.cboAce.Properties.ShowHeader = False
        Me.cboAce.Size = New System.Drawing.Size(96, 20)
        Me.cboAce.TabIndex = 55
        Me.cboAce.Visible = False
        '
        'btnSelectAllCopy
        '
        Me.btnSelectAllCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllCopy.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSelectAllCopy.ImageOptions.Image = CType(resources.GetObject("btnSelectAllCopy.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSelectAllCopy.Location = New System.Drawing.Point(381, 531)
        Me.btnSelectAllCopy.Name = "btnSelectAllCopy"
        Me.btnSelectAllCopy.Size = New System.Drawing.Size(85, 32)
        Me.btnSelectAllCopy.TabIndex = 56
        Me.btnSelectAllCopy.Text = "Copy"
        '
        'ceDD
        '
        Me.ceDD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceDD.Location = New System.Drawing.Point(216, 534)
        Me.ceDD.Name = "ceDD"
        Me.ceDD.Properties.Caption = "Direct Download (XML/ZIP)"
        Me.ceDD.Size = New System.Drawing.Size(159, 19)
        Me.ceDD.TabIndex = 57
        '
        'SQLForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 571)
        Me.Controls.Add(Me.ceDD)
        Me.Controls.Add(Me.btnSelectAllCopy)
        Me.Controls.Add(Me.cboAce)
        Me.Controls.Add(Me.btnExportCSV)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblProcedura)
        Me.Controls.Add(Me.cboProcedura)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("SQLForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 600)
        Me.Name = "SQLForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SQL Exporter"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txt1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboProcedura As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblProcedura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnExportCSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboAce As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSelectAllCopy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceDD As DevExpress.XtraEditors.CheckEdit
End Class
