<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMKontrolaRobnoForm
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
        Me.PivotGrid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDat = New DevExpress.XtraEditors.DateEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGrid
        '
        Me.PivotGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGrid.Location = New System.Drawing.Point(12, 34)
        Me.PivotGrid.Name = "PivotGrid"
        Me.PivotGrid.OptionsCustomization.AllowFilterInCustomizationForm = True
        Me.PivotGrid.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotGrid.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotGrid.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotGrid.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotGrid.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotGrid.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGrid.Size = New System.Drawing.Size(720, 455)
        Me.PivotGrid.TabIndex = 71
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(13, 11)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(38, 13)
        Me.lblDoDat.TabIndex = 73
        Me.lblDoDat.Text = "Na dan:"
        '
        'deDoDat
        '
        Me.deDoDat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDoDat.EditValue = Nothing
        Me.deDoDat.EnterMoveNextControl = True
        Me.deDoDat.Location = New System.Drawing.Point(57, 8)
        Me.deDoDat.Name = "deDoDat"
        Me.deDoDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDat.Properties.Mask.EditMask = ""
        Me.deDoDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDat.Properties.MaxLength = 100
        Me.deDoDat.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDat.Properties.NullDate = New Date(1939, 7, 7, 17, 10, 2, 0)
        Me.deDoDat.Size = New System.Drawing.Size(201, 20)
        Me.deDoDat.TabIndex = 72
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(264, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(53, 24)
        Me.btnRefresh.TabIndex = 74
        Me.btnRefresh.Text = ">"
        '
        'RMKontrolaRobnoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 501)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.deDoDat)
        Me.Controls.Add(Me.PivotGrid)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMKontrolaRobnoForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontrola Robno"
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PivotGrid As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
End Class
