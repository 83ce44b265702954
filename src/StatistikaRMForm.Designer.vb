<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatistikaRMForm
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
        Me.lblKnjizeno = New DevExpress.XtraEditors.LabelControl()
        Me.cboKnjizeno = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkPredracuni = New DevExpress.XtraEditors.CheckEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPostavke = New DevExpress.XtraEditors.SimpleButton()
        Me.gcStatistika = New DevExpress.XtraGrid.GridControl()
        Me.gvStatistika = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboKnjizeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPredracuni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStatistika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStatistika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKnjizeno
        '
        Me.lblKnjizeno.Location = New System.Drawing.Point(12, 15)
        Me.lblKnjizeno.Name = "lblKnjizeno"
        Me.lblKnjizeno.Size = New System.Drawing.Size(70, 13)
        Me.lblKnjizeno.TabIndex = 0
        Me.lblKnjizeno.Text = "Knjizeno"
        '
        'cboKnjizeno
        '
        Me.cboKnjizeno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKnjizeno.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboKnjizeno.EnterMoveNextControl = True
        Me.cboKnjizeno.Location = New System.Drawing.Point(90, 12)
        Me.cboKnjizeno.Name = "cboKnjizeno"
        Me.cboKnjizeno.Size = New System.Drawing.Size(140, 20)
        Me.cboKnjizeno.TabIndex = 1
        '
        'chkPredracuni
        '
        Me.chkPredracuni.Location = New System.Drawing.Point(245, 13)
        Me.chkPredracuni.Name = "chkPredracuni"
        Me.chkPredracuni.Properties.Caption = "Predracuni"
        Me.chkPredracuni.Size = New System.Drawing.Size(170, 19)
        Me.chkPredracuni.TabIndex = 2
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Location = New System.Drawing.Point(430, 8)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(96, 28)
        Me.btnUcitaj.TabIndex = 3
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'btnPostavke
        '
        Me.btnPostavke.Location = New System.Drawing.Point(532, 8)
        Me.btnPostavke.Name = "btnPostavke"
        Me.btnPostavke.Size = New System.Drawing.Size(96, 28)
        Me.btnPostavke.TabIndex = 4
        Me.btnPostavke.Text = "Postavke"
        '
        'gcStatistika
        '
        Me.gcStatistika.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStatistika.Location = New System.Drawing.Point(12, 44)
        Me.gcStatistika.MainView = Me.gvStatistika
        Me.gcStatistika.Name = "gcStatistika"
        Me.gcStatistika.Size = New System.Drawing.Size(768, 464)
        Me.gcStatistika.TabIndex = 5
        Me.gcStatistika.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStatistika})
        '
        'gvStatistika
        '
        Me.gvStatistika.GridControl = Me.gcStatistika
        Me.gvStatistika.Name = "gvStatistika"
        Me.gvStatistika.OptionsBehavior.Editable = False
        Me.gvStatistika.OptionsView.ShowAutoFilterRow = True
        Me.gvStatistika.OptionsView.ShowGroupPanel = False
        Me.gvStatistika.OptionsView.ShowFooter = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(792, 396)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 476)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'StatistikaRMForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.gcStatistika)
        Me.Controls.Add(Me.btnPostavke)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.chkPredracuni)
        Me.Controls.Add(Me.cboKnjizeno)
        Me.Controls.Add(Me.lblKnjizeno)
        Me.Name = "StatistikaRMForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "StatistikaRMForm"
        CType(Me.cboKnjizeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPredracuni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStatistika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStatistika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblKnjizeno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboKnjizeno As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkPredracuni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPostavke As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcStatistika As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStatistika As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
