<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMZbirneFaktureKnjiziForm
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
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.lueVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNalog = New DevExpress.XtraEditors.LabelControl()
        Me.txtNalog = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatNalog = New DevExpress.XtraEditors.LabelControl()
        Me.dtDatNalog = New DevExpress.XtraEditors.DateEdit()
        Me.lblKontoKupca = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoKupca = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPrelazni = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPrelazni = New DevExpress.XtraEditors.TextEdit()
        Me.lblKIF = New DevExpress.XtraEditors.LabelControl()
        Me.txtKIF = New DevExpress.XtraEditors.TextEdit()
        Me.chkUpdatePrelazni = New DevExpress.XtraEditors.CheckEdit()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoKupca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPrelazni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpdatePrelazni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVN
        '
        Me.lblVN.Location = New System.Drawing.Point(12, 15)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(120, 13)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "Vrsta naloga"
        '
        'lueVN
        '
        Me.lueVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueVN.Properties.NullText = ""
        Me.lueVN.EnterMoveNextControl = True
        Me.lueVN.Location = New System.Drawing.Point(140, 12)
        Me.lueVN.Name = "lueVN"
        Me.lueVN.Size = New System.Drawing.Size(200, 20)
        Me.lueVN.TabIndex = 1
        '
        'lblNalog
        '
        Me.lblNalog.Location = New System.Drawing.Point(12, 41)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Size = New System.Drawing.Size(120, 13)
        Me.lblNalog.TabIndex = 2
        Me.lblNalog.Text = "Nalog"
        '
        'txtNalog
        '
        Me.txtNalog.EnterMoveNextControl = True
        Me.txtNalog.Location = New System.Drawing.Point(140, 38)
        Me.txtNalog.Name = "txtNalog"
        Me.txtNalog.Size = New System.Drawing.Size(100, 20)
        Me.txtNalog.TabIndex = 3
        '
        'lblDatNalog
        '
        Me.lblDatNalog.Location = New System.Drawing.Point(12, 67)
        Me.lblDatNalog.Name = "lblDatNalog"
        Me.lblDatNalog.Size = New System.Drawing.Size(120, 13)
        Me.lblDatNalog.TabIndex = 4
        Me.lblDatNalog.Text = "Datum naloga"
        '
        'dtDatNalog
        '
        Me.dtDatNalog.EditValue = Nothing
        Me.dtDatNalog.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDatNalog.EnterMoveNextControl = True
        Me.dtDatNalog.Location = New System.Drawing.Point(140, 64)
        Me.dtDatNalog.Name = "dtDatNalog"
        Me.dtDatNalog.Size = New System.Drawing.Size(120, 20)
        Me.dtDatNalog.TabIndex = 5
        '
        'lblKontoKupca
        '
        Me.lblKontoKupca.Location = New System.Drawing.Point(12, 93)
        Me.lblKontoKupca.Name = "lblKontoKupca"
        Me.lblKontoKupca.Size = New System.Drawing.Size(120, 13)
        Me.lblKontoKupca.TabIndex = 6
        Me.lblKontoKupca.Text = "Konto kupca"
        '
        'txtKontoKupca
        '
        Me.txtKontoKupca.EnterMoveNextControl = True
        Me.txtKontoKupca.Location = New System.Drawing.Point(140, 90)
        Me.txtKontoKupca.Name = "txtKontoKupca"
        Me.txtKontoKupca.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoKupca.TabIndex = 7
        '
        'lblKontoPrelazni
        '
        Me.lblKontoPrelazni.Location = New System.Drawing.Point(12, 119)
        Me.lblKontoPrelazni.Name = "lblKontoPrelazni"
        Me.lblKontoPrelazni.Size = New System.Drawing.Size(120, 13)
        Me.lblKontoPrelazni.TabIndex = 8
        Me.lblKontoPrelazni.Text = "Prelazni konto kupca"
        '
        'txtKontoPrelazni
        '
        Me.txtKontoPrelazni.EnterMoveNextControl = True
        Me.txtKontoPrelazni.Location = New System.Drawing.Point(140, 116)
        Me.txtKontoPrelazni.Name = "txtKontoPrelazni"
        Me.txtKontoPrelazni.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoPrelazni.TabIndex = 9
        '
        'lblKIF
        '
        Me.lblKIF.Location = New System.Drawing.Point(12, 145)
        Me.lblKIF.Name = "lblKIF"
        Me.lblKIF.Size = New System.Drawing.Size(120, 13)
        Me.lblKIF.TabIndex = 10
        Me.lblKIF.Text = "KIF"
        '
        'txtKIF
        '
        Me.txtKIF.EnterMoveNextControl = True
        Me.txtKIF.Location = New System.Drawing.Point(140, 142)
        Me.txtKIF.Name = "txtKIF"
        Me.txtKIF.Size = New System.Drawing.Size(120, 20)
        Me.txtKIF.TabIndex = 11
        '
        'chkUpdatePrelazni
        '
        Me.chkUpdatePrelazni.Location = New System.Drawing.Point(140, 168)
        Me.chkUpdatePrelazni.Name = "chkUpdatePrelazni"
        Me.chkUpdatePrelazni.Properties.Caption = "Azuriraj fakture na prelaznom kontu"
        Me.chkUpdatePrelazni.Size = New System.Drawing.Size(250, 19)
        Me.chkUpdatePrelazni.TabIndex = 12
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(256, 216)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "Knjizi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(362, 216)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMZbirneFaktureKnjiziForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 260)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.chkUpdatePrelazni)
        Me.Controls.Add(Me.txtKIF)
        Me.Controls.Add(Me.lblKIF)
        Me.Controls.Add(Me.txtKontoPrelazni)
        Me.Controls.Add(Me.lblKontoPrelazni)
        Me.Controls.Add(Me.txtKontoKupca)
        Me.Controls.Add(Me.lblKontoKupca)
        Me.Controls.Add(Me.dtDatNalog)
        Me.Controls.Add(Me.lblDatNalog)
        Me.Controls.Add(Me.txtNalog)
        Me.Controls.Add(Me.lblNalog)
        Me.Controls.Add(Me.lueVN)
        Me.Controls.Add(Me.lblVN)
        Me.Name = "RMZbirneFaktureKnjiziForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMZbirneFaktureKnjiziForm"
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoKupca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPrelazni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpdatePrelazni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDatNalog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblKontoKupca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoKupca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoPrelazni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoPrelazni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKIF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKIF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkUpdatePrelazni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
