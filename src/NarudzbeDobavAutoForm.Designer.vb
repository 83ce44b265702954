<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavAutoForm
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
        Me.lblDani = New DevExpress.XtraEditors.LabelControl()
        Me.spnDani = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPosto = New DevExpress.XtraEditors.LabelControl()
        Me.spnPosto = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGrupe = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrupe = New DevExpress.XtraEditors.TextEdit()
        Me.chkSamoOdDobavljaca = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZaokruzi = New DevExpress.XtraEditors.CheckEdit()
        Me.gcSkladista = New DevExpress.XtraGrid.GridControl()
        Me.gvSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnDani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoOdDobavljaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZaokruzi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(90, 13)
        Me.lblOdDat.TabIndex = 0
        Me.lblOdDat.Text = "Prodaja od"
        '
        'dtOdDat
        '
        Me.dtOdDat.EditValue = Nothing
        Me.dtOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtOdDat.EnterMoveNextControl = True
        Me.dtOdDat.Location = New System.Drawing.Point(110, 12)
        Me.dtOdDat.Name = "dtOdDat"
        Me.dtOdDat.Size = New System.Drawing.Size(110, 20)
        Me.dtOdDat.TabIndex = 1
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(232, 15)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDat.TabIndex = 2
        Me.lblDoDat.Text = "do"
        '
        'dtDoDat
        '
        Me.dtDoDat.EditValue = Nothing
        Me.dtDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDoDat.EnterMoveNextControl = True
        Me.dtDoDat.Location = New System.Drawing.Point(300, 12)
        Me.dtDoDat.Name = "dtDoDat"
        Me.dtDoDat.Size = New System.Drawing.Size(110, 20)
        Me.dtDoDat.TabIndex = 3
        '
        'lblDani
        '
        Me.lblDani.Location = New System.Drawing.Point(12, 41)
        Me.lblDani.Name = "lblDani"
        Me.lblDani.Size = New System.Drawing.Size(90, 13)
        Me.lblDani.TabIndex = 4
        Me.lblDani.Text = "Dana zalihe"
        '
        'spnDani
        '
        Me.spnDani.EnterMoveNextControl = True
        Me.spnDani.Location = New System.Drawing.Point(110, 38)
        Me.spnDani.Name = "spnDani"
        Me.spnDani.Size = New System.Drawing.Size(80, 20)
        Me.spnDani.TabIndex = 5
        '
        'lblPosto
        '
        Me.lblPosto.Location = New System.Drawing.Point(232, 41)
        Me.lblPosto.Name = "lblPosto"
        Me.lblPosto.Size = New System.Drawing.Size(60, 13)
        Me.lblPosto.TabIndex = 6
        Me.lblPosto.Text = "Posto"
        '
        'spnPosto
        '
        Me.spnPosto.EnterMoveNextControl = True
        Me.spnPosto.Location = New System.Drawing.Point(300, 38)
        Me.spnPosto.Name = "spnPosto"
        Me.spnPosto.Size = New System.Drawing.Size(80, 20)
        Me.spnPosto.TabIndex = 7
        '
        'lblGrupe
        '
        Me.lblGrupe.Location = New System.Drawing.Point(12, 67)
        Me.lblGrupe.Name = "lblGrupe"
        Me.lblGrupe.Size = New System.Drawing.Size(90, 13)
        Me.lblGrupe.TabIndex = 8
        Me.lblGrupe.Text = "Grupe"
        '
        'txtGrupe
        '
        Me.txtGrupe.EnterMoveNextControl = True
        Me.txtGrupe.Location = New System.Drawing.Point(110, 64)
        Me.txtGrupe.Name = "txtGrupe"
        Me.txtGrupe.Size = New System.Drawing.Size(300, 20)
        Me.txtGrupe.TabIndex = 9
        '
        'chkSamoOdDobavljaca
        '
        Me.chkSamoOdDobavljaca.Location = New System.Drawing.Point(110, 90)
        Me.chkSamoOdDobavljaca.Name = "chkSamoOdDobavljaca"
        Me.chkSamoOdDobavljaca.Properties.Caption = "Samo artikli ovog dobavljaca"
        Me.chkSamoOdDobavljaca.Size = New System.Drawing.Size(300, 19)
        Me.chkSamoOdDobavljaca.TabIndex = 10
        '
        'chkZaokruzi
        '
        Me.chkZaokruzi.Location = New System.Drawing.Point(110, 112)
        Me.chkZaokruzi.Name = "chkZaokruzi"
        Me.chkZaokruzi.Properties.Caption = "Zaokruzi kolicine"
        Me.chkZaokruzi.Size = New System.Drawing.Size(300, 19)
        Me.chkZaokruzi.TabIndex = 11
        '
        'gcSkladista
        '
        Me.gcSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSkladista.Location = New System.Drawing.Point(12, 138)
        Me.gcSkladista.MainView = Me.gvSkladista
        Me.gcSkladista.Name = "gcSkladista"
        Me.gcSkladista.Size = New System.Drawing.Size(430, 290)
        Me.gcSkladista.TabIndex = 12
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
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(452, 356)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 13
        Me.btnKreiraj.Text = "Kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(452, 396)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'NarudzbeDobavAutoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 440)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.gcSkladista)
        Me.Controls.Add(Me.chkZaokruzi)
        Me.Controls.Add(Me.chkSamoOdDobavljaca)
        Me.Controls.Add(Me.txtGrupe)
        Me.Controls.Add(Me.lblGrupe)
        Me.Controls.Add(Me.spnPosto)
        Me.Controls.Add(Me.lblPosto)
        Me.Controls.Add(Me.spnDani)
        Me.Controls.Add(Me.lblDani)
        Me.Controls.Add(Me.dtDoDat)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.dtOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Name = "NarudzbeDobavAutoForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavAutoForm"
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnDani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoOdDobavljaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZaokruzi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDani As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnDani As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnPosto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGrupe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGrupe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSamoOdDobavljaca As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZaokruzi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
