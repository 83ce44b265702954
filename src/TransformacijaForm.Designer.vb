<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransformacijaForm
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
        Me.lblNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.deNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.cePoNCCjenovniku = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPokreni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoNCCjenovniku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaDan
        '
        Me.lblNaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaDan.Location = New System.Drawing.Point(12, 15)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(50, 13)
        Me.lblNaDan.TabIndex = 0
        Me.lblNaDan.Text = "Na dan"
        '
        'deNaDan
        '
        Me.deNaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deNaDan.Location = New System.Drawing.Point(66, 12)
        Me.deNaDan.Name = "deNaDan"
        Me.deNaDan.Size = New System.Drawing.Size(110, 20)
        Me.deNaDan.TabIndex = 1
        '
        'cePoNCCjenovniku
        '
        Me.cePoNCCjenovniku.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePoNCCjenovniku.Location = New System.Drawing.Point(190, 12)
        Me.cePoNCCjenovniku.Name = "cePoNCCjenovniku"
        Me.cePoNCCjenovniku.Size = New System.Drawing.Size(200, 20)
        Me.cePoNCCjenovniku.TabIndex = 2
        Me.cePoNCCjenovniku.Properties.Caption = "Po NC cjenovniku"
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSkladiste.Location = New System.Drawing.Point(400, 15)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(348, 13)
        Me.lblSkladiste.TabIndex = 3
        Me.lblSkladiste.Text = ""
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(736, 394)
        Me.GControl.TabIndex = 4
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnPokreni
        '
        Me.btnPokreni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPokreni.Location = New System.Drawing.Point(572, 446)
        Me.btnPokreni.Name = "btnPokreni"
        Me.btnPokreni.Size = New System.Drawing.Size(85, 23)
        Me.btnPokreni.TabIndex = 5
        Me.btnPokreni.Text = "Pokreni"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(663, 446)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'TransformacijaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPokreni)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.cePoNCCjenovniku)
        Me.Controls.Add(Me.deNaDan)
        Me.Controls.Add(Me.lblNaDan)
        Me.Name = "TransformacijaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transformacija"
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoNCCjenovniku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cePoNCCjenovniku As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPokreni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
