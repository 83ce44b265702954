<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrijenosnicaOdIstorijeVozila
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
        Me.lblSasija = New DevExpress.XtraEditors.LabelControl()
        Me.txtSasija = New DevExpress.XtraEditors.TextEdit()
        Me.btnVozilo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSve = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSasija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSasija
        '
        Me.lblSasija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSasija.Location = New System.Drawing.Point(12, 15)
        Me.lblSasija.Name = "lblSasija"
        Me.lblSasija.Size = New System.Drawing.Size(70, 13)
        Me.lblSasija.TabIndex = 0
        Me.lblSasija.Text = "Broj šasije"
        '
        'txtSasija
        '
        Me.txtSasija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSasija.Location = New System.Drawing.Point(86, 12)
        Me.txtSasija.Name = "txtSasija"
        Me.txtSasija.Size = New System.Drawing.Size(200, 20)
        Me.txtSasija.TabIndex = 1
        '
        'btnVozilo
        '
        Me.btnVozilo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVozilo.Location = New System.Drawing.Point(290, 10)
        Me.btnVozilo.Name = "btnVozilo"
        Me.btnVozilo.Size = New System.Drawing.Size(30, 23)
        Me.btnVozilo.TabIndex = 2
        Me.btnVozilo.Text = "..."
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(663, 10)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 3
        Me.btnPrikazi.Text = "Prikaži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(736, 374)
        Me.GControl.TabIndex = 4
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnSve
        '
        Me.btnSve.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSve.Location = New System.Drawing.Point(12, 426)
        Me.btnSve.Name = "btnSve"
        Me.btnSve.Size = New System.Drawing.Size(85, 23)
        Me.btnSve.TabIndex = 5
        Me.btnSve.Text = "Označi sve"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(572, 426)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrenesi.TabIndex = 6
        Me.btnPrenesi.Text = "Prenesi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(663, 426)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PrijenosnicaOdIstorijeVozila
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.btnSve)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.btnVozilo)
        Me.Controls.Add(Me.txtSasija)
        Me.Controls.Add(Me.lblSasija)
        Me.Name = "PrijenosnicaOdIstorijeVozila"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stavke iz istorije vozila"
        CType(Me.txtSasija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSasija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSasija As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnVozilo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
