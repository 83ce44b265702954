<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKStatistikaForm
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
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.seTip = New DevExpress.XtraEditors.SpinEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCStatistika = New DevExpress.XtraGrid.GridControl()
        Me.GVStatistika = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStatistika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVStatistika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblOdDatum.TabIndex = 0
        Me.lblOdDatum.Text = "Od datuma"
        '
        'deOdDatum
        '
        Me.deOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deOdDatum.Location = New System.Drawing.Point(88, 12)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(110, 20)
        Me.deOdDatum.TabIndex = 1
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDoDatum.Location = New System.Drawing.Point(210, 15)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblDoDatum.TabIndex = 2
        Me.lblDoDatum.Text = "Do datuma"
        '
        'deDoDatum
        '
        Me.deDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDoDatum.Location = New System.Drawing.Point(286, 12)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(110, 20)
        Me.deDoDatum.TabIndex = 3
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Location = New System.Drawing.Point(410, 15)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(40, 13)
        Me.lblTip.TabIndex = 4
        Me.lblTip.Text = "Vrsta"
        '
        'seTip
        '
        Me.seTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seTip.Location = New System.Drawing.Point(456, 12)
        Me.seTip.Name = "seTip"
        Me.seTip.Size = New System.Drawing.Size(60, 20)
        Me.seTip.TabIndex = 5
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(530, 9)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(90, 26)
        Me.btnUcitaj.TabIndex = 6
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCStatistika
        '
        Me.GCStatistika.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStatistika.Location = New System.Drawing.Point(12, 40)
        Me.GCStatistika.MainView = Me.GVStatistika
        Me.GCStatistika.Name = "GCStatistika"
        Me.GCStatistika.Size = New System.Drawing.Size(736, 430)
        Me.GCStatistika.TabIndex = 7
        Me.GCStatistika.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVStatistika})
        '
        'GVStatistika
        '
        Me.GVStatistika.GridControl = Me.GCStatistika
        Me.GVStatistika.Name = "GVStatistika"
        Me.GVStatistika.OptionsBehavior.Editable = False
        Me.GVStatistika.OptionsView.ShowGroupPanel = False
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(12, 478)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(90, 32)
        Me.btnExport.TabIndex = 8
        Me.btnExport.Text = "Excel"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(658, 478)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKStatistikaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GCStatistika)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.seTip)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Name = "GKStatistikaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistika glavne knjige"
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStatistika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVStatistika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seTip As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCStatistika As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVStatistika As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
