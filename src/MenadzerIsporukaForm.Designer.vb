<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenadzerIsporukaForm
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
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOsvjeziIsporuke = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGodina
        '
        Me.lblGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGodina.Location = New System.Drawing.Point(12, 15)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(40, 13)
        Me.lblGodina.TabIndex = 0
        Me.lblGodina.Text = "Godina"
        '
        'seGodina
        '
        Me.seGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodina.Location = New System.Drawing.Point(56, 12)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Size = New System.Drawing.Size(70, 20)
        Me.seGodina.TabIndex = 1
        '
        'lblMjesec
        '
        Me.lblMjesec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesec.Location = New System.Drawing.Point(134, 15)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(40, 13)
        Me.lblMjesec.TabIndex = 2
        Me.lblMjesec.Text = "Mjesec"
        '
        'seMjesec
        '
        Me.seMjesec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seMjesec.Location = New System.Drawing.Point(178, 12)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Size = New System.Drawing.Size(50, 20)
        Me.seMjesec.TabIndex = 3
        '
        'lblKonto
        '
        Me.lblKonto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKonto.Location = New System.Drawing.Point(236, 15)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(50, 13)
        Me.lblKonto.TabIndex = 4
        Me.lblKonto.Text = "Skladište"
        '
        'txtKonto
        '
        Me.txtKonto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKonto.Location = New System.Drawing.Point(290, 12)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(80, 20)
        Me.txtKonto.TabIndex = 5
        '
        'lblSifra
        '
        Me.lblSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSifra.Location = New System.Drawing.Point(378, 15)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(40, 13)
        Me.lblSifra.TabIndex = 6
        Me.lblSifra.Text = "Artikal"
        '
        'txtSifra
        '
        Me.txtSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSifra.Location = New System.Drawing.Point(422, 12)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(100, 20)
        Me.txtSifra.TabIndex = 7
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.Location = New System.Drawing.Point(530, 8)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Size = New System.Drawing.Size(220, 26)
        Me.rgVrsta.TabIndex = 8
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "Isporuke"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "Reversi")})
        Me.rgVrsta.EditValue = CShort(0)
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(863, 10)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 9
        Me.btnPrikazi.Text = "Prikaži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 42)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(936, 474)
        Me.GControl.TabIndex = 10
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnOsvjeziIsporuke
        '
        Me.btnOsvjeziIsporuke.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjeziIsporuke.Location = New System.Drawing.Point(12, 526)
        Me.btnOsvjeziIsporuke.Name = "btnOsvjeziIsporuke"
        Me.btnOsvjeziIsporuke.Size = New System.Drawing.Size(130, 23)
        Me.btnOsvjeziIsporuke.TabIndex = 11
        Me.btnOsvjeziIsporuke.Text = "Osvježi isporuke"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(863, 526)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "Izlaz"
        '
        'MenadzerIsporukaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOsvjeziIsporuke)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.txtKonto)
        Me.Controls.Add(Me.lblKonto)
        Me.Controls.Add(Me.seMjesec)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblGodina)
        Me.Name = "MenadzerIsporukaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menadžer isporuka"
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOsvjeziIsporuke As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
