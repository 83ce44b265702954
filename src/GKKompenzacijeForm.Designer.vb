<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKKompenzacijeForm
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
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCLista = New DevExpress.XtraGrid.GridControl()
        Me.GVLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.btnRacuni = New DevExpress.XtraEditors.SimpleButton()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.seIznos = New DevExpress.XtraEditors.SpinEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.GCRacuni = New DevExpress.XtraGrid.GridControl()
        Me.GVRacuni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGodina
        '
        Me.lblGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGodina.Location = New System.Drawing.Point(12, 15)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(60, 13)
        Me.lblGodina.TabIndex = 0
        Me.lblGodina.Text = "Godina"
        '
        'seGodina
        '
        Me.seGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodina.Location = New System.Drawing.Point(80, 12)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Size = New System.Drawing.Size(80, 20)
        Me.seGodina.TabIndex = 1
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(170, 9)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(90, 26)
        Me.btnUcitaj.TabIndex = 2
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCLista
        '
        Me.GCLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCLista.Location = New System.Drawing.Point(12, 40)
        Me.GCLista.MainView = Me.GVLista
        Me.GCLista.Name = "GCLista"
        Me.GCLista.Size = New System.Drawing.Size(736, 200)
        Me.GCLista.TabIndex = 3
        Me.GCLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVLista})
        '
        'GVLista
        '
        Me.GVLista.GridControl = Me.GCLista
        Me.GVLista.Name = "GVLista"
        Me.GVLista.OptionsBehavior.Editable = False
        Me.GVLista.OptionsView.ShowGroupPanel = False
        '
        'lblPartner
        '
        Me.lblPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartner.Location = New System.Drawing.Point(12, 253)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(80, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "Partner"
        '
        'txtPartner
        '
        Me.txtPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartner.Location = New System.Drawing.Point(100, 250)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Size = New System.Drawing.Size(120, 20)
        Me.txtPartner.TabIndex = 5
        '
        'btnRacuni
        '
        Me.btnRacuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRacuni.Location = New System.Drawing.Point(228, 248)
        Me.btnRacuni.Name = "btnRacuni"
        Me.btnRacuni.Size = New System.Drawing.Size(110, 24)
        Me.btnRacuni.TabIndex = 6
        Me.btnRacuni.Text = "Racuni partnera"
        '
        'lblBroj
        '
        Me.lblBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBroj.Location = New System.Drawing.Point(350, 253)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(60, 13)
        Me.lblBroj.TabIndex = 7
        Me.lblBroj.Text = "Broj"
        '
        'txtBroj
        '
        Me.txtBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBroj.Location = New System.Drawing.Point(420, 250)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Size = New System.Drawing.Size(120, 20)
        Me.txtBroj.TabIndex = 8
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.Location = New System.Drawing.Point(12, 279)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(80, 13)
        Me.lblDatum.TabIndex = 9
        Me.lblDatum.Text = "Datum"
        '
        'deDatum
        '
        Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatum.Location = New System.Drawing.Point(100, 276)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDatum.TabIndex = 10
        '
        'lblIznos
        '
        Me.lblIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIznos.Location = New System.Drawing.Point(350, 279)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(60, 13)
        Me.lblIznos.TabIndex = 11
        Me.lblIznos.Text = "Iznos"
        '
        'seIznos
        '
        Me.seIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seIznos.Location = New System.Drawing.Point(420, 276)
        Me.seIznos.Name = "seIznos"
        Me.seIznos.Size = New System.Drawing.Size(120, 20)
        Me.seIznos.TabIndex = 12
        '
        'lblNapomena
        '
        Me.lblNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNapomena.Location = New System.Drawing.Point(12, 305)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(80, 13)
        Me.lblNapomena.TabIndex = 13
        Me.lblNapomena.Text = "Napomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.Location = New System.Drawing.Point(100, 302)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Size = New System.Drawing.Size(648, 20)
        Me.txtNapomena.TabIndex = 14
        '
        'GCRacuni
        '
        Me.GCRacuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCRacuni.Location = New System.Drawing.Point(12, 330)
        Me.GCRacuni.MainView = Me.GVRacuni
        Me.GCRacuni.Name = "GCRacuni"
        Me.GCRacuni.Size = New System.Drawing.Size(736, 220)
        Me.GCRacuni.TabIndex = 15
        Me.GCRacuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRacuni})
        '
        'GVRacuni
        '
        Me.GVRacuni.GridControl = Me.GCRacuni
        Me.GVRacuni.Name = "GVRacuni"
        Me.GVRacuni.OptionsBehavior.Editable = False
        Me.GVRacuni.OptionsView.ShowGroupPanel = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 558)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 32)
        Me.btnNovi.TabIndex = 16
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 558)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 32)
        Me.btnSnimi.TabIndex = 17
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 558)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 32)
        Me.btnBrisi.TabIndex = 18
        Me.btnBrisi.Text = "Brisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(658, 558)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKKompenzacijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 600)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCRacuni)
        Me.Controls.Add(Me.txtNapomena)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.seIznos)
        Me.Controls.Add(Me.lblIznos)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtBroj)
        Me.Controls.Add(Me.lblBroj)
        Me.Controls.Add(Me.btnRacuni)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.GCLista)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblGodina)
        Me.Name = "GKKompenzacijeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kompenzacije"
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRacuni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seIznos As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCRacuni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRacuni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
