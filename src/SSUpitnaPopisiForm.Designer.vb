Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSUpitnaPopisiForm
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtKontoRashoda = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoIspravke = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoAmortizacije = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoNabavke = New DevExpress.XtraEditors.TextEdit()
        Me.txtOPIS = New DevExpress.XtraEditors.TextEdit()
        Me.RadioGrupa = New DevExpress.XtraEditors.RadioGroup()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblStanjeNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSvakoPosebno = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBezIznosa = New DevExpress.XtraEditors.CheckEdit()
        Me.cePoDatumuNaloga = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtKontoRashoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoIspravke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoAmortizacije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoNabavke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSvakoPosebno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBezIznosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoDatumuNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cePoDatumuNaloga)
        Me.PanelControl1.Controls.Add(Me.txtKontoRashoda)
        Me.PanelControl1.Controls.Add(Me.txtKontoIspravke)
        Me.PanelControl1.Controls.Add(Me.txtKontoAmortizacije)
        Me.PanelControl1.Controls.Add(Me.txtKontoNabavke)
        Me.PanelControl1.Controls.Add(Me.txtOPIS)
        Me.PanelControl1.Controls.Add(Me.RadioGrupa)
        Me.PanelControl1.Controls.Add(Me.deDatum)
        Me.PanelControl1.Controls.Add(Me.lblStanjeNaDan)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(361, 430)
        Me.PanelControl1.TabIndex = 0
        '
        'txtKontoRashoda
        '
        Me.txtKontoRashoda.Location = New System.Drawing.Point(171, 298)
        Me.txtKontoRashoda.Name = "txtKontoRashoda"
        Me.txtKontoRashoda.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoRashoda.TabIndex = 7
        '
        'txtKontoIspravke
        '
        Me.txtKontoIspravke.Location = New System.Drawing.Point(171, 275)
        Me.txtKontoIspravke.Name = "txtKontoIspravke"
        Me.txtKontoIspravke.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoIspravke.TabIndex = 6
        '
        'txtKontoAmortizacije
        '
        Me.txtKontoAmortizacije.Location = New System.Drawing.Point(171, 252)
        Me.txtKontoAmortizacije.Name = "txtKontoAmortizacije"
        Me.txtKontoAmortizacije.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoAmortizacije.TabIndex = 5
        '
        'txtKontoNabavke
        '
        Me.txtKontoNabavke.Location = New System.Drawing.Point(171, 229)
        Me.txtKontoNabavke.Name = "txtKontoNabavke"
        Me.txtKontoNabavke.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoNabavke.TabIndex = 4
        '
        'txtOPIS
        '
        Me.txtOPIS.Location = New System.Drawing.Point(171, 206)
        Me.txtOPIS.Name = "txtOPIS"
        Me.txtOPIS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOPIS.Properties.Appearance.Options.UseFont = True
        Me.txtOPIS.Size = New System.Drawing.Size(127, 20)
        Me.txtOPIS.TabIndex = 3
        '
        'RadioGrupa
        '
        Me.RadioGrupa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RadioGrupa.EditValue = CType(0, Byte)
        Me.RadioGrupa.EnterMoveNextControl = True
        Me.RadioGrupa.Location = New System.Drawing.Point(5, 64)
        Me.RadioGrupa.Name = "RadioGrupa"
        Me.RadioGrupa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGrupa.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGrupa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGrupa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "nom grupe"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "obr jeds"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "otpisanA"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "rasodovnha"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "promet obr/nom"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Byte), "promet nom/obr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Byte), "opis"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Byte), "konto nabavke"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Byte), "konto amortizacije"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Byte), "konto otpisa"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Byte), "konto rashoda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Byte), "konto nab"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Byte), "promet obr/konto"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(13, Byte), "promet konto/Obrjed"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(14, Byte), "naomene")})
        Me.RadioGrupa.Size = New System.Drawing.Size(351, 361)
        Me.RadioGrupa.TabIndex = 2
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(171, 16)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(127, 20)
        Me.deDatum.TabIndex = 1
        '
        'lblStanjeNaDan
        '
        Me.lblStanjeNaDan.Location = New System.Drawing.Point(43, 19)
        Me.lblStanjeNaDan.Name = "lblStanjeNaDan"
        Me.lblStanjeNaDan.Size = New System.Drawing.Size(73, 13)
        Me.lblStanjeNaDan.TabIndex = 0
        Me.lblStanjeNaDan.Text = "lblStanjeNaDan"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(277, 502)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "printaJ"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 502)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        '
        'chkSvakoPosebno
        '
        Me.chkSvakoPosebno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSvakoPosebno.EnterMoveNextControl = True
        Me.chkSvakoPosebno.Location = New System.Drawing.Point(12, 448)
        Me.chkSvakoPosebno.Name = "chkSvakoPosebno"
        Me.chkSvakoPosebno.Properties.Caption = "chkSvakoPosebno"
        Me.chkSvakoPosebno.Size = New System.Drawing.Size(142, 19)
        Me.chkSvakoPosebno.TabIndex = 5
        '
        'chkBezIznosa
        '
        Me.chkBezIznosa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkBezIznosa.EnterMoveNextControl = True
        Me.chkBezIznosa.Location = New System.Drawing.Point(12, 473)
        Me.chkBezIznosa.Name = "chkBezIznosa"
        Me.chkBezIznosa.Properties.Caption = "Bez Iznosa"
        Me.chkBezIznosa.Size = New System.Drawing.Size(142, 19)
        Me.chkBezIznosa.TabIndex = 6
        '
        'cePoDatumuNaloga
        '
        Me.cePoDatumuNaloga.EnterMoveNextControl = True
        Me.cePoDatumuNaloga.Location = New System.Drawing.Point(171, 39)
        Me.cePoDatumuNaloga.Name = "cePoDatumuNaloga"
        Me.cePoDatumuNaloga.Properties.Caption = "cePoDatumuNaloga"
        Me.cePoDatumuNaloga.Size = New System.Drawing.Size(182, 19)
        Me.cePoDatumuNaloga.TabIndex = 8
        '
        'SSUpitnaPopisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(385, 546)
        Me.Controls.Add(Me.chkBezIznosa)
        Me.Controls.Add(Me.chkSvakoPosebno)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PanelControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SSUpitnaPopisiForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSUpitnaPopisiForm"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtKontoRashoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoIspravke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoAmortizacije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoNabavke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSvakoPosebno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBezIznosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoDatumuNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblStanjeNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadioGrupa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtOPIS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoNabavke As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoRashoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoIspravke As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoAmortizacije As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSvakoPosebno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBezIznosa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePoDatumuNaloga As DevExpress.XtraEditors.CheckEdit
End Class
