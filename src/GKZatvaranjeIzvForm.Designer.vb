<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKZatvaranjeIzvForm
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
        Me.lblNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.deNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.lblBrojDana = New DevExpress.XtraEditors.LabelControl()
        Me.seBrojDana = New DevExpress.XtraEditors.SpinEdit()
        Me.chkPoDok = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSin = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seBrojDana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(12, 12)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(496, 330)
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
        'lblNaDan
        '
        Me.lblNaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaDan.Location = New System.Drawing.Point(12, 357)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(100, 13)
        Me.lblNaDan.TabIndex = 1
        Me.lblNaDan.Text = "Na dan"
        '
        'deNaDan
        '
        Me.deNaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deNaDan.Location = New System.Drawing.Point(120, 354)
        Me.deNaDan.Name = "deNaDan"
        Me.deNaDan.Size = New System.Drawing.Size(120, 20)
        Me.deNaDan.TabIndex = 2
        '
        'lblBrojDana
        '
        Me.lblBrojDana.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBrojDana.Location = New System.Drawing.Point(12, 383)
        Me.lblBrojDana.Name = "lblBrojDana"
        Me.lblBrojDana.Size = New System.Drawing.Size(100, 13)
        Me.lblBrojDana.TabIndex = 3
        Me.lblBrojDana.Text = "Broj dana"
        '
        'seBrojDana
        '
        Me.seBrojDana.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seBrojDana.Location = New System.Drawing.Point(120, 380)
        Me.seBrojDana.Name = "seBrojDana"
        Me.seBrojDana.Size = New System.Drawing.Size(80, 20)
        Me.seBrojDana.TabIndex = 4
        '
        'chkPoDok
        '
        Me.chkPoDok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPoDok.Location = New System.Drawing.Point(120, 408)
        Me.chkPoDok.Name = "chkPoDok"
        Me.chkPoDok.Size = New System.Drawing.Size(200, 19)
        Me.chkPoDok.TabIndex = 5
        Me.chkPoDok.Properties.Caption = "Po dokumentu"
        '
        'chkSin
        '
        Me.chkSin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSin.Location = New System.Drawing.Point(120, 432)
        Me.chkSin.Name = "chkSin"
        Me.chkSin.Size = New System.Drawing.Size(200, 19)
        Me.chkSin.TabIndex = 6
        Me.chkSin.Properties.Caption = "Sinteticki"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 478)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 7
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(412, 478)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 8
        Me.btnPrintaj.Text = "Printaj"
        '
        'GKZatvaranjeIzvForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 520)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.chkSin)
        Me.Controls.Add(Me.chkPoDok)
        Me.Controls.Add(Me.seBrojDana)
        Me.Controls.Add(Me.lblBrojDana)
        Me.Controls.Add(Me.deNaDan)
        Me.Controls.Add(Me.lblNaDan)
        Me.Controls.Add(Me.GCPartneri)
        Me.Name = "GKZatvaranjeIzvForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dospjela potrazivanja"
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seBrojDana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBrojDana As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seBrojDana As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkPoDok As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
End Class
