<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SlanjeEmailaCCForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SlanjeEmailaCCForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.GControl = New DevExpress.XtraGrid.GridControl
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnNastavi = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.txtPosaljiSlobodno = New DevExpress.XtraEditors.TextEdit
        Me.lblPosaljiSlobodno = New DevExpress.XtraEditors.LabelControl
        Me.cePonovi = New DevExpress.XtraEditors.CheckEdit
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosaljiSlobodno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePonovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(801, 80)
        Me.lblTIP.TabIndex = 5
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
            "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
            "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(719, 8)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 6
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 86)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(771, 407)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV, Me.colP_EMAIL, Me.colG_GRADIME, Me.colP_TIPPARTNERA, Me.colP_TIPNAZIV})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colP_SIFRA, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.FixedWidth = True
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        Me.colP_SIFRA.Width = 81
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 331
        '
        'colP_EMAIL
        '
        Me.colP_EMAIL.FieldName = "P_EMAIL"
        Me.colP_EMAIL.Name = "colP_EMAIL"
        Me.colP_EMAIL.OptionsColumn.AllowEdit = False
        Me.colP_EMAIL.OptionsColumn.AllowFocus = False
        Me.colP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_EMAIL.Visible = True
        Me.colP_EMAIL.VisibleIndex = 3
        Me.colP_EMAIL.Width = 154
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.Caption = "Tip "
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 2
        Me.colG_GRADIME.Width = 80
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPPARTNERA.Visible = True
        Me.colP_TIPPARTNERA.VisibleIndex = 4
        Me.colP_TIPPARTNERA.Width = 50
        '
        'colP_TIPNAZIV
        '
        Me.colP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.colP_TIPNAZIV.Name = "colP_TIPNAZIV"
        Me.colP_TIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colP_TIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPNAZIV.Visible = True
        Me.colP_TIPNAZIV.VisibleIndex = 5
        Me.colP_TIPNAZIV.Width = 73
        '
        'btnNastavi
        '
        Me.btnNastavi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNastavi.Location = New System.Drawing.Point(687, 499)
        Me.btnNastavi.Name = "btnNastavi"
        Me.btnNastavi.Size = New System.Drawing.Size(96, 32)
        Me.btnNastavi.TabIndex = 1
        Me.btnNastavi.Text = "nasTavI..."
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 499)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 2
        Me.btnIzlaz.Text = "Izlaz"
        '
        'txtPosaljiSlobodno
        '
        Me.txtPosaljiSlobodno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPosaljiSlobodno.EditValue = ""
        Me.txtPosaljiSlobodno.EnterMoveNextControl = True
        Me.txtPosaljiSlobodno.Location = New System.Drawing.Point(143, 513)
        Me.txtPosaljiSlobodno.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtPosaljiSlobodno.Name = "txtPosaljiSlobodno"
        Me.txtPosaljiSlobodno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPosaljiSlobodno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPosaljiSlobodno.Properties.MaxLength = 500
        Me.txtPosaljiSlobodno.Size = New System.Drawing.Size(465, 20)
        Me.txtPosaljiSlobodno.TabIndex = 8
        '
        'lblPosaljiSlobodno
        '
        Me.lblPosaljiSlobodno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPosaljiSlobodno.Location = New System.Drawing.Point(143, 496)
        Me.lblPosaljiSlobodno.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblPosaljiSlobodno.Name = "lblPosaljiSlobodno"
        Me.lblPosaljiSlobodno.Size = New System.Drawing.Size(466, 13)
        Me.lblPosaljiSlobodno.TabIndex = 7
        Me.lblPosaljiSlobodno.Text = "Pošalji email i (više adresa odvajajte sa ;)"
        '
        'cePonovi
        '
        Me.cePonovi.Location = New System.Drawing.Point(613, 512)
        Me.cePonovi.Name = "cePonovi"
        Me.cePonovi.Properties.Caption = "Ponovi"
        Me.cePonovi.Size = New System.Drawing.Size(58, 20)
        Me.cePonovi.TabIndex = 9
        Me.cePonovi.Visible = False
        '
        'SlanjeEmailaCCForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 543)
        Me.Controls.Add(Me.cePonovi)
        Me.Controls.Add(Me.txtPosaljiSlobodno)
        Me.Controls.Add(Me.lblPosaljiSlobodno)
        Me.Controls.Add(Me.btnNastavi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("SlanjeEmailaCCForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(797, 520)
        Me.Name = "SlanjeEmailaCCForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SlanjeEmailaCCForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosaljiSlobodno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePonovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_EMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNastavi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtPosaljiSlobodno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPosaljiSlobodno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePonovi As DevExpress.XtraEditors.CheckEdit
End Class
