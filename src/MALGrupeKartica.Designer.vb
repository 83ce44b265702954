<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MALGrupeKartica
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
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.GVGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblVrste = New DevExpress.XtraEditors.LabelControl()
        Me.GCVrste = New DevExpress.XtraGrid.GridControl()
        Me.GVVrste = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblPopusti = New DevExpress.XtraEditors.LabelControl()
        Me.GCPopusti = New DevExpress.XtraGrid.GridControl()
        Me.GVPopusti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPopusti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPopusti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCGrupe
        '
        Me.GCGrupe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCGrupe.Location = New System.Drawing.Point(12, 12)
        Me.GCGrupe.MainView = Me.GVGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(300, 480)
        Me.GCGrupe.TabIndex = 0
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGrupe})
        '
        'GVGrupe
        '
        Me.GVGrupe.GridControl = Me.GCGrupe
        Me.GVGrupe.Name = "GVGrupe"
        Me.GVGrupe.OptionsBehavior.Editable = False
        Me.GVGrupe.OptionsView.ShowGroupPanel = False
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(324, 16)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(60, 13)
        Me.lblNaziv.TabIndex = 1
        Me.lblNaziv.Text = "Naziv"
        '
        'txtNaziv
        '
        Me.txtNaziv.Location = New System.Drawing.Point(390, 12)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(398, 20)
        Me.txtNaziv.TabIndex = 2
        '
        'lblVrste
        '
        Me.lblVrste.Location = New System.Drawing.Point(324, 44)
        Me.lblVrste.Name = "lblVrste"
        Me.lblVrste.Size = New System.Drawing.Size(200, 13)
        Me.lblVrste.TabIndex = 3
        Me.lblVrste.Text = "Vrste kartica"
        '
        'GCVrste
        '
        Me.GCVrste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVrste.Location = New System.Drawing.Point(324, 62)
        Me.GCVrste.MainView = Me.GVVrste
        Me.GCVrste.Name = "GCVrste"
        Me.GCVrste.Size = New System.Drawing.Size(464, 200)
        Me.GCVrste.TabIndex = 4
        Me.GCVrste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVVrste})
        '
        'GVVrste
        '
        Me.GVVrste.GridControl = Me.GCVrste
        Me.GVVrste.Name = "GVVrste"
        Me.GVVrste.OptionsBehavior.Editable = False
        Me.GVVrste.OptionsView.ShowGroupPanel = False
        '
        'lblPopusti
        '
        Me.lblPopusti.Location = New System.Drawing.Point(324, 272)
        Me.lblPopusti.Name = "lblPopusti"
        Me.lblPopusti.Size = New System.Drawing.Size(200, 13)
        Me.lblPopusti.TabIndex = 5
        Me.lblPopusti.Text = "Popusti"
        '
        'GCPopusti
        '
        Me.GCPopusti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPopusti.Location = New System.Drawing.Point(324, 290)
        Me.GCPopusti.MainView = Me.GVPopusti
        Me.GCPopusti.Name = "GCPopusti"
        Me.GCPopusti.Size = New System.Drawing.Size(464, 202)
        Me.GCPopusti.TabIndex = 6
        Me.GCPopusti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPopusti})
        '
        'GVPopusti
        '
        Me.GVPopusti.GridControl = Me.GCPopusti
        Me.GVPopusti.Name = "GVPopusti"
        Me.GVPopusti.OptionsBehavior.Editable = False
        Me.GVPopusti.OptionsView.ShowGroupPanel = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 512)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 30)
        Me.btnNovi.TabIndex = 7
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 512)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 8
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 512)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 30)
        Me.btnBrisi.TabIndex = 9
        Me.btnBrisi.Text = "Brisi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(300, 512)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(90, 30)
        Me.btnPrintaj.TabIndex = 10
        Me.btnPrintaj.Text = "Print"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(698, 512)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'MALGrupeKartica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCPopusti)
        Me.Controls.Add(Me.lblPopusti)
        Me.Controls.Add(Me.GCVrste)
        Me.Controls.Add(Me.lblVrste)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.GCGrupe)
        Me.Name = "MALGrupeKartica"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grupe kartica"
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPopusti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPopusti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVrste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCVrste As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVrste As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPopusti As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPopusti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPopusti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
