<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSFormUpitna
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
        Me.lblProdavnica = New DevExpress.XtraEditors.LabelControl()
        Me.seProdavnica = New DevExpress.XtraEditors.SpinEdit()
        Me.lblKasa = New DevExpress.XtraEditors.LabelControl()
        Me.seKasa = New DevExpress.XtraEditors.SpinEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblPumpe = New DevExpress.XtraEditors.LabelControl()
        Me.GCPumpe = New DevExpress.XtraGrid.GridControl()
        Me.GVPumpe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTotali = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSonde = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seProdavnica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPumpe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPumpe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProdavnica
        '
        Me.lblProdavnica.Location = New System.Drawing.Point(12, 16)
        Me.lblProdavnica.Name = "lblProdavnica"
        Me.lblProdavnica.Size = New System.Drawing.Size(80, 13)
        Me.lblProdavnica.TabIndex = 0
        Me.lblProdavnica.Text = "Prodavnica"
        '
        'seProdavnica
        '
        Me.seProdavnica.Location = New System.Drawing.Point(96, 12)
        Me.seProdavnica.Name = "seProdavnica"
        Me.seProdavnica.Size = New System.Drawing.Size(80, 20)
        Me.seProdavnica.TabIndex = 1
        '
        'lblKasa
        '
        Me.lblKasa.Location = New System.Drawing.Point(186, 16)
        Me.lblKasa.Name = "lblKasa"
        Me.lblKasa.Size = New System.Drawing.Size(40, 13)
        Me.lblKasa.TabIndex = 2
        Me.lblKasa.Text = "Kasa"
        '
        'seKasa
        '
        Me.seKasa.Location = New System.Drawing.Point(230, 12)
        Me.seKasa.Name = "seKasa"
        Me.seKasa.Size = New System.Drawing.Size(80, 20)
        Me.seKasa.TabIndex = 3
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Location = New System.Drawing.Point(320, 8)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(100, 28)
        Me.btnUcitaj.TabIndex = 4
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 44)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(796, 250)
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
        'lblPumpe
        '
        Me.lblPumpe.Location = New System.Drawing.Point(12, 304)
        Me.lblPumpe.Name = "lblPumpe"
        Me.lblPumpe.Size = New System.Drawing.Size(300, 13)
        Me.lblPumpe.TabIndex = 6
        Me.lblPumpe.Text = "Pumpe"
        '
        'GCPumpe
        '
        Me.GCPumpe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPumpe.Location = New System.Drawing.Point(12, 322)
        Me.GCPumpe.MainView = Me.GVPumpe
        Me.GCPumpe.Name = "GCPumpe"
        Me.GCPumpe.Size = New System.Drawing.Size(796, 180)
        Me.GCPumpe.TabIndex = 7
        Me.GCPumpe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPumpe})
        '
        'GVPumpe
        '
        Me.GVPumpe.GridControl = Me.GCPumpe
        Me.GVPumpe.Name = "GVPumpe"
        Me.GVPumpe.OptionsBehavior.Editable = False
        Me.GVPumpe.OptionsView.ShowGroupPanel = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(12, 516)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 8
        Me.btnSnimi.Text = "Snimi"
        '
        'btnTotali
        '
        Me.btnTotali.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTotali.Location = New System.Drawing.Point(108, 516)
        Me.btnTotali.Name = "btnTotali"
        Me.btnTotali.Size = New System.Drawing.Size(90, 30)
        Me.btnTotali.TabIndex = 9
        Me.btnTotali.Text = "Totali"
        '
        'btnSonde
        '
        Me.btnSonde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSonde.Location = New System.Drawing.Point(204, 516)
        Me.btnSonde.Name = "btnSonde"
        Me.btnSonde.Size = New System.Drawing.Size(90, 30)
        Me.btnSonde.TabIndex = 10
        Me.btnSonde.Text = "Sonde"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(718, 516)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'POSFormUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSonde)
        Me.Controls.Add(Me.btnTotali)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCPumpe)
        Me.Controls.Add(Me.lblPumpe)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.seKasa)
        Me.Controls.Add(Me.lblKasa)
        Me.Controls.Add(Me.seProdavnica)
        Me.Controls.Add(Me.lblProdavnica)
        Me.Name = "POSFormUpitna"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS parametri"
        CType(Me.seProdavnica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPumpe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPumpe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblProdavnica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seProdavnica As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblKasa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seKasa As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPumpe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPumpe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPumpe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTotali As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSonde As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
