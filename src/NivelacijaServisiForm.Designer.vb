<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NivelacijaServisiForm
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
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.dtDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lueObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrsta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSifre = New DevExpress.XtraEditors.LabelControl()
        Me.memSifre = New DevExpress.XtraEditors.MemoEdit()
        Me.chkSamoStanje = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNaNulu = New DevExpress.XtraEditors.CheckEdit()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNaNulu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(12, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(90, 13)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "Datum"
        '
        'dtDatum
        '
        Me.dtDatum.EditValue = Nothing
        Me.dtDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDatum.EnterMoveNextControl = True
        Me.dtDatum.Location = New System.Drawing.Point(110, 12)
        Me.dtDatum.Name = "dtDatum"
        Me.dtDatum.Size = New System.Drawing.Size(120, 20)
        Me.dtDatum.TabIndex = 1
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(12, 41)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(90, 13)
        Me.lblObrJed.TabIndex = 2
        Me.lblObrJed.Text = "Obr. jedinica"
        '
        'lueObrJed
        '
        Me.lueObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueObrJed.Properties.NullText = ""
        Me.lueObrJed.EnterMoveNextControl = True
        Me.lueObrJed.Location = New System.Drawing.Point(110, 38)
        Me.lueObrJed.Name = "lueObrJed"
        Me.lueObrJed.Size = New System.Drawing.Size(230, 20)
        Me.lueObrJed.TabIndex = 3
        '
        'lblVrsta
        '
        Me.lblVrsta.Location = New System.Drawing.Point(12, 67)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(90, 13)
        Me.lblVrsta.TabIndex = 4
        Me.lblVrsta.Text = "Sifre"
        '
        'cboVrsta
        '
        Me.cboVrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrsta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboVrsta.EnterMoveNextControl = True
        Me.cboVrsta.Location = New System.Drawing.Point(110, 64)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Size = New System.Drawing.Size(230, 20)
        Me.cboVrsta.TabIndex = 5
        '
        'lblSifre
        '
        Me.lblSifre.Location = New System.Drawing.Point(12, 93)
        Me.lblSifre.Name = "lblSifre"
        Me.lblSifre.Size = New System.Drawing.Size(90, 13)
        Me.lblSifre.TabIndex = 6
        Me.lblSifre.Text = "Niz sifri"
        '
        'memSifre
        '
        Me.memSifre.Location = New System.Drawing.Point(110, 90)
        Me.memSifre.Name = "memSifre"
        Me.memSifre.Size = New System.Drawing.Size(230, 110)
        Me.memSifre.TabIndex = 7
        '
        'chkSamoStanje
        '
        Me.chkSamoStanje.Location = New System.Drawing.Point(110, 208)
        Me.chkSamoStanje.Name = "chkSamoStanje"
        Me.chkSamoStanje.Properties.Caption = "Samo sifre sa stanjem"
        Me.chkSamoStanje.Size = New System.Drawing.Size(230, 19)
        Me.chkSamoStanje.TabIndex = 8
        '
        'chkNaNulu
        '
        Me.chkNaNulu.Location = New System.Drawing.Point(110, 232)
        Me.chkNaNulu.Name = "chkNaNulu"
        Me.chkNaNulu.Properties.Caption = "Inventurno stanje na nulu"
        Me.chkNaNulu.Size = New System.Drawing.Size(230, 19)
        Me.chkNaNulu.TabIndex = 9
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(352, 246)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 10
        Me.btnKreiraj.Text = "Kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(352, 286)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'NivelacijaServisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 330)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.chkNaNulu)
        Me.Controls.Add(Me.chkSamoStanje)
        Me.Controls.Add(Me.memSifre)
        Me.Controls.Add(Me.lblSifre)
        Me.Controls.Add(Me.cboVrsta)
        Me.Controls.Add(Me.lblVrsta)
        Me.Controls.Add(Me.lueObrJed)
        Me.Controls.Add(Me.lblObrJed)
        Me.Controls.Add(Me.dtDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Name = "NivelacijaServisiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NivelacijaServisiForm"
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNaNulu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSifre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memSifre As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkSamoStanje As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNaNulu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
