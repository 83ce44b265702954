<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelStatistikaForm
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
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 16)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(60, 13)
        Me.lblOdDatum.TabIndex = 0
        Me.lblOdDatum.Text = "Od"
        '
        'deOdDatum
        '
        Me.deOdDatum.Location = New System.Drawing.Point(70, 12)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(120, 20)
        Me.deOdDatum.TabIndex = 1
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(200, 16)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(30, 13)
        Me.lblDoDatum.TabIndex = 2
        Me.lblDoDatum.Text = "Do"
        '
        'deDoDatum
        '
        Me.deDoDatum.Location = New System.Drawing.Point(236, 12)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDoDatum.TabIndex = 3
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Location = New System.Drawing.Point(368, 8)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(100, 28)
        Me.btnPrikazi.TabIndex = 4
        Me.btnPrikazi.Text = "Prikazi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 44)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(736, 384)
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
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(12, 438)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(90, 30)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "Print"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(658, 438)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'HotelStatistikaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Name = "HotelStatistikaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistika"
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
