<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKZatvaranjeManual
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
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblRacuni = New DevExpress.XtraEditors.LabelControl()
        Me.GCRacuni = New DevExpress.XtraGrid.GridControl()
        Me.GVRacuni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblVezane = New DevExpress.XtraEditors.LabelControl()
        Me.GCVezane = New DevExpress.XtraGrid.GridControl()
        Me.GVVezane = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblSlobodne = New DevExpress.XtraEditors.LabelControl()
        Me.GCSlobodne = New DevExpress.XtraGrid.GridControl()
        Me.GVSlobodne = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkSamoOtvoreni = New DevExpress.XtraEditors.CheckEdit()
        Me.btnVezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRazduzi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAutomatski = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVezane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVVezane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSlobodne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSlobodne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoOtvoreni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(12, 12)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(260, 530)
        Me.GCPartneri.TabIndex = 0
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri})
        '
        'GVPartneri
        '
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsBehavior.Editable = False
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        '
        'lblRacuni
        '
        Me.lblRacuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRacuni.Location = New System.Drawing.Point(284, 12)
        Me.lblRacuni.Name = "lblRacuni"
        Me.lblRacuni.Size = New System.Drawing.Size(200, 13)
        Me.lblRacuni.TabIndex = 1
        Me.lblRacuni.Text = "Racuni"
        '
        'GCRacuni
        '
        Me.GCRacuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRacuni.Location = New System.Drawing.Point(284, 30)
        Me.GCRacuni.MainView = Me.GVRacuni
        Me.GCRacuni.Name = "GCRacuni"
        Me.GCRacuni.Size = New System.Drawing.Size(604, 170)
        Me.GCRacuni.TabIndex = 2
        Me.GCRacuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRacuni})
        '
        'GVRacuni
        '
        Me.GVRacuni.GridControl = Me.GCRacuni
        Me.GVRacuni.Name = "GVRacuni"
        Me.GVRacuni.OptionsBehavior.Editable = False
        Me.GVRacuni.OptionsView.ShowGroupPanel = False
        '
        'lblVezane
        '
        Me.lblVezane.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVezane.Location = New System.Drawing.Point(284, 206)
        Me.lblVezane.Name = "lblVezane"
        Me.lblVezane.Size = New System.Drawing.Size(200, 13)
        Me.lblVezane.TabIndex = 3
        Me.lblVezane.Text = "Vezane uplate"
        '
        'GCVezane
        '
        Me.GCVezane.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVezane.Location = New System.Drawing.Point(284, 224)
        Me.GCVezane.MainView = Me.GVVezane
        Me.GCVezane.Name = "GCVezane"
        Me.GCVezane.Size = New System.Drawing.Size(604, 150)
        Me.GCVezane.TabIndex = 4
        Me.GCVezane.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVVezane})
        '
        'GVVezane
        '
        Me.GVVezane.GridControl = Me.GCVezane
        Me.GVVezane.Name = "GVVezane"
        Me.GVVezane.OptionsBehavior.Editable = False
        Me.GVVezane.OptionsView.ShowGroupPanel = False
        '
        'lblSlobodne
        '
        Me.lblSlobodne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlobodne.Location = New System.Drawing.Point(284, 380)
        Me.lblSlobodne.Name = "lblSlobodne"
        Me.lblSlobodne.Size = New System.Drawing.Size(200, 13)
        Me.lblSlobodne.TabIndex = 5
        Me.lblSlobodne.Text = "Slobodne uplate"
        '
        'GCSlobodne
        '
        Me.GCSlobodne.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSlobodne.Location = New System.Drawing.Point(284, 398)
        Me.GCSlobodne.MainView = Me.GVSlobodne
        Me.GCSlobodne.Name = "GCSlobodne"
        Me.GCSlobodne.Size = New System.Drawing.Size(604, 144)
        Me.GCSlobodne.TabIndex = 6
        Me.GCSlobodne.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSlobodne})
        '
        'GVSlobodne
        '
        Me.GVSlobodne.GridControl = Me.GCSlobodne
        Me.GVSlobodne.Name = "GVSlobodne"
        Me.GVSlobodne.OptionsBehavior.Editable = False
        Me.GVSlobodne.OptionsView.ShowGroupPanel = False
        '
        'chkSamoOtvoreni
        '
        Me.chkSamoOtvoreni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSamoOtvoreni.Location = New System.Drawing.Point(12, 558)
        Me.chkSamoOtvoreni.Name = "chkSamoOtvoreni"
        Me.chkSamoOtvoreni.Size = New System.Drawing.Size(180, 19)
        Me.chkSamoOtvoreni.TabIndex = 7
        Me.chkSamoOtvoreni.Properties.Caption = "Samo otvoreni racuni"
        '
        'btnVezi
        '
        Me.btnVezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVezi.Location = New System.Drawing.Point(284, 552)
        Me.btnVezi.Name = "btnVezi"
        Me.btnVezi.Size = New System.Drawing.Size(110, 32)
        Me.btnVezi.TabIndex = 8
        Me.btnVezi.Text = "Vezi uplatu"
        '
        'btnRazduzi
        '
        Me.btnRazduzi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRazduzi.Location = New System.Drawing.Point(400, 552)
        Me.btnRazduzi.Name = "btnRazduzi"
        Me.btnRazduzi.Size = New System.Drawing.Size(110, 32)
        Me.btnRazduzi.TabIndex = 9
        Me.btnRazduzi.Text = "Razduzi uplatu"
        '
        'btnAutomatski
        '
        Me.btnAutomatski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAutomatski.Location = New System.Drawing.Point(516, 552)
        Me.btnAutomatski.Name = "btnAutomatski"
        Me.btnAutomatski.Size = New System.Drawing.Size(110, 32)
        Me.btnAutomatski.TabIndex = 10
        Me.btnAutomatski.Text = "Automatski"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 552)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKZatvaranjeManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnAutomatski)
        Me.Controls.Add(Me.btnRazduzi)
        Me.Controls.Add(Me.btnVezi)
        Me.Controls.Add(Me.chkSamoOtvoreni)
        Me.Controls.Add(Me.GCSlobodne)
        Me.Controls.Add(Me.lblSlobodne)
        Me.Controls.Add(Me.GCVezane)
        Me.Controls.Add(Me.lblVezane)
        Me.Controls.Add(Me.GCRacuni)
        Me.Controls.Add(Me.lblRacuni)
        Me.Controls.Add(Me.GCPartneri)
        Me.Name = "GKZatvaranjeManual"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rucno zatvaranje"
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVezane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVVezane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSlobodne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSlobodne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoOtvoreni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblRacuni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCRacuni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRacuni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblVezane As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCVezane As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVezane As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSlobodne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSlobodne As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSlobodne As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkSamoOtvoreni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRazduzi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAutomatski As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
