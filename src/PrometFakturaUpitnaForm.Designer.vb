<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrometFakturaUpitnaForm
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
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtDoDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblPartneri = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartneri = New DevExpress.XtraEditors.TextEdit()
        Me.chkDnevna = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFiskalizirani = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPoDanima = New DevExpress.XtraEditors.CheckEdit()
        Me.gcSkladista = New DevExpress.XtraGrid.GridControl()
        Me.gvSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcNalozi = New DevExpress.XtraGrid.GridControl()
        Me.gvNalozi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcObrJed = New DevExpress.XtraGrid.GridControl()
        Me.gvObrJed = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDnevna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFiskalizirani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoDanima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(60, 13)
        Me.lblOdDat.TabIndex = 0
        Me.lblOdDat.Text = "Od datuma"
        '
        'dtOdDat
        '
        Me.dtOdDat.EditValue = Nothing
        Me.dtOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtOdDat.EnterMoveNextControl = True
        Me.dtOdDat.Location = New System.Drawing.Point(80, 12)
        Me.dtOdDat.Name = "dtOdDat"
        Me.dtOdDat.Size = New System.Drawing.Size(110, 20)
        Me.dtOdDat.TabIndex = 1
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(200, 15)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDat.TabIndex = 2
        Me.lblDoDat.Text = "Do datuma"
        '
        'dtDoDat
        '
        Me.dtDoDat.EditValue = Nothing
        Me.dtDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDoDat.EnterMoveNextControl = True
        Me.dtDoDat.Location = New System.Drawing.Point(268, 12)
        Me.dtDoDat.Name = "dtDoDat"
        Me.dtDoDat.Size = New System.Drawing.Size(110, 20)
        Me.dtDoDat.TabIndex = 3
        '
        'lblPartneri
        '
        Me.lblPartneri.Location = New System.Drawing.Point(390, 15)
        Me.lblPartneri.Name = "lblPartneri"
        Me.lblPartneri.Size = New System.Drawing.Size(60, 13)
        Me.lblPartneri.TabIndex = 4
        Me.lblPartneri.Text = "Partneri"
        '
        'txtPartneri
        '
        Me.txtPartneri.EnterMoveNextControl = True
        Me.txtPartneri.Location = New System.Drawing.Point(458, 12)
        Me.txtPartneri.Name = "txtPartneri"
        Me.txtPartneri.Size = New System.Drawing.Size(140, 20)
        Me.txtPartneri.TabIndex = 5
        '
        'chkDnevna
        '
        Me.chkDnevna.Location = New System.Drawing.Point(12, 40)
        Me.chkDnevna.Name = "chkDnevna"
        Me.chkDnevna.Properties.Caption = "Dnevna obrada"
        Me.chkDnevna.Size = New System.Drawing.Size(170, 19)
        Me.chkDnevna.TabIndex = 6
        '
        'chkFiskalizirani
        '
        Me.chkFiskalizirani.Location = New System.Drawing.Point(190, 40)
        Me.chkFiskalizirani.Name = "chkFiskalizirani"
        Me.chkFiskalizirani.Properties.Caption = "Samo fiskalizirani"
        Me.chkFiskalizirani.Size = New System.Drawing.Size(170, 19)
        Me.chkFiskalizirani.TabIndex = 7
        '
        'chkPoDanima
        '
        Me.chkPoDanima.Location = New System.Drawing.Point(370, 40)
        Me.chkPoDanima.Name = "chkPoDanima"
        Me.chkPoDanima.Properties.Caption = "Po danima"
        Me.chkPoDanima.Size = New System.Drawing.Size(170, 19)
        Me.chkPoDanima.TabIndex = 8
        '
        'gcSkladista
        '
        Me.gcSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcSkladista.Location = New System.Drawing.Point(12, 68)
        Me.gcSkladista.MainView = Me.gvSkladista
        Me.gcSkladista.Name = "gcSkladista"
        Me.gcSkladista.Size = New System.Drawing.Size(220, 360)
        Me.gcSkladista.TabIndex = 9
        Me.gcSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSkladista})
        '
        'gvSkladista
        '
        Me.gvSkladista.GridControl = Me.gcSkladista
        Me.gvSkladista.Name = "gvSkladista"
        Me.gvSkladista.OptionsBehavior.Editable = False
        Me.gvSkladista.OptionsSelection.MultiSelect = True
        Me.gvSkladista.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvSkladista.OptionsView.ShowAutoFilterRow = True
        Me.gvSkladista.OptionsView.ShowGroupPanel = False
        '
        'gcNalozi
        '
        Me.gcNalozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcNalozi.Location = New System.Drawing.Point(240, 68)
        Me.gcNalozi.MainView = Me.gvNalozi
        Me.gcNalozi.Name = "gcNalozi"
        Me.gcNalozi.Size = New System.Drawing.Size(220, 360)
        Me.gcNalozi.TabIndex = 10
        Me.gcNalozi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNalozi})
        '
        'gvNalozi
        '
        Me.gvNalozi.GridControl = Me.gcNalozi
        Me.gvNalozi.Name = "gvNalozi"
        Me.gvNalozi.OptionsBehavior.Editable = False
        Me.gvNalozi.OptionsSelection.MultiSelect = True
        Me.gvNalozi.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvNalozi.OptionsView.ShowAutoFilterRow = True
        Me.gvNalozi.OptionsView.ShowGroupPanel = False
        '
        'gcObrJed
        '
        Me.gcObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcObrJed.Location = New System.Drawing.Point(468, 68)
        Me.gcObrJed.MainView = Me.gvObrJed
        Me.gcObrJed.Name = "gcObrJed"
        Me.gcObrJed.Size = New System.Drawing.Size(130, 360)
        Me.gcObrJed.TabIndex = 11
        Me.gcObrJed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvObrJed})
        '
        'gvObrJed
        '
        Me.gvObrJed.GridControl = Me.gcObrJed
        Me.gvObrJed.Name = "gvObrJed"
        Me.gvObrJed.OptionsBehavior.Editable = False
        Me.gvObrJed.OptionsSelection.MultiSelect = True
        Me.gvObrJed.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvObrJed.OptionsView.ShowAutoFilterRow = True
        Me.gvObrJed.OptionsView.ShowGroupPanel = False
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(612, 356)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 12
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(612, 396)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 13
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'PrometFakturaUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.gcObrJed)
        Me.Controls.Add(Me.gcNalozi)
        Me.Controls.Add(Me.gcSkladista)
        Me.Controls.Add(Me.chkPoDanima)
        Me.Controls.Add(Me.chkFiskalizirani)
        Me.Controls.Add(Me.chkDnevna)
        Me.Controls.Add(Me.txtPartneri)
        Me.Controls.Add(Me.lblPartneri)
        Me.Controls.Add(Me.dtDoDat)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.dtOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Name = "PrometFakturaUpitnaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrometFakturaUpitnaForm"
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDnevna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFiskalizirani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoDanima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPartneri As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartneri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDnevna As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFiskalizirani As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPoDanima As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcNalozi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNalozi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcObrJed As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvObrJed As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
