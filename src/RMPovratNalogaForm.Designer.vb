<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMPovratNalogaForm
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
        Me.cboGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lueSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblBrojDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojDok = New DevExpress.XtraEditors.TextEdit()
        Me.chkGNC = New DevExpress.XtraEditors.CheckEdit()
        Me.gcVN = New DevExpress.XtraGrid.GridControl()
        Me.gvVN = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcNalozi = New DevExpress.XtraGrid.GridControl()
        Me.gvNalozi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcDokumenti = New DevExpress.XtraGrid.GridControl()
        Me.gvDokumenti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPovrat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcVN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvVN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboGodine
        '
        Me.cboGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGodine.EnterMoveNextControl = True
        Me.cboGodine.Location = New System.Drawing.Point(12, 12)
        Me.cboGodine.Name = "cboGodine"
        Me.cboGodine.Size = New System.Drawing.Size(200, 20)
        Me.cboGodine.TabIndex = 0
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(224, 15)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(60, 13)
        Me.lblSkladiste.TabIndex = 1
        Me.lblSkladiste.Text = "Skladiste"
        '
        'lueSkladiste
        '
        Me.lueSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueSkladiste.Properties.NullText = ""
        Me.lueSkladiste.EnterMoveNextControl = True
        Me.lueSkladiste.Location = New System.Drawing.Point(290, 12)
        Me.lueSkladiste.Name = "lueSkladiste"
        Me.lueSkladiste.Size = New System.Drawing.Size(200, 20)
        Me.lueSkladiste.TabIndex = 2
        '
        'lblBrojDok
        '
        Me.lblBrojDok.Location = New System.Drawing.Point(502, 15)
        Me.lblBrojDok.Name = "lblBrojDok"
        Me.lblBrojDok.Size = New System.Drawing.Size(60, 13)
        Me.lblBrojDok.TabIndex = 3
        Me.lblBrojDok.Text = "Dokument"
        '
        'txtBrojDok
        '
        Me.txtBrojDok.EnterMoveNextControl = True
        Me.txtBrojDok.Location = New System.Drawing.Point(566, 12)
        Me.txtBrojDok.Name = "txtBrojDok"
        Me.txtBrojDok.Size = New System.Drawing.Size(120, 20)
        Me.txtBrojDok.TabIndex = 4
        '
        'chkGNC
        '
        Me.chkGNC.Location = New System.Drawing.Point(700, 13)
        Me.chkGNC.Name = "chkGNC"
        Me.chkGNC.Properties.Caption = "GNC"
        Me.chkGNC.Size = New System.Drawing.Size(80, 19)
        Me.chkGNC.TabIndex = 5
        '
        'gcVN
        '
        Me.gcVN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcVN.Location = New System.Drawing.Point(12, 44)
        Me.gcVN.MainView = Me.gvVN
        Me.gcVN.Name = "gcVN"
        Me.gcVN.Size = New System.Drawing.Size(200, 464)
        Me.gcVN.TabIndex = 6
        Me.gcVN.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvVN})
        '
        'gvVN
        '
        Me.gvVN.GridControl = Me.gcVN
        Me.gvVN.Name = "gvVN"
        Me.gvVN.OptionsBehavior.Editable = False
        Me.gvVN.OptionsView.ShowAutoFilterRow = True
        Me.gvVN.OptionsView.ShowGroupPanel = False
        '
        'gcNalozi
        '
        Me.gcNalozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcNalozi.Location = New System.Drawing.Point(220, 44)
        Me.gcNalozi.MainView = Me.gvNalozi
        Me.gcNalozi.Name = "gcNalozi"
        Me.gcNalozi.Size = New System.Drawing.Size(230, 464)
        Me.gcNalozi.TabIndex = 7
        Me.gcNalozi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNalozi})
        '
        'gvNalozi
        '
        Me.gvNalozi.GridControl = Me.gcNalozi
        Me.gvNalozi.Name = "gvNalozi"
        Me.gvNalozi.OptionsBehavior.Editable = False
        Me.gvNalozi.OptionsView.ShowAutoFilterRow = True
        Me.gvNalozi.OptionsView.ShowGroupPanel = False
        '
        'gcDokumenti
        '
        Me.gcDokumenti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDokumenti.Location = New System.Drawing.Point(458, 44)
        Me.gcDokumenti.MainView = Me.gvDokumenti
        Me.gcDokumenti.Name = "gcDokumenti"
        Me.gcDokumenti.Size = New System.Drawing.Size(322, 464)
        Me.gcDokumenti.TabIndex = 8
        Me.gcDokumenti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDokumenti})
        '
        'gvDokumenti
        '
        Me.gvDokumenti.GridControl = Me.gcDokumenti
        Me.gvDokumenti.Name = "gvDokumenti"
        Me.gvDokumenti.OptionsBehavior.Editable = False
        Me.gvDokumenti.OptionsView.ShowAutoFilterRow = True
        Me.gvDokumenti.OptionsView.ShowGroupPanel = False
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(792, 356)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrikazi.TabIndex = 9
        Me.btnPrikazi.Text = "Prikazi"
        '
        'btnPovrat
        '
        Me.btnPovrat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPovrat.Location = New System.Drawing.Point(792, 396)
        Me.btnPovrat.Name = "btnPovrat"
        Me.btnPovrat.Size = New System.Drawing.Size(96, 32)
        Me.btnPovrat.TabIndex = 10
        Me.btnPovrat.Text = "Povrat"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 476)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMPovratNalogaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPovrat)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.gcDokumenti)
        Me.Controls.Add(Me.gcNalozi)
        Me.Controls.Add(Me.gcVN)
        Me.Controls.Add(Me.chkGNC)
        Me.Controls.Add(Me.txtBrojDok)
        Me.Controls.Add(Me.lblBrojDok)
        Me.Controls.Add(Me.lueSkladiste)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.cboGodine)
        Me.Name = "RMPovratNalogaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMPovratNalogaForm"
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcVN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvVN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblBrojDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojDok As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkGNC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcVN As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvVN As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcNalozi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNalozi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcDokumenti As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDokumenti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPovrat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
