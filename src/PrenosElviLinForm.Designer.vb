<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrenosElviLinForm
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
        Me.lblFajl = New DevExpress.XtraEditors.LabelControl()
        Me.txtFajl = New DevExpress.XtraEditors.TextEdit()
        Me.btnFajl = New DevExpress.XtraEditors.SimpleButton()
        Me.ceSif = New DevExpress.XtraEditors.CheckEdit()
        Me.ceArtikli = New DevExpress.XtraEditors.CheckEdit()
        Me.ceGK = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSS = New DevExpress.XtraEditors.CheckEdit()
        Me.ceKrediti = New DevExpress.XtraEditors.CheckEdit()
        Me.cePologPazara = New DevExpress.XtraEditors.CheckEdit()
        Me.ceKUFBlagajna = New DevExpress.XtraEditors.CheckEdit()
        Me.ceRobno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceRobnoOstalo = New DevExpress.XtraEditors.CheckEdit()
        Me.lblPartnerBlagajna = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartnerBlagajna = New DevExpress.XtraEditors.TextEdit()
        Me.lblNacinRobno = New DevExpress.XtraEditors.LabelControl()
        Me.seNacinRobno = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTrunc = New DevExpress.XtraEditors.LabelControl()
        Me.seTrunc = New DevExpress.XtraEditors.SpinEdit()
        Me.btnPokreni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtFajl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceArtikli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKrediti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePologPazara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKUFBlagajna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceRobno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceRobnoOstalo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartnerBlagajna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seNacinRobno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seTrunc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFajl
        '
        Me.lblFajl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFajl.Location = New System.Drawing.Point(12, 15)
        Me.lblFajl.Name = "lblFajl"
        Me.lblFajl.Size = New System.Drawing.Size(40, 13)
        Me.lblFajl.TabIndex = 0
        Me.lblFajl.Text = "Fajl"
        '
        'txtFajl
        '
        Me.txtFajl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFajl.Location = New System.Drawing.Point(56, 12)
        Me.txtFajl.Name = "txtFajl"
        Me.txtFajl.Size = New System.Drawing.Size(380, 20)
        Me.txtFajl.TabIndex = 1
        '
        'btnFajl
        '
        Me.btnFajl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFajl.Location = New System.Drawing.Point(442, 10)
        Me.btnFajl.Name = "btnFajl"
        Me.btnFajl.Size = New System.Drawing.Size(66, 23)
        Me.btnFajl.TabIndex = 2
        Me.btnFajl.Text = "..."
        '
        'ceSif
        '
        Me.ceSif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceSif.Location = New System.Drawing.Point(12, 44)
        Me.ceSif.Name = "ceSif"
        Me.ceSif.Size = New System.Drawing.Size(160, 20)
        Me.ceSif.TabIndex = 3
        Me.ceSif.Properties.Caption = "Šifrarnici"
        '
        'ceArtikli
        '
        Me.ceArtikli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceArtikli.Location = New System.Drawing.Point(12, 68)
        Me.ceArtikli.Name = "ceArtikli"
        Me.ceArtikli.Size = New System.Drawing.Size(160, 20)
        Me.ceArtikli.TabIndex = 4
        Me.ceArtikli.Properties.Caption = "Artikli"
        '
        'ceGK
        '
        Me.ceGK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceGK.Location = New System.Drawing.Point(12, 92)
        Me.ceGK.Name = "ceGK"
        Me.ceGK.Size = New System.Drawing.Size(160, 20)
        Me.ceGK.TabIndex = 5
        Me.ceGK.Properties.Caption = "Glavna knjiga"
        '
        'ceSS
        '
        Me.ceSS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceSS.Location = New System.Drawing.Point(12, 116)
        Me.ceSS.Name = "ceSS"
        Me.ceSS.Size = New System.Drawing.Size(160, 20)
        Me.ceSS.TabIndex = 6
        Me.ceSS.Properties.Caption = "Stalna sredstva"
        '
        'ceKrediti
        '
        Me.ceKrediti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceKrediti.Location = New System.Drawing.Point(12, 140)
        Me.ceKrediti.Name = "ceKrediti"
        Me.ceKrediti.Size = New System.Drawing.Size(160, 20)
        Me.ceKrediti.TabIndex = 7
        Me.ceKrediti.Properties.Caption = "Krediti"
        '
        'cePologPazara
        '
        Me.cePologPazara.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePologPazara.Location = New System.Drawing.Point(190, 44)
        Me.cePologPazara.Name = "cePologPazara"
        Me.cePologPazara.Size = New System.Drawing.Size(160, 20)
        Me.cePologPazara.TabIndex = 8
        Me.cePologPazara.Properties.Caption = "Polog pazara"
        '
        'ceKUFBlagajna
        '
        Me.ceKUFBlagajna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceKUFBlagajna.Location = New System.Drawing.Point(190, 68)
        Me.ceKUFBlagajna.Name = "ceKUFBlagajna"
        Me.ceKUFBlagajna.Size = New System.Drawing.Size(160, 20)
        Me.ceKUFBlagajna.TabIndex = 9
        Me.ceKUFBlagajna.Properties.Caption = "KUF blagajna"
        '
        'ceRobno
        '
        Me.ceRobno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceRobno.Location = New System.Drawing.Point(190, 92)
        Me.ceRobno.Name = "ceRobno"
        Me.ceRobno.Size = New System.Drawing.Size(160, 20)
        Me.ceRobno.TabIndex = 10
        Me.ceRobno.Properties.Caption = "Robno"
        '
        'ceRobnoOstalo
        '
        Me.ceRobnoOstalo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceRobnoOstalo.Location = New System.Drawing.Point(190, 116)
        Me.ceRobnoOstalo.Name = "ceRobnoOstalo"
        Me.ceRobnoOstalo.Size = New System.Drawing.Size(160, 20)
        Me.ceRobnoOstalo.TabIndex = 11
        Me.ceRobnoOstalo.Properties.Caption = "Robno ostalo"
        '
        'lblPartnerBlagajna
        '
        Me.lblPartnerBlagajna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartnerBlagajna.Location = New System.Drawing.Point(12, 175)
        Me.lblPartnerBlagajna.Name = "lblPartnerBlagajna"
        Me.lblPartnerBlagajna.Size = New System.Drawing.Size(110, 13)
        Me.lblPartnerBlagajna.TabIndex = 12
        Me.lblPartnerBlagajna.Text = "Partner blagajne"
        '
        'txtPartnerBlagajna
        '
        Me.txtPartnerBlagajna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartnerBlagajna.Location = New System.Drawing.Point(126, 172)
        Me.txtPartnerBlagajna.Name = "txtPartnerBlagajna"
        Me.txtPartnerBlagajna.Size = New System.Drawing.Size(120, 20)
        Me.txtPartnerBlagajna.TabIndex = 13
        '
        'lblNacinRobno
        '
        Me.lblNacinRobno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNacinRobno.Location = New System.Drawing.Point(12, 201)
        Me.lblNacinRobno.Name = "lblNacinRobno"
        Me.lblNacinRobno.Size = New System.Drawing.Size(110, 13)
        Me.lblNacinRobno.TabIndex = 14
        Me.lblNacinRobno.Text = "Način (robno)"
        '
        'seNacinRobno
        '
        Me.seNacinRobno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seNacinRobno.Location = New System.Drawing.Point(126, 198)
        Me.seNacinRobno.Name = "seNacinRobno"
        Me.seNacinRobno.Size = New System.Drawing.Size(60, 20)
        Me.seNacinRobno.TabIndex = 15
        '
        'lblTrunc
        '
        Me.lblTrunc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTrunc.Location = New System.Drawing.Point(12, 227)
        Me.lblTrunc.Name = "lblTrunc"
        Me.lblTrunc.Size = New System.Drawing.Size(110, 13)
        Me.lblTrunc.TabIndex = 16
        Me.lblTrunc.Text = "Brisanje postojećih"
        '
        'seTrunc
        '
        Me.seTrunc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seTrunc.Location = New System.Drawing.Point(126, 224)
        Me.seTrunc.Name = "seTrunc"
        Me.seTrunc.Size = New System.Drawing.Size(60, 20)
        Me.seTrunc.TabIndex = 17
        '
        'btnPokreni
        '
        Me.btnPokreni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPokreni.Location = New System.Drawing.Point(332, 296)
        Me.btnPokreni.Name = "btnPokreni"
        Me.btnPokreni.Size = New System.Drawing.Size(85, 23)
        Me.btnPokreni.TabIndex = 18
        Me.btnPokreni.Text = "Pokreni"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(423, 296)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PrenosElviLinForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 330)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPokreni)
        Me.Controls.Add(Me.seTrunc)
        Me.Controls.Add(Me.lblTrunc)
        Me.Controls.Add(Me.seNacinRobno)
        Me.Controls.Add(Me.lblNacinRobno)
        Me.Controls.Add(Me.txtPartnerBlagajna)
        Me.Controls.Add(Me.lblPartnerBlagajna)
        Me.Controls.Add(Me.ceRobnoOstalo)
        Me.Controls.Add(Me.ceRobno)
        Me.Controls.Add(Me.ceKUFBlagajna)
        Me.Controls.Add(Me.cePologPazara)
        Me.Controls.Add(Me.ceKrediti)
        Me.Controls.Add(Me.ceSS)
        Me.Controls.Add(Me.ceGK)
        Me.Controls.Add(Me.ceArtikli)
        Me.Controls.Add(Me.ceSif)
        Me.Controls.Add(Me.btnFajl)
        Me.Controls.Add(Me.txtFajl)
        Me.Controls.Add(Me.lblFajl)
        Me.Name = "PrenosElviLinForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prenos podataka"
        CType(Me.txtFajl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSif.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceArtikli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKrediti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePologPazara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKUFBlagajna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceRobno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceRobnoOstalo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartnerBlagajna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seNacinRobno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seTrunc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblFajl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFajl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFajl As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceSif As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceArtikli As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceGK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceKrediti As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePologPazara As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceKUFBlagajna As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceRobno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceRobnoOstalo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblPartnerBlagajna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartnerBlagajna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNacinRobno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seNacinRobno As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTrunc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seTrunc As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnPokreni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
