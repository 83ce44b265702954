<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALKontrolaCijenaForm
#Region "WinDevDesign"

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

    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    Friend WithEvents PGC As DevExpress.XtraPivotGrid.PivotGridControl
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PGC = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fldSifra = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fldNaziv = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fldSkladiste = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fldCijena = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fldDatum = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PGC
        '
        Me.PGC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PGC.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fldSifra, Me.fldNaziv, Me.fldSkladiste, Me.fldCijena, Me.fldDatum})
        Me.PGC.Location = New System.Drawing.Point(12, 12)
        Me.PGC.Name = "PGC"
        Me.PGC.Size = New System.Drawing.Size(740, 477)
        Me.PGC.TabIndex = 0
        '
        'fldSifra
        '
        Me.fldSifra.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fldSifra.AreaIndex = 0
        Me.fldSifra.Caption = "Šifra"
        Me.fldSifra.FieldName = "SKC_SIFRA"
        Me.fldSifra.Name = "fldSifra"
        '
        'fldNaziv
        '
        Me.fldNaziv.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fldNaziv.AreaIndex = 1
        Me.fldNaziv.Caption = "Naziv"
        Me.fldNaziv.FieldName = "ART_NAZIV"
        Me.fldNaziv.Name = "fldNaziv"
        '
        'fldSkladiste
        '
        Me.fldSkladiste.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fldSkladiste.AreaIndex = 0
        Me.fldSkladiste.Caption = "Skladište"
        Me.fldSkladiste.FieldName = "SKC_SKLADISTE"
        Me.fldSkladiste.Name = "fldSkladiste"
        '
        'fldCijena
        '
        Me.fldCijena.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fldCijena.AreaIndex = 0
        Me.fldCijena.Caption = "Cijena"
        Me.fldCijena.CellFormat.FormatString = "n2"
        Me.fldCijena.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fldCijena.FieldName = "SKC_CIJENASA"
        Me.fldCijena.Name = "fldCijena"
        '
        'fldDatum
        '
        Me.fldDatum.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fldDatum.AreaIndex = 1
        Me.fldDatum.Caption = "Datum"
        Me.fldDatum.CellFormat.FormatString = "d"
        Me.fldDatum.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fldDatum.FieldName = "SKC_DATUM_VRIJEME"
        Me.fldDatum.Name = "fldDatum"
        Me.fldDatum.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(729, 12)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 8
        '
        'ALKontrolaCijenaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 501)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PGC)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "ALKontrolaCijenaForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontrola Cijena"
        CType(Me.PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fldSifra As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fldNaziv As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fldSkladiste As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fldCijena As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fldDatum As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
#End Region
End Class
