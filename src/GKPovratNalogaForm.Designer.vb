<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKPovratNalogaForm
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
        Me.lblPeriod = New DevExpress.XtraEditors.LabelControl()
        Me.sePeriod = New DevExpress.XtraEditors.SpinEdit()
        Me.chkPovezani = New DevExpress.XtraEditors.CheckEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCNalozi = New DevExpress.XtraGrid.GridControl()
        Me.GVNalozi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPovrat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.sePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPovezani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPeriod
        '
        Me.lblPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPeriod.Location = New System.Drawing.Point(12, 15)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(60, 13)
        Me.lblPeriod.TabIndex = 0
        Me.lblPeriod.Text = "Godina"
        '
        'sePeriod
        '
        Me.sePeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sePeriod.Location = New System.Drawing.Point(80, 12)
        Me.sePeriod.Name = "sePeriod"
        Me.sePeriod.Size = New System.Drawing.Size(80, 20)
        Me.sePeriod.TabIndex = 1
        '
        'chkPovezani
        '
        Me.chkPovezani.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPovezani.Location = New System.Drawing.Point(170, 13)
        Me.chkPovezani.Name = "chkPovezani"
        Me.chkPovezani.Size = New System.Drawing.Size(150, 19)
        Me.chkPovezani.TabIndex = 2
        Me.chkPovezani.Properties.Caption = "Prikazi povezane"
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(330, 9)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(90, 26)
        Me.btnUcitaj.TabIndex = 3
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCNalozi
        '
        Me.GCNalozi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNalozi.Location = New System.Drawing.Point(12, 40)
        Me.GCNalozi.MainView = Me.GVNalozi
        Me.GCNalozi.Name = "GCNalozi"
        Me.GCNalozi.Size = New System.Drawing.Size(616, 390)
        Me.GCNalozi.TabIndex = 4
        Me.GCNalozi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNalozi})
        '
        'GVNalozi
        '
        Me.GVNalozi.GridControl = Me.GCNalozi
        Me.GVNalozi.Name = "GVNalozi"
        Me.GVNalozi.OptionsBehavior.Editable = False
        Me.GVNalozi.OptionsView.ShowGroupPanel = False
        '
        'btnPovrat
        '
        Me.btnPovrat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPovrat.Location = New System.Drawing.Point(12, 438)
        Me.btnPovrat.Name = "btnPovrat"
        Me.btnPovrat.Size = New System.Drawing.Size(120, 32)
        Me.btnPovrat.TabIndex = 5
        Me.btnPovrat.Text = "Povrat naloga"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 438)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKPovratNalogaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPovrat)
        Me.Controls.Add(Me.GCNalozi)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.chkPovezani)
        Me.Controls.Add(Me.sePeriod)
        Me.Controls.Add(Me.lblPeriod)
        Me.Name = "GKPovratNalogaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Povrat naloga"
        CType(Me.sePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPovezani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPeriod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePeriod As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkPovezani As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCNalozi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVNalozi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPovrat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
