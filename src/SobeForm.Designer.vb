<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SobeForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.cboTip = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKat = New DevExpress.XtraEditors.LabelControl()
        Me.cboKat = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKapacitet = New DevExpress.XtraEditors.LabelControl()
        Me.seKapacitet = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPomocni = New DevExpress.XtraEditors.LabelControl()
        Me.sePomocni = New DevExpress.XtraEditors.SpinEdit()
        Me.lblEtaza = New DevExpress.XtraEditors.LabelControl()
        Me.seEtaza = New DevExpress.XtraEditors.SpinEdit()
        Me.chkAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKapacitet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePomocni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seEtaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(656, 300)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'lblBroj
        '
        Me.lblBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBroj.Location = New System.Drawing.Point(12, 324)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(70, 13)
        Me.lblBroj.TabIndex = 1
        Me.lblBroj.Text = "Broj"
        '
        'txtBroj
        '
        Me.txtBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBroj.Location = New System.Drawing.Point(90, 320)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Size = New System.Drawing.Size(100, 20)
        Me.txtBroj.TabIndex = 2
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Location = New System.Drawing.Point(200, 324)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(60, 13)
        Me.lblTip.TabIndex = 3
        Me.lblTip.Text = "Tip"
        '
        'cboTip
        '
        Me.cboTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboTip.Location = New System.Drawing.Point(262, 320)
        Me.cboTip.Name = "cboTip"
        Me.cboTip.Size = New System.Drawing.Size(160, 20)
        Me.cboTip.TabIndex = 4
        '
        'lblKat
        '
        Me.lblKat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKat.Location = New System.Drawing.Point(432, 324)
        Me.lblKat.Name = "lblKat"
        Me.lblKat.Size = New System.Drawing.Size(60, 13)
        Me.lblKat.TabIndex = 5
        Me.lblKat.Text = "Kategorija"
        '
        'cboKat
        '
        Me.cboKat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboKat.Location = New System.Drawing.Point(500, 320)
        Me.cboKat.Name = "cboKat"
        Me.cboKat.Size = New System.Drawing.Size(168, 20)
        Me.cboKat.TabIndex = 6
        '
        'lblKapacitet
        '
        Me.lblKapacitet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKapacitet.Location = New System.Drawing.Point(12, 350)
        Me.lblKapacitet.Name = "lblKapacitet"
        Me.lblKapacitet.Size = New System.Drawing.Size(70, 13)
        Me.lblKapacitet.TabIndex = 7
        Me.lblKapacitet.Text = "Kapacitet"
        '
        'seKapacitet
        '
        Me.seKapacitet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seKapacitet.Location = New System.Drawing.Point(90, 346)
        Me.seKapacitet.Name = "seKapacitet"
        Me.seKapacitet.Size = New System.Drawing.Size(100, 20)
        Me.seKapacitet.TabIndex = 8
        '
        'lblPomocni
        '
        Me.lblPomocni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPomocni.Location = New System.Drawing.Point(200, 350)
        Me.lblPomocni.Name = "lblPomocni"
        Me.lblPomocni.Size = New System.Drawing.Size(60, 13)
        Me.lblPomocni.TabIndex = 9
        Me.lblPomocni.Text = "Pomocni"
        '
        'sePomocni
        '
        Me.sePomocni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sePomocni.Location = New System.Drawing.Point(262, 346)
        Me.sePomocni.Name = "sePomocni"
        Me.sePomocni.Size = New System.Drawing.Size(80, 20)
        Me.sePomocni.TabIndex = 10
        '
        'lblEtaza
        '
        Me.lblEtaza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEtaza.Location = New System.Drawing.Point(352, 350)
        Me.lblEtaza.Name = "lblEtaza"
        Me.lblEtaza.Size = New System.Drawing.Size(40, 13)
        Me.lblEtaza.TabIndex = 11
        Me.lblEtaza.Text = "Etaza"
        '
        'seEtaza
        '
        Me.seEtaza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seEtaza.Location = New System.Drawing.Point(396, 346)
        Me.seEtaza.Name = "seEtaza"
        Me.seEtaza.Size = New System.Drawing.Size(80, 20)
        Me.seEtaza.TabIndex = 12
        '
        'chkAktivno
        '
        Me.chkAktivno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAktivno.Location = New System.Drawing.Point(500, 346)
        Me.chkAktivno.Name = "chkAktivno"
        Me.chkAktivno.Size = New System.Drawing.Size(120, 20)
        Me.chkAktivno.TabIndex = 13
        Me.chkAktivno.Properties.Caption = "Aktivno"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 424)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 30)
        Me.btnNovi.TabIndex = 14
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 424)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 15
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 424)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 30)
        Me.btnBrisi.TabIndex = 16
        Me.btnBrisi.Text = "Brisi"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(300, 424)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(90, 30)
        Me.btnOsvjezi.TabIndex = 17
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(578, 424)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 18
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SobeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 470)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.chkAktivno)
        Me.Controls.Add(Me.seEtaza)
        Me.Controls.Add(Me.lblEtaza)
        Me.Controls.Add(Me.sePomocni)
        Me.Controls.Add(Me.lblPomocni)
        Me.Controls.Add(Me.seKapacitet)
        Me.Controls.Add(Me.lblKapacitet)
        Me.Controls.Add(Me.cboKat)
        Me.Controls.Add(Me.lblKat)
        Me.Controls.Add(Me.cboTip)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.txtBroj)
        Me.Controls.Add(Me.lblBroj)
        Me.Controls.Add(Me.GControl)
        Me.Name = "SobeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sobe"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKapacitet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePomocni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seEtaza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTip As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboKat As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKapacitet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seKapacitet As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPomocni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePomocni As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblEtaza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seEtaza As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
