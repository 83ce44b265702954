<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMUpitnaUgovoriZENDELOR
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
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtDoDat = New DevExpress.XtraEditors.DateEdit()
        Me.cboKupDob = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblGrupe = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrupe = New DevExpress.XtraEditors.TextEdit()
        Me.chkSamoOtvoreni = New DevExpress.XtraEditors.CheckEdit()
        Me.gcUgovori = New DevExpress.XtraGrid.GridControl()
        Me.gvUgovori = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSkladista = New DevExpress.XtraGrid.GridControl()
        Me.gvSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcPregled = New DevExpress.XtraGrid.GridControl()
        Me.gvPregled = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKupDob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoOtvoreni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcUgovori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUgovori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(60, 13)
        Me.lblOdDat.TabIndex = 0
        Me.lblOdDat.Text = "Od datuma"
        '
        'dtOdDat
        '
        Me.dtOdDat.EditValue = Nothing
        Me.dtOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtOdDat.EnterMoveNextControl = True
        Me.dtOdDat.Location = New System.Drawing.Point(80, 12)
        Me.dtOdDat.Name = "dtOdDat"
        Me.dtOdDat.Size = New System.Drawing.Size(110, 20)
        Me.dtOdDat.TabIndex = 1
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(200, 15)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDat.TabIndex = 2
        Me.lblDoDat.Text = "Do datuma"
        '
        'dtDoDat
        '
        Me.dtDoDat.EditValue = Nothing
        Me.dtDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDoDat.EnterMoveNextControl = True
        Me.dtDoDat.Location = New System.Drawing.Point(268, 12)
        Me.dtDoDat.Name = "dtDoDat"
        Me.dtDoDat.Size = New System.Drawing.Size(110, 20)
        Me.dtDoDat.TabIndex = 3
        '
        'cboKupDob
        '
        Me.cboKupDob.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKupDob.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboKupDob.EnterMoveNextControl = True
        Me.cboKupDob.Location = New System.Drawing.Point(390, 12)
        Me.cboKupDob.Name = "cboKupDob"
        Me.cboKupDob.Size = New System.Drawing.Size(130, 20)
        Me.cboKupDob.TabIndex = 4
        '
        'cboVrstaCijene
        '
        Me.cboVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboVrstaCijene.EnterMoveNextControl = True
        Me.cboVrstaCijene.Location = New System.Drawing.Point(528, 12)
        Me.cboVrstaCijene.Name = "cboVrstaCijene"
        Me.cboVrstaCijene.Size = New System.Drawing.Size(110, 20)
        Me.cboVrstaCijene.TabIndex = 5
        '
        'lblGrupe
        '
        Me.lblGrupe.Location = New System.Drawing.Point(650, 15)
        Me.lblGrupe.Name = "lblGrupe"
        Me.lblGrupe.Size = New System.Drawing.Size(50, 13)
        Me.lblGrupe.TabIndex = 6
        Me.lblGrupe.Text = "Grupe"
        '
        'txtGrupe
        '
        Me.txtGrupe.EnterMoveNextControl = True
        Me.txtGrupe.Location = New System.Drawing.Point(704, 12)
        Me.txtGrupe.Name = "txtGrupe"
        Me.txtGrupe.Size = New System.Drawing.Size(160, 20)
        Me.txtGrupe.TabIndex = 7
        '
        'chkSamoOtvoreni
        '
        Me.chkSamoOtvoreni.Location = New System.Drawing.Point(12, 38)
        Me.chkSamoOtvoreni.Name = "chkSamoOtvoreni"
        Me.chkSamoOtvoreni.Properties.Caption = "Samo otvoreni ugovori"
        Me.chkSamoOtvoreni.Size = New System.Drawing.Size(200, 19)
        Me.chkSamoOtvoreni.TabIndex = 8
        '
        'gcUgovori
        '
        Me.gcUgovori.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcUgovori.Location = New System.Drawing.Point(12, 64)
        Me.gcUgovori.MainView = Me.gvUgovori
        Me.gcUgovori.Name = "gcUgovori"
        Me.gcUgovori.Size = New System.Drawing.Size(240, 464)
        Me.gcUgovori.TabIndex = 9
        Me.gcUgovori.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUgovori})
        '
        'gvUgovori
        '
        Me.gvUgovori.GridControl = Me.gcUgovori
        Me.gvUgovori.Name = "gvUgovori"
        Me.gvUgovori.OptionsBehavior.Editable = False
        Me.gvUgovori.OptionsSelection.MultiSelect = True
        Me.gvUgovori.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvUgovori.OptionsView.ShowAutoFilterRow = True
        Me.gvUgovori.OptionsView.ShowGroupPanel = False
        '
        'gcSkladista
        '
        Me.gcSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcSkladista.Location = New System.Drawing.Point(260, 64)
        Me.gcSkladista.MainView = Me.gvSkladista
        Me.gcSkladista.Name = "gcSkladista"
        Me.gcSkladista.Size = New System.Drawing.Size(170, 464)
        Me.gcSkladista.TabIndex = 10
        Me.gcSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSkladista})
        '
        'gvSkladista
        '
        Me.gvSkladista.GridControl = Me.gcSkladista
        Me.gvSkladista.Name = "gvSkladista"
        Me.gvSkladista.OptionsBehavior.Editable = False
        Me.gvSkladista.OptionsSelection.MultiSelect = True
        Me.gvSkladista.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvSkladista.OptionsView.ShowAutoFilterRow = True
        Me.gvSkladista.OptionsView.ShowGroupPanel = False
        '
        'gcPregled
        '
        Me.gcPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPregled.Location = New System.Drawing.Point(438, 64)
        Me.gcPregled.MainView = Me.gvPregled
        Me.gcPregled.Name = "gcPregled"
        Me.gcPregled.Size = New System.Drawing.Size(428, 464)
        Me.gcPregled.TabIndex = 11
        Me.gcPregled.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPregled})
        '
        'gvPregled
        '
        Me.gvPregled.GridControl = Me.gcPregled
        Me.gvPregled.Name = "gvPregled"
        Me.gvPregled.OptionsBehavior.Editable = False
        Me.gvPregled.OptionsView.ShowAutoFilterRow = True
        Me.gvPregled.OptionsView.ShowGroupPanel = False
        Me.gvPregled.OptionsView.ShowFooter = True
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(876, 376)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(96, 32)
        Me.btnUcitaj.TabIndex = 12
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(876, 416)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 13
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(876, 496)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMUpitnaUgovoriZENDELOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 540)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.gcPregled)
        Me.Controls.Add(Me.gcSkladista)
        Me.Controls.Add(Me.gcUgovori)
        Me.Controls.Add(Me.chkSamoOtvoreni)
        Me.Controls.Add(Me.txtGrupe)
        Me.Controls.Add(Me.lblGrupe)
        Me.Controls.Add(Me.cboVrstaCijene)
        Me.Controls.Add(Me.cboKupDob)
        Me.Controls.Add(Me.dtDoDat)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.dtOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Name = "RMUpitnaUgovoriZENDELOR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMUpitnaUgovoriZENDELOR"
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKupDob.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoOtvoreni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcUgovori, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUgovori, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPregled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPregled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboKupDob As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboVrstaCijene As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblGrupe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGrupe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSamoOtvoreni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcUgovori As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUgovori As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcPregled As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPregled As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
