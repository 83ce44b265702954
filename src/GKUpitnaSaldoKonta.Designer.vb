<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKUpitnaSaldoKonta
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
        Me.lblPartneri = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartneri = New DevExpress.XtraEditors.TextEdit()
        Me.lblKonta = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonta = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrsta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkSvakiPosebno = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSamoTekuci = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPromet = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSvakiPosebno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPromet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPartneri
        '
        Me.lblPartneri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartneri.Location = New System.Drawing.Point(12, 15)
        Me.lblPartneri.Name = "lblPartneri"
        Me.lblPartneri.Size = New System.Drawing.Size(100, 13)
        Me.lblPartneri.TabIndex = 0
        Me.lblPartneri.Text = "Partneri"
        '
        'txtPartneri
        '
        Me.txtPartneri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartneri.Location = New System.Drawing.Point(120, 12)
        Me.txtPartneri.Name = "txtPartneri"
        Me.txtPartneri.Size = New System.Drawing.Size(248, 20)
        Me.txtPartneri.TabIndex = 1
        '
        'lblKonta
        '
        Me.lblKonta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKonta.Location = New System.Drawing.Point(12, 41)
        Me.lblKonta.Name = "lblKonta"
        Me.lblKonta.Size = New System.Drawing.Size(100, 13)
        Me.lblKonta.TabIndex = 2
        Me.lblKonta.Text = "Konta"
        '
        'txtKonta
        '
        Me.txtKonta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKonta.Location = New System.Drawing.Point(120, 38)
        Me.txtKonta.Name = "txtKonta"
        Me.txtKonta.Size = New System.Drawing.Size(248, 20)
        Me.txtKonta.TabIndex = 3
        '
        'lblObrJed
        '
        Me.lblObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblObrJed.Location = New System.Drawing.Point(12, 67)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(100, 13)
        Me.lblObrJed.TabIndex = 4
        Me.lblObrJed.Text = "Obr. jedinice"
        '
        'txtObrJed
        '
        Me.txtObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtObrJed.Location = New System.Drawing.Point(120, 64)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Size = New System.Drawing.Size(248, 20)
        Me.txtObrJed.TabIndex = 5
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 93)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(100, 13)
        Me.lblOdDatum.TabIndex = 6
        Me.lblOdDatum.Text = "Od datuma"
        '
        'deOdDatum
        '
        Me.deOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deOdDatum.Location = New System.Drawing.Point(120, 90)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(120, 20)
        Me.deOdDatum.TabIndex = 7
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDoDatum.Location = New System.Drawing.Point(12, 119)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(100, 13)
        Me.lblDoDatum.TabIndex = 8
        Me.lblDoDatum.Text = "Do datuma"
        '
        'deDoDatum
        '
        Me.deDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDoDatum.Location = New System.Drawing.Point(120, 116)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDoDatum.TabIndex = 9
        '
        'lblVrsta
        '
        Me.lblVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVrsta.Location = New System.Drawing.Point(12, 145)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(100, 13)
        Me.lblVrsta.TabIndex = 10
        Me.lblVrsta.Text = "Vrsta"
        '
        'cboVrsta
        '
        Me.cboVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboVrsta.Location = New System.Drawing.Point(120, 142)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Size = New System.Drawing.Size(180, 20)
        Me.cboVrsta.TabIndex = 11
        '
        'chkSvakiPosebno
        '
        Me.chkSvakiPosebno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSvakiPosebno.Location = New System.Drawing.Point(120, 170)
        Me.chkSvakiPosebno.Name = "chkSvakiPosebno"
        Me.chkSvakiPosebno.Size = New System.Drawing.Size(200, 19)
        Me.chkSvakiPosebno.TabIndex = 12
        Me.chkSvakiPosebno.Properties.Caption = "Svaki posebno"
        '
        'chkSamoTekuci
        '
        Me.chkSamoTekuci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSamoTekuci.Location = New System.Drawing.Point(120, 194)
        Me.chkSamoTekuci.Name = "chkSamoTekuci"
        Me.chkSamoTekuci.Size = New System.Drawing.Size(200, 19)
        Me.chkSamoTekuci.TabIndex = 13
        Me.chkSamoTekuci.Properties.Caption = "Samo tekuci period"
        '
        'chkPromet
        '
        Me.chkPromet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPromet.Location = New System.Drawing.Point(120, 218)
        Me.chkPromet.Name = "chkPromet"
        Me.chkPromet.Size = New System.Drawing.Size(200, 19)
        Me.chkPromet.TabIndex = 14
        Me.chkPromet.Properties.Caption = "Promet"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 258)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 15
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(272, 258)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 16
        Me.btnPrintaj.Text = "Printaj"
        '
        'GKUpitnaSaldoKonta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 300)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.chkPromet)
        Me.Controls.Add(Me.chkSamoTekuci)
        Me.Controls.Add(Me.chkSvakiPosebno)
        Me.Controls.Add(Me.cboVrsta)
        Me.Controls.Add(Me.lblVrsta)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.txtObrJed)
        Me.Controls.Add(Me.lblObrJed)
        Me.Controls.Add(Me.txtKonta)
        Me.Controls.Add(Me.lblKonta)
        Me.Controls.Add(Me.txtPartneri)
        Me.Controls.Add(Me.lblPartneri)
        Me.Name = "GKUpitnaSaldoKonta"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saldo konta"
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSvakiPosebno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPromet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPartneri As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartneri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKonta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKonta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkSvakiPosebno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSamoTekuci As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPromet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
End Class
