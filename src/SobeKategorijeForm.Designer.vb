<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SobeKategorijeForm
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
        Me.lblID = New DevExpress.XtraEditors.LabelControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.chkAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNaziv2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis2 = New DevExpress.XtraEditors.TextEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(616, 290)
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
        'lblID
        '
        Me.lblID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblID.Location = New System.Drawing.Point(12, 314)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(70, 13)
        Me.lblID.TabIndex = 1
        Me.lblID.Text = "ID"
        '
        'txtID
        '
        Me.txtID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtID.Location = New System.Drawing.Point(90, 310)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(120, 20)
        Me.txtID.TabIndex = 2
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Location = New System.Drawing.Point(224, 314)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(70, 13)
        Me.lblNaziv.TabIndex = 3
        Me.lblNaziv.Text = "Naziv"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.Location = New System.Drawing.Point(300, 310)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(220, 20)
        Me.txtNaziv.TabIndex = 4
        '
        'chkAktivno
        '
        Me.chkAktivno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAktivno.Location = New System.Drawing.Point(530, 310)
        Me.chkAktivno.Name = "chkAktivno"
        Me.chkAktivno.Size = New System.Drawing.Size(98, 20)
        Me.chkAktivno.TabIndex = 5
        Me.chkAktivno.Properties.Caption = "Aktivno"
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv2.Location = New System.Drawing.Point(12, 340)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(70, 13)
        Me.lblNaziv2.TabIndex = 6
        Me.lblNaziv2.Text = "Naziv 2"
        '
        'txtNaziv2
        '
        Me.txtNaziv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv2.Location = New System.Drawing.Point(90, 336)
        Me.txtNaziv2.Name = "txtNaziv2"
        Me.txtNaziv2.Size = New System.Drawing.Size(120, 20)
        Me.txtNaziv2.TabIndex = 7
        '
        'lblOpis
        '
        Me.lblOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis.Location = New System.Drawing.Point(224, 340)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(70, 13)
        Me.lblOpis.TabIndex = 8
        Me.lblOpis.Text = "Opis"
        '
        'txtOpis
        '
        Me.txtOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpis.Location = New System.Drawing.Point(300, 336)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Size = New System.Drawing.Size(328, 20)
        Me.txtOpis.TabIndex = 9
        '
        'lblOpis2
        '
        Me.lblOpis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis2.Location = New System.Drawing.Point(12, 366)
        Me.lblOpis2.Name = "lblOpis2"
        Me.lblOpis2.Size = New System.Drawing.Size(70, 13)
        Me.lblOpis2.TabIndex = 10
        Me.lblOpis2.Text = "Opis 2"
        '
        'txtOpis2
        '
        Me.txtOpis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpis2.Location = New System.Drawing.Point(90, 362)
        Me.txtOpis2.Name = "txtOpis2"
        Me.txtOpis2.Size = New System.Drawing.Size(538, 20)
        Me.txtOpis2.TabIndex = 11
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 404)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 30)
        Me.btnNovi.TabIndex = 12
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 404)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 13
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 404)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 30)
        Me.btnBrisi.TabIndex = 14
        Me.btnBrisi.Text = "Brisi"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(300, 404)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(90, 30)
        Me.btnOsvjezi.TabIndex = 15
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 404)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 16
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SobeKategorijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 450)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.txtOpis2)
        Me.Controls.Add(Me.lblOpis2)
        Me.Controls.Add(Me.txtOpis)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.txtNaziv2)
        Me.Controls.Add(Me.lblNaziv2)
        Me.Controls.Add(Me.chkAktivno)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.GControl)
        Me.Name = "SobeKategorijeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SobeKategorijeForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNaziv2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
