<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALOtplatniPlanoviForm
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
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.ceSamoHronoloski = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFAKTURA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOSP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBRRATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOSPJELO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLACENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAZLIKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoHronoloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(60, 13)
        Me.lblOdDatum.TabIndex = 0
        Me.lblOdDatum.Text = "Od datuma"
        '
        'deOdDatum
        '
        Me.deOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deOdDatum.Location = New System.Drawing.Point(76, 12)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(100, 20)
        Me.deOdDatum.TabIndex = 1
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDoDatum.Location = New System.Drawing.Point(186, 15)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDatum.TabIndex = 2
        Me.lblDoDatum.Text = "Do datuma"
        '
        'deDoDatum
        '
        Me.deDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDoDatum.Location = New System.Drawing.Point(250, 12)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(100, 20)
        Me.deDoDatum.TabIndex = 3
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.Location = New System.Drawing.Point(360, 8)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Size = New System.Drawing.Size(300, 26)
        Me.rgVrsta.TabIndex = 4
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "Stanje potraživanja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "Otplatni planovi")})
        Me.rgVrsta.EditValue = CShort(0)
        '
        'ceSamoHronoloski
        '
        Me.ceSamoHronoloski.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceSamoHronoloski.Location = New System.Drawing.Point(668, 12)
        Me.ceSamoHronoloski.Name = "ceSamoHronoloski"
        Me.ceSamoHronoloski.Size = New System.Drawing.Size(130, 20)
        Me.ceSamoHronoloski.TabIndex = 5
        Me.ceSamoHronoloski.Properties.Caption = "Samo hronološki"
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(803, 11)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 6
        Me.btnPrikazi.Text = "Prikaži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 42)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(876, 434)
        Me.GControl.TabIndex = 7
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFAKTURA, Me.colDATUM, Me.colKUPAC, Me.colPRIMALAC, Me.colDATDOSP, Me.colBRRATE, Me.colIZNOS, Me.colDOSPJELO, Me.colPLACENO, Me.colRAZLIKA})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colFAKTURA
        '
        Me.colFAKTURA.Caption = "Faktura"
        Me.colFAKTURA.FieldName = "FAKTURA"
        Me.colFAKTURA.Name = "colFAKTURA"
        Me.colFAKTURA.Visible = True
        Me.colFAKTURA.VisibleIndex = 0
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "Datum"
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 1
        '
        'colKUPAC
        '
        Me.colKUPAC.Caption = "Kupac"
        Me.colKUPAC.FieldName = "KUPAC"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 2
        '
        'colPRIMALAC
        '
        Me.colPRIMALAC.Caption = "Primalac"
        Me.colPRIMALAC.FieldName = "PRIMALAC"
        Me.colPRIMALAC.Name = "colPRIMALAC"
        Me.colPRIMALAC.Visible = True
        Me.colPRIMALAC.VisibleIndex = 3
        '
        'colDATDOSP
        '
        Me.colDATDOSP.Caption = "Dospijeće"
        Me.colDATDOSP.FieldName = "DATDOSP"
        Me.colDATDOSP.Name = "colDATDOSP"
        Me.colDATDOSP.Visible = True
        Me.colDATDOSP.VisibleIndex = 4
        '
        'colBRRATE
        '
        Me.colBRRATE.Caption = "Rata"
        Me.colBRRATE.FieldName = "BRRATE"
        Me.colBRRATE.Name = "colBRRATE"
        Me.colBRRATE.Visible = True
        Me.colBRRATE.VisibleIndex = 5
        '
        'colIZNOS
        '
        Me.colIZNOS.Caption = "Iznos"
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 6
        '
        'colDOSPJELO
        '
        Me.colDOSPJELO.Caption = "Dospjelo"
        Me.colDOSPJELO.FieldName = "DOSPJELO"
        Me.colDOSPJELO.Name = "colDOSPJELO"
        Me.colDOSPJELO.Visible = True
        Me.colDOSPJELO.VisibleIndex = 7
        '
        'colPLACENO
        '
        Me.colPLACENO.Caption = "Plaćeno"
        Me.colPLACENO.FieldName = "PLACENO"
        Me.colPLACENO.Name = "colPLACENO"
        Me.colPLACENO.Visible = True
        Me.colPLACENO.VisibleIndex = 8
        '
        'colRAZLIKA
        '
        Me.colRAZLIKA.Caption = "Razlika"
        Me.colRAZLIKA.FieldName = "RAZLIKA"
        Me.colRAZLIKA.Name = "colRAZLIKA"
        Me.colRAZLIKA.Visible = True
        Me.colRAZLIKA.VisibleIndex = 9
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(12, 486)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintaj.TabIndex = 8
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "Izlaz"
        '
        'ALOtplatniPlanoviForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.ceSamoHronoloski)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Name = "ALOtplatniPlanoviForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Otplatni planovi"
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoHronoloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceSamoHronoloski As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFAKTURA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKUPAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRIMALAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOSP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBRRATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOSPJELO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLACENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAZLIKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
