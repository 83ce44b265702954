<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMArtikalForm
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
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.btnIzaberi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSifra
        '
        Me.lblSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSifra.Location = New System.Drawing.Point(12, 15)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(50, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "Artikal"
        '
        'txtSifra
        '
        Me.txtSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSifra.Location = New System.Drawing.Point(66, 12)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(120, 20)
        Me.txtSifra.TabIndex = 1
        '
        'btnIzaberi
        '
        Me.btnIzaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzaberi.Location = New System.Drawing.Point(190, 10)
        Me.btnIzaberi.Name = "btnIzaberi"
        Me.btnIzaberi.Size = New System.Drawing.Size(30, 23)
        Me.btnIzaberi.TabIndex = 2
        Me.btnIzaberi.Text = "..."
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Location = New System.Drawing.Point(228, 15)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(430, 13)
        Me.lblNaziv.TabIndex = 3
        Me.lblNaziv.Text = ""
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(763, 10)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 4
        Me.btnPrikazi.Text = "Prikaži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(836, 434)
        Me.GControl.TabIndex = 5
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(763, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'CRMArtikalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.btnIzaberi)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Name = "CRMArtikalForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRM - žurnal artikla"
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnIzaberi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
