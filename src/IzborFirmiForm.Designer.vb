<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IzborFirmiForm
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
        Me.lblKorisnik = New DevExpress.XtraEditors.LabelControl()
        Me.txtKorisnik = New DevExpress.XtraEditors.TextEdit()
        Me.lblLozinka = New DevExpress.XtraEditors.LabelControl()
        Me.txtLozinka = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFirmaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLozinka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKorisnik
        '
        Me.lblKorisnik.Location = New System.Drawing.Point(12, 16)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Size = New System.Drawing.Size(90, 13)
        Me.lblKorisnik.TabIndex = 5
        Me.lblKorisnik.Text = "Korisnik"
        '
        'txtKorisnik
        '
        Me.txtKorisnik.Location = New System.Drawing.Point(110, 12)
        Me.txtKorisnik.Name = "txtKorisnik"
        Me.txtKorisnik.Size = New System.Drawing.Size(302, 20)
        Me.txtKorisnik.TabIndex = 0
        '
        'lblLozinka
        '
        Me.lblLozinka.Location = New System.Drawing.Point(12, 44)
        Me.lblLozinka.Name = "lblLozinka"
        Me.lblLozinka.Size = New System.Drawing.Size(90, 13)
        Me.lblLozinka.TabIndex = 6
        Me.lblLozinka.Text = "Lozinka"
        '
        'txtLozinka
        '
        Me.txtLozinka.Location = New System.Drawing.Point(110, 40)
        Me.txtLozinka.Name = "txtLozinka"
        Me.txtLozinka.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLozinka.Size = New System.Drawing.Size(302, 20)
        Me.txtLozinka.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(12, 68)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(400, 194)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFirmaID, Me.colNaziv})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colFirmaID
        '
        Me.colFirmaID.Caption = "FirmaID"
        Me.colFirmaID.FieldName = "FirmaID"
        Me.colFirmaID.Name = "colFirmaID"
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "Naziv"
        Me.colNaziv.FieldName = "Naziv"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(316, 270)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 270)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 4
        Me.btnOtkazi.Text = "Otkazi"
        '
        'IzborFirmiForm
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(424, 314)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.txtLozinka)
        Me.Controls.Add(Me.lblLozinka)
        Me.Controls.Add(Me.txtKorisnik)
        Me.Controls.Add(Me.lblKorisnik)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IzborFirmiForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Izbor firme"
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLozinka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblKorisnik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKorisnik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLozinka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLozinka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFirmaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
End Class
