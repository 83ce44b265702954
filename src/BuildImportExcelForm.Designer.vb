<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildImportExcelForm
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
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.lblFile = New DevExpress.XtraEditors.LabelControl()
        Me.txtFile = New DevExpress.XtraEditors.TextEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cboRBR = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblRbR = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpis = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.cboKol = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.cboPartneri = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(21, 23)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(26, 13)
        Me.lblFile.TabIndex = 0
        Me.lblFile.Text = "lblFile"
        '
        'txtFile
        '
        Me.txtFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFile.EditValue = ""
        Me.txtFile.Enabled = False
        Me.txtFile.EnterMoveNextControl = True
        Me.txtFile.Location = New System.Drawing.Point(113, 20)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFile.Properties.MaxLength = 5000
        Me.txtFile.Size = New System.Drawing.Size(522, 20)
        Me.txtFile.TabIndex = 4
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(690, 17)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(90, 23)
        Me.btnBrowse.TabIndex = 5
        Me.btnBrowse.Text = "browse"
        '
        'GC
        '
        Me.GC.Location = New System.Drawing.Point(12, 46)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(768, 416)
        Me.GC.TabIndex = 6
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GV.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GV.OptionsSelection.MultiSelect = True
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'cboRBR
        '
        Me.cboRBR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboRBR.EnterMoveNextControl = True
        Me.cboRBR.Location = New System.Drawing.Point(86, 472)
        Me.cboRBR.Name = "cboRBR"
        Me.cboRBR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboRBR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboRBR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRBR.Properties.NullText = ""
        Me.cboRBR.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboRBR.Properties.ShowFooter = False
        Me.cboRBR.Properties.ShowHeader = False
        Me.cboRBR.Size = New System.Drawing.Size(143, 20)
        Me.cboRBR.TabIndex = 9
        '
        'lblRbR
        '
        Me.lblRbR.Location = New System.Drawing.Point(12, 475)
        Me.lblRbR.Name = "lblRbR"
        Me.lblRbR.Size = New System.Drawing.Size(30, 13)
        Me.lblRbR.TabIndex = 10
        Me.lblRbR.Text = "lblRbR"
        '
        'cboOpis
        '
        Me.cboOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpis.EnterMoveNextControl = True
        Me.cboOpis.Location = New System.Drawing.Point(86, 498)
        Me.cboOpis.Name = "cboOpis"
        Me.cboOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboOpis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpis.Properties.NullText = ""
        Me.cboOpis.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboOpis.Properties.ShowFooter = False
        Me.cboOpis.Properties.ShowHeader = False
        Me.cboOpis.Size = New System.Drawing.Size(143, 20)
        Me.cboOpis.TabIndex = 11
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(12, 501)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 12
        Me.lblOpis.Text = "lblOpis"
        '
        'cboJM
        '
        Me.cboJM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(357, 472)
        Me.cboJM.Name = "cboJM"
        Me.cboJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboJM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJM.Properties.NullText = ""
        Me.cboJM.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboJM.Properties.ShowFooter = False
        Me.cboJM.Properties.ShowHeader = False
        Me.cboJM.Size = New System.Drawing.Size(143, 20)
        Me.cboJM.TabIndex = 13
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(282, 475)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 14
        Me.lblJM.Text = "lblJM"
        '
        'cboKol
        '
        Me.cboKol.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboKol.EnterMoveNextControl = True
        Me.cboKol.Location = New System.Drawing.Point(357, 498)
        Me.cboKol.Name = "cboKol"
        Me.cboKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKol.Properties.NullText = ""
        Me.cboKol.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboKol.Properties.ShowFooter = False
        Me.cboKol.Properties.ShowHeader = False
        Me.cboKol.Size = New System.Drawing.Size(143, 20)
        Me.cboKol.TabIndex = 15
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(282, 501)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 16
        Me.lblKol.Text = "lblKol"
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(690, 537)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(90, 23)
        Me.btnImport.TabIndex = 17
        Me.btnImport.Text = "import"
        '
        'cboPartneri
        '
        Me.cboPartneri.EnterMoveNextControl = True
        Me.cboPartneri.Location = New System.Drawing.Point(639, 472)
        Me.cboPartneri.Name = "cboPartneri"
        Me.cboPartneri.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPartneri.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPartneri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPartneri.Properties.NullText = ""
        Me.cboPartneri.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboPartneri.Properties.ShowFooter = False
        Me.cboPartneri.Properties.ShowHeader = False
        Me.cboPartneri.Size = New System.Drawing.Size(141, 20)
        Me.cboPartneri.TabIndex = 18
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(538, 475)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 19
        Me.lblPartner.Text = "lblPartner"
        '
        'BuildImportExcelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.cboPartneri)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.lblKol)
        Me.Controls.Add(Me.cboKol)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.cboOpis)
        Me.Controls.Add(Me.lblRbR)
        Me.Controls.Add(Me.cboRBR)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.lblFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "BuildImportExcelForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BuildImportExcelForm"
        CType(Me.txtFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents lblFile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cboRBR As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblRbR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpis As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboKol As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboPartneri As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
End Class
