<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventuraStanjeUpitna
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
        Me.dtNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.gcInventure = New DevExpress.XtraGrid.GridControl()
        Me.gvInventure = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcStanje = New DevExpress.XtraGrid.GridControl()
        Me.gvStanje = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcInventure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInventure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaDan
        '
        Me.lblNaDan.Location = New System.Drawing.Point(12, 15)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(80, 13)
        Me.lblNaDan.TabIndex = 0
        Me.lblNaDan.Text = "Stanje na dan"
        '
        'dtNaDan
        '
        Me.dtNaDan.EditValue = Nothing
        Me.dtNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtNaDan.EnterMoveNextControl = True
        Me.dtNaDan.Location = New System.Drawing.Point(100, 12)
        Me.dtNaDan.Name = "dtNaDan"
        Me.dtNaDan.Size = New System.Drawing.Size(110, 20)
        Me.dtNaDan.TabIndex = 1
        '
        'gcInventure
        '
        Me.gcInventure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcInventure.Location = New System.Drawing.Point(12, 44)
        Me.gcInventure.MainView = Me.gvInventure
        Me.gcInventure.Name = "gcInventure"
        Me.gcInventure.Size = New System.Drawing.Size(300, 464)
        Me.gcInventure.TabIndex = 2
        Me.gcInventure.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInventure})
        '
        'gvInventure
        '
        Me.gvInventure.GridControl = Me.gcInventure
        Me.gvInventure.Name = "gvInventure"
        Me.gvInventure.OptionsBehavior.Editable = False
        Me.gvInventure.OptionsSelection.MultiSelect = True
        Me.gvInventure.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvInventure.OptionsView.ShowAutoFilterRow = True
        Me.gvInventure.OptionsView.ShowGroupPanel = False
        '
        'gcStanje
        '
        Me.gcStanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStanje.Location = New System.Drawing.Point(320, 44)
        Me.gcStanje.MainView = Me.gvStanje
        Me.gcStanje.Name = "gcStanje"
        Me.gcStanje.Size = New System.Drawing.Size(460, 464)
        Me.gcStanje.TabIndex = 3
        Me.gcStanje.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStanje})
        '
        'gvStanje
        '
        Me.gvStanje.GridControl = Me.gcStanje
        Me.gvStanje.Name = "gvStanje"
        Me.gvStanje.OptionsBehavior.Editable = False
        Me.gvStanje.OptionsView.ShowAutoFilterRow = True
        Me.gvStanje.OptionsView.ShowGroupPanel = False
        Me.gvStanje.OptionsView.ShowFooter = True
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(792, 356)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(96, 32)
        Me.btnUcitaj.TabIndex = 4
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(792, 396)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 5
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 476)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'InventuraStanjeUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.gcStanje)
        Me.Controls.Add(Me.gcInventure)
        Me.Controls.Add(Me.dtNaDan)
        Me.Controls.Add(Me.lblNaDan)
        Me.Name = "InventuraStanjeUpitna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InventuraStanjeUpitna"
        CType(Me.dtNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcInventure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInventure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcInventure As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInventure As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcStanje As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStanje As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
