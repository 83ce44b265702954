<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNarudzbeKupacaWizard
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
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lueSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.dtDatum = New DevExpress.XtraEditors.DateEdit()
        Me.gcStavke = New DevExpress.XtraGrid.GridControl()
        Me.gvStavke = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKupac
        '
        Me.lblKupac.Location = New System.Drawing.Point(12, 15)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(90, 13)
        Me.lblKupac.TabIndex = 0
        Me.lblKupac.Text = "Kupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(110, 12)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Size = New System.Drawing.Size(160, 20)
        Me.txtKupac.TabIndex = 1
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(282, 15)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(70, 13)
        Me.lblSkladiste.TabIndex = 2
        Me.lblSkladiste.Text = "Skladiste"
        '
        'lueSkladiste
        '
        Me.lueSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueSkladiste.Properties.NullText = ""
        Me.lueSkladiste.EnterMoveNextControl = True
        Me.lueSkladiste.Location = New System.Drawing.Point(356, 12)
        Me.lueSkladiste.Name = "lueSkladiste"
        Me.lueSkladiste.Size = New System.Drawing.Size(200, 20)
        Me.lueSkladiste.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(12, 41)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(90, 13)
        Me.lblDatum.TabIndex = 4
        Me.lblDatum.Text = "Datum"
        '
        'dtDatum
        '
        Me.dtDatum.EditValue = Nothing
        Me.dtDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDatum.EnterMoveNextControl = True
        Me.dtDatum.Location = New System.Drawing.Point(110, 38)
        Me.dtDatum.Name = "dtDatum"
        Me.dtDatum.Size = New System.Drawing.Size(120, 20)
        Me.dtDatum.TabIndex = 5
        '
        'gcStavke
        '
        Me.gcStavke.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStavke.Location = New System.Drawing.Point(12, 68)
        Me.gcStavke.MainView = Me.gvStavke
        Me.gcStavke.Name = "gcStavke"
        Me.gcStavke.Size = New System.Drawing.Size(570, 380)
        Me.gcStavke.TabIndex = 6
        Me.gcStavke.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStavke})
        '
        'gvStavke
        '
        Me.gvStavke.GridControl = Me.gcStavke
        Me.gvStavke.Name = "gvStavke"
        Me.gvStavke.OptionsBehavior.Editable = True
        Me.gvStavke.OptionsView.ShowAutoFilterRow = True
        Me.gvStavke.OptionsView.ShowGroupPanel = False
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(592, 376)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 7
        Me.btnKreiraj.Text = "Kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(592, 416)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMNarudzbeKupacaWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.gcStavke)
        Me.Controls.Add(Me.dtDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lueSkladiste)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.txtKupac)
        Me.Controls.Add(Me.lblKupac)
        Me.Name = "RMNarudzbeKupacaWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMNarudzbeKupacaWizard"
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcStavke As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStavke As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
