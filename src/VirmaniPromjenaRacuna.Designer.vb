<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirmaniPromjenaRacuna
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
        Me.colRACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPromjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBrojRacuna = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojRacuna = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(560, 258)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRACUN})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRACUN
        '
        Me.colRACUN.Caption = "Račun"
        Me.colRACUN.FieldName = "RACUN"
        Me.colRACUN.Name = "colRACUN"
        Me.colRACUN.OptionsColumn.AllowEdit = False
        Me.colRACUN.OptionsColumn.AllowFocus = False
        Me.colRACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRACUN.Visible = True
        Me.colRACUN.VisibleIndex = 0
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 317)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPromjeni
        '
        Me.btnPromjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPromjeni.Appearance.Options.UseTextOptions = True
        Me.btnPromjeni.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPromjeni.Location = New System.Drawing.Point(476, 317)
        Me.btnPromjeni.Name = "btnPromjeni"
        Me.btnPromjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnPromjeni.TabIndex = 8
        Me.btnPromjeni.Text = "btnPromjeni"
        '
        'txtBrojRacuna
        '
        Me.txtBrojRacuna.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBrojRacuna.EnterMoveNextControl = True
        Me.txtBrojRacuna.Location = New System.Drawing.Point(116, 276)
        Me.txtBrojRacuna.Name = "txtBrojRacuna"
        Me.txtBrojRacuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojRacuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojRacuna.Properties.MaxLength = 16
        Me.txtBrojRacuna.Size = New System.Drawing.Size(456, 20)
        Me.txtBrojRacuna.TabIndex = 10
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.Location = New System.Drawing.Point(12, 279)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.Size = New System.Drawing.Size(65, 13)
        Me.lblBrojRacuna.TabIndex = 11
        Me.lblBrojRacuna.Text = "lblBrojRacuna"
        '
        'VirmaniPromjenaRacuna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.txtBrojRacuna)
        Me.Controls.Add(Me.lblBrojRacuna)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPromjeni)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VirmaniPromjenaRacuna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VirmaniPromjenaRacuna"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPromjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBrojRacuna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojRacuna As DevExpress.XtraEditors.LabelControl
End Class
