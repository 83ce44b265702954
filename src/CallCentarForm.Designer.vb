<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallCentarForm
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
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.btnPartner = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPartnerNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.txtVrsta = New DevExpress.XtraEditors.TextEdit()
        Me.ceZavrseno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.cboNapomena = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.meOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZavrseno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGodina
        '
        Me.lblGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGodina.Location = New System.Drawing.Point(12, 15)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(45, 13)
        Me.lblGodina.TabIndex = 0
        Me.lblGodina.Text = "Godina"
        '
        'seGodina
        '
        Me.seGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodina.Location = New System.Drawing.Point(60, 12)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Size = New System.Drawing.Size(80, 20)
        Me.seGodina.TabIndex = 1
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(146, 10)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(85, 23)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.Text = "Osvježi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(876, 330)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'lblPartner
        '
        Me.lblPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartner.Location = New System.Drawing.Point(12, 385)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(70, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "Partner"
        '
        'txtPartner
        '
        Me.txtPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartner.Location = New System.Drawing.Point(86, 382)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Size = New System.Drawing.Size(110, 20)
        Me.txtPartner.TabIndex = 5
        '
        'btnPartner
        '
        Me.btnPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPartner.Location = New System.Drawing.Point(200, 380)
        Me.btnPartner.Name = "btnPartner"
        Me.btnPartner.Size = New System.Drawing.Size(30, 23)
        Me.btnPartner.TabIndex = 6
        Me.btnPartner.Text = "..."
        '
        'lblPartnerNaziv
        '
        Me.lblPartnerNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartnerNaziv.Location = New System.Drawing.Point(236, 385)
        Me.lblPartnerNaziv.Name = "lblPartnerNaziv"
        Me.lblPartnerNaziv.Size = New System.Drawing.Size(300, 13)
        Me.lblPartnerNaziv.TabIndex = 7
        Me.lblPartnerNaziv.Text = ""
        '
        'lblSaldo
        '
        Me.lblSaldo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo.Location = New System.Drawing.Point(540, 385)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(200, 13)
        Me.lblSaldo.TabIndex = 8
        Me.lblSaldo.Text = ""
        '
        'lblVrsta
        '
        Me.lblVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVrsta.Location = New System.Drawing.Point(12, 411)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(70, 13)
        Me.lblVrsta.TabIndex = 9
        Me.lblVrsta.Text = "Vrsta"
        '
        'txtVrsta
        '
        Me.txtVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtVrsta.Location = New System.Drawing.Point(86, 408)
        Me.txtVrsta.Name = "txtVrsta"
        Me.txtVrsta.Size = New System.Drawing.Size(200, 20)
        Me.txtVrsta.TabIndex = 10
        '
        'ceZavrseno
        '
        Me.ceZavrseno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceZavrseno.Location = New System.Drawing.Point(300, 408)
        Me.ceZavrseno.Name = "ceZavrseno"
        Me.ceZavrseno.Size = New System.Drawing.Size(120, 20)
        Me.ceZavrseno.TabIndex = 11
        Me.ceZavrseno.Properties.Caption = "Završeno"
        '
        'lblNapomena
        '
        Me.lblNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNapomena.Location = New System.Drawing.Point(12, 437)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(70, 13)
        Me.lblNapomena.TabIndex = 12
        Me.lblNapomena.Text = "Napomena"
        '
        'cboNapomena
        '
        Me.cboNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboNapomena.Location = New System.Drawing.Point(86, 434)
        Me.cboNapomena.Name = "cboNapomena"
        Me.cboNapomena.Size = New System.Drawing.Size(450, 20)
        Me.cboNapomena.TabIndex = 13
        '
        'lblOpis
        '
        Me.lblOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis.Location = New System.Drawing.Point(12, 463)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(70, 13)
        Me.lblOpis.TabIndex = 14
        Me.lblOpis.Text = "Opis"
        '
        'meOpis
        '
        Me.meOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meOpis.Location = New System.Drawing.Point(86, 460)
        Me.meOpis.Name = "meOpis"
        Me.meOpis.Size = New System.Drawing.Size(802, 76)
        Me.meOpis.TabIndex = 15
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 546)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(85, 23)
        Me.btnNovi.TabIndex = 16
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(103, 546)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 17
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(194, 546)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisi.TabIndex = 18
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 546)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "Izlaz"
        '
        'CallCentarForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 580)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.meOpis)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.cboNapomena)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.ceZavrseno)
        Me.Controls.Add(Me.txtVrsta)
        Me.Controls.Add(Me.lblVrsta)
        Me.Controls.Add(Me.lblSaldo)
        Me.Controls.Add(Me.lblPartnerNaziv)
        Me.Controls.Add(Me.btnPartner)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblGodina)
        Me.Name = "CallCentarForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Call centar"
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZavrseno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPartner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPartnerNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVrsta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceZavrseno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboNapomena As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents meOpis As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
