<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchStoloviForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblNarudzbe = New DevExpress.XtraEditors.LabelControl()
        Me.GCNarudzbe = New DevExpress.XtraGrid.GridControl()
        Me.GVNarudzbe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblSto = New DevExpress.XtraEditors.LabelControl()
        Me.seSto = New DevExpress.XtraEditors.SpinEdit()
        Me.btnOdaberi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(330, 430)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'lblNarudzbe
        '
        Me.lblNarudzbe.Location = New System.Drawing.Point(354, 12)
        Me.lblNarudzbe.Name = "lblNarudzbe"
        Me.lblNarudzbe.Size = New System.Drawing.Size(200, 13)
        Me.lblNarudzbe.TabIndex = 1
        Me.lblNarudzbe.Text = "Narudzbe stola"
        '
        'GCNarudzbe
        '
        Me.GCNarudzbe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNarudzbe.Location = New System.Drawing.Point(354, 30)
        Me.GCNarudzbe.MainView = Me.GVNarudzbe
        Me.GCNarudzbe.Name = "GCNarudzbe"
        Me.GCNarudzbe.Size = New System.Drawing.Size(334, 412)
        Me.GCNarudzbe.TabIndex = 2
        Me.GCNarudzbe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNarudzbe})
        '
        'GVNarudzbe
        '
        Me.GVNarudzbe.GridControl = Me.GCNarudzbe
        Me.GVNarudzbe.Name = "GVNarudzbe"
        Me.GVNarudzbe.OptionsBehavior.Editable = False
        Me.GVNarudzbe.OptionsView.ShowGroupPanel = False
        '
        'lblSto
        '
        Me.lblSto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSto.Location = New System.Drawing.Point(12, 462)
        Me.lblSto.Name = "lblSto"
        Me.lblSto.Size = New System.Drawing.Size(60, 20)
        Me.lblSto.TabIndex = 3
        Me.lblSto.Text = "Sto"
        '
        'seSto
        '
        Me.seSto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seSto.Location = New System.Drawing.Point(76, 458)
        Me.seSto.Name = "seSto"
        Me.seSto.Size = New System.Drawing.Size(100, 26)
        Me.seSto.TabIndex = 4
        '
        'btnOdaberi
        '
        Me.btnOdaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOdaberi.Location = New System.Drawing.Point(186, 452)
        Me.btnOdaberi.Name = "btnOdaberi"
        Me.btnOdaberi.Size = New System.Drawing.Size(150, 56)
        Me.btnOdaberi.TabIndex = 5
        Me.btnOdaberi.Text = "Odaberi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 452)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(150, 56)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'TouchStoloviForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOdaberi)
        Me.Controls.Add(Me.seSto)
        Me.Controls.Add(Me.lblSto)
        Me.Controls.Add(Me.GCNarudzbe)
        Me.Controls.Add(Me.lblNarudzbe)
        Me.Controls.Add(Me.GControl)
        Me.Name = "TouchStoloviForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stolovi"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblNarudzbe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCNarudzbe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVNarudzbe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seSto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnOdaberi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
