<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KarticeRobnoPivot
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
        Me.lblSifre = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifre = New DevExpress.XtraEditors.TextEdit()
        Me.chkDnevna = New DevExpress.XtraEditors.CheckEdit()
        Me.gcSkladista = New DevExpress.XtraGrid.GridControl()
        Me.gvSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcKartice = New DevExpress.XtraGrid.GridControl()
        Me.gvKartice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDnevna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcKartice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKartice, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblSifre
        '
        Me.lblSifre.Location = New System.Drawing.Point(390, 15)
        Me.lblSifre.Name = "lblSifre"
        Me.lblSifre.Size = New System.Drawing.Size(60, 13)
        Me.lblSifre.TabIndex = 4
        Me.lblSifre.Text = "Sifre"
        '
        'txtSifre
        '
        Me.txtSifre.EnterMoveNextControl = True
        Me.txtSifre.Location = New System.Drawing.Point(458, 12)
        Me.txtSifre.Name = "txtSifre"
        Me.txtSifre.Size = New System.Drawing.Size(200, 20)
        Me.txtSifre.TabIndex = 5
        '
        'chkDnevna
        '
        Me.chkDnevna.Location = New System.Drawing.Point(670, 13)
        Me.chkDnevna.Name = "chkDnevna"
        Me.chkDnevna.Properties.Caption = "Dnevna obrada"
        Me.chkDnevna.Size = New System.Drawing.Size(120, 19)
        Me.chkDnevna.TabIndex = 6
        '
        'gcSkladista
        '
        Me.gcSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcSkladista.Location = New System.Drawing.Point(12, 44)
        Me.gcSkladista.MainView = Me.gvSkladista
        Me.gcSkladista.Name = "gcSkladista"
        Me.gcSkladista.Size = New System.Drawing.Size(200, 464)
        Me.gcSkladista.TabIndex = 7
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
        'gcKartice
        '
        Me.gcKartice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcKartice.Location = New System.Drawing.Point(220, 44)
        Me.gcKartice.MainView = Me.gvKartice
        Me.gcKartice.Name = "gcKartice"
        Me.gcKartice.Size = New System.Drawing.Size(560, 464)
        Me.gcKartice.TabIndex = 8
        Me.gcKartice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvKartice})
        '
        'gvKartice
        '
        Me.gvKartice.GridControl = Me.gcKartice
        Me.gvKartice.Name = "gvKartice"
        Me.gvKartice.OptionsBehavior.Editable = False
        Me.gvKartice.OptionsView.ShowAutoFilterRow = True
        Me.gvKartice.OptionsView.ShowGroupPanel = False
        Me.gvKartice.OptionsView.ShowFooter = True
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(792, 356)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(96, 32)
        Me.btnUcitaj.TabIndex = 9
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(792, 396)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 10
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 476)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'KarticeRobnoPivot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.gcKartice)
        Me.Controls.Add(Me.gcSkladista)
        Me.Controls.Add(Me.chkDnevna)
        Me.Controls.Add(Me.txtSifre)
        Me.Controls.Add(Me.lblSifre)
        Me.Controls.Add(Me.dtDoDat)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.dtOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Name = "KarticeRobnoPivot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KarticeRobnoPivot"
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDnevna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcKartice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKartice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSifre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDnevna As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcKartice As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKartice As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
