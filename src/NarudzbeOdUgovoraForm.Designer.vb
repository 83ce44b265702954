<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeOdUgovoraForm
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
        Me.btnNastavi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GCArhiva = New DevExpress.XtraGrid.GridControl()
        Me.GVArhiva = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUGS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_TRAZENAKOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_UGOVORENAVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_UGOVORENAMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_POPUSTPOS_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_TIPPOPUSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_ISPORUCENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNARUCITI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOstalo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCArhiva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVArhiva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNastavi
        '
        Me.btnNastavi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNastavi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNastavi.Location = New System.Drawing.Point(849, 502)
        Me.btnNastavi.Name = "btnNastavi"
        Me.btnNastavi.Size = New System.Drawing.Size(103, 32)
        Me.btnNastavi.TabIndex = 4
        Me.btnNastavi.Text = "btnNastavi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 502)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'GCArhiva
        '
        Me.GCArhiva.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCArhiva.Location = New System.Drawing.Point(12, 12)
        Me.GCArhiva.MainView = Me.GVArhiva
        Me.GCArhiva.Name = "GCArhiva"
        Me.GCArhiva.Size = New System.Drawing.Size(940, 484)
        Me.GCArhiva.TabIndex = 3
        Me.GCArhiva.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVArhiva})
        '
        'GVArhiva
        '
        Me.GVArhiva.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUGS_SIFRA, Me.colART_NAZIV, Me.colART_JM, Me.colUGS_TRAZENAKOLICINA, Me.colUGS_UGOVORENAVPC, Me.colUGS_UGOVORENAMPC, Me.colUGS_POPUSTPOS_IZNOS, Me.colUGS_TIPPOPUSTA, Me.colUGS_ISPORUCENO, Me.colOstalo, Me.colNARUCITI})
        Me.GVArhiva.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVArhiva.GridControl = Me.GCArhiva
        Me.GVArhiva.Name = "GVArhiva"
        Me.GVArhiva.OptionsLayout.StoreAllOptions = True
        Me.GVArhiva.OptionsLayout.StoreAppearance = True
        Me.GVArhiva.OptionsNavigation.UseTabKey = False
        Me.GVArhiva.OptionsView.ShowGroupPanel = False
        Me.GVArhiva.OptionsView.ShowIndicator = False
        '
        'colUGS_SIFRA
        '
        Me.colUGS_SIFRA.Caption = "sifra"
        Me.colUGS_SIFRA.FieldName = "UGS_SIFRA"
        Me.colUGS_SIFRA.Name = "colUGS_SIFRA"
        Me.colUGS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colUGS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colUGS_SIFRA.OptionsColumn.ShowInCustomizationForm = False
        Me.colUGS_SIFRA.Visible = True
        Me.colUGS_SIFRA.VisibleIndex = 1
        Me.colUGS_SIFRA.Width = 45
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 75
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 150
        '
        'colART_JM
        '
        Me.colART_JM.AppearanceCell.Options.UseTextOptions = True
        Me.colART_JM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_JM.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_JM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_JM.Caption = "jm"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 3
        Me.colART_JM.Width = 50
        '
        'colUGS_TRAZENAKOLICINA
        '
        Me.colUGS_TRAZENAKOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_TRAZENAKOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_TRAZENAKOLICINA.Caption = "trazena kolicina"
        Me.colUGS_TRAZENAKOLICINA.DisplayFormat.FormatString = "n2"
        Me.colUGS_TRAZENAKOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_TRAZENAKOLICINA.FieldName = "UGS_TRAZENAKOLICINA"
        Me.colUGS_TRAZENAKOLICINA.Name = "colUGS_TRAZENAKOLICINA"
        Me.colUGS_TRAZENAKOLICINA.OptionsColumn.AllowEdit = False
        Me.colUGS_TRAZENAKOLICINA.OptionsColumn.AllowFocus = False
        Me.colUGS_TRAZENAKOLICINA.Visible = True
        Me.colUGS_TRAZENAKOLICINA.VisibleIndex = 4
        '
        'colUGS_UGOVORENAVPC
        '
        Me.colUGS_UGOVORENAVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_UGOVORENAVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_UGOVORENAVPC.Caption = "vpc"
        Me.colUGS_UGOVORENAVPC.DisplayFormat.FormatString = "n2"
        Me.colUGS_UGOVORENAVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_UGOVORENAVPC.FieldName = "UGS_UGOVORENAVPC"
        Me.colUGS_UGOVORENAVPC.Name = "colUGS_UGOVORENAVPC"
        Me.colUGS_UGOVORENAVPC.OptionsColumn.AllowEdit = False
        Me.colUGS_UGOVORENAVPC.OptionsColumn.AllowFocus = False
        Me.colUGS_UGOVORENAVPC.Visible = True
        Me.colUGS_UGOVORENAVPC.VisibleIndex = 5
        Me.colUGS_UGOVORENAVPC.Width = 72
        '
        'colUGS_UGOVORENAMPC
        '
        Me.colUGS_UGOVORENAMPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_UGOVORENAMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_UGOVORENAMPC.Caption = "mpc"
        Me.colUGS_UGOVORENAMPC.DisplayFormat.FormatString = "n2"
        Me.colUGS_UGOVORENAMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_UGOVORENAMPC.FieldName = "UGS_UGOVORENAMPC"
        Me.colUGS_UGOVORENAMPC.Name = "colUGS_UGOVORENAMPC"
        Me.colUGS_UGOVORENAMPC.OptionsColumn.AllowEdit = False
        Me.colUGS_UGOVORENAMPC.OptionsColumn.AllowFocus = False
        Me.colUGS_UGOVORENAMPC.Visible = True
        Me.colUGS_UGOVORENAMPC.VisibleIndex = 6
        Me.colUGS_UGOVORENAMPC.Width = 72
        '
        'colUGS_POPUSTPOS_IZNOS
        '
        Me.colUGS_POPUSTPOS_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_POPUSTPOS_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_POPUSTPOS_IZNOS.Caption = "popust"
        Me.colUGS_POPUSTPOS_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colUGS_POPUSTPOS_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_POPUSTPOS_IZNOS.FieldName = "UGS_POPUSTPOS_IZNOS"
        Me.colUGS_POPUSTPOS_IZNOS.Name = "colUGS_POPUSTPOS_IZNOS"
        Me.colUGS_POPUSTPOS_IZNOS.OptionsColumn.AllowEdit = False
        Me.colUGS_POPUSTPOS_IZNOS.OptionsColumn.AllowFocus = False
        Me.colUGS_POPUSTPOS_IZNOS.Visible = True
        Me.colUGS_POPUSTPOS_IZNOS.VisibleIndex = 7
        Me.colUGS_POPUSTPOS_IZNOS.Width = 72
        '
        'colUGS_TIPPOPUSTA
        '
        Me.colUGS_TIPPOPUSTA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_TIPPOPUSTA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_TIPPOPUSTA.Caption = "tip popust"
        Me.colUGS_TIPPOPUSTA.FieldName = "UGS_TIPPOPUSTA"
        Me.colUGS_TIPPOPUSTA.Name = "colUGS_TIPPOPUSTA"
        Me.colUGS_TIPPOPUSTA.OptionsColumn.AllowEdit = False
        Me.colUGS_TIPPOPUSTA.OptionsColumn.AllowFocus = False
        Me.colUGS_TIPPOPUSTA.Visible = True
        Me.colUGS_TIPPOPUSTA.VisibleIndex = 8
        Me.colUGS_TIPPOPUSTA.Width = 50
        '
        'colUGS_ISPORUCENO
        '
        Me.colUGS_ISPORUCENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_ISPORUCENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_ISPORUCENO.Caption = "isporuceno"
        Me.colUGS_ISPORUCENO.DisplayFormat.FormatString = "n2"
        Me.colUGS_ISPORUCENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_ISPORUCENO.FieldName = "UGS_ISPORUCENO"
        Me.colUGS_ISPORUCENO.Name = "colUGS_ISPORUCENO"
        Me.colUGS_ISPORUCENO.OptionsColumn.AllowEdit = False
        Me.colUGS_ISPORUCENO.OptionsColumn.AllowFocus = False
        Me.colUGS_ISPORUCENO.Visible = True
        Me.colUGS_ISPORUCENO.VisibleIndex = 9
        Me.colUGS_ISPORUCENO.Width = 72
        '
        'colNARUCITI
        '
        Me.colNARUCITI.AppearanceHeader.Options.UseTextOptions = True
        Me.colNARUCITI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNARUCITI.Caption = "naruciti"
        Me.colNARUCITI.DisplayFormat.FormatString = "n2"
        Me.colNARUCITI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNARUCITI.FieldName = "NARUCITI"
        Me.colNARUCITI.Name = "colNARUCITI"
        Me.colNARUCITI.Visible = True
        Me.colNARUCITI.VisibleIndex = 11
        Me.colNARUCITI.Width = 83
        '
        'colOstalo
        '
        Me.colOstalo.AppearanceHeader.Options.UseTextOptions = True
        Me.colOstalo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOstalo.Caption = "ostalo"
        Me.colOstalo.DisplayFormat.FormatString = "n2"
        Me.colOstalo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOstalo.FieldName = "OSTALO"
        Me.colOstalo.Name = "colOstalo"
        Me.colOstalo.OptionsColumn.AllowEdit = False
        Me.colOstalo.OptionsColumn.AllowFocus = False
        Me.colOstalo.Visible = True
        Me.colOstalo.VisibleIndex = 10
        '
        'NarudzbeOdUgovoraForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(964, 546)
        Me.Controls.Add(Me.btnNastavi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCArhiva)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NarudzbeOdUgovoraForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeOdUgovoraForm"
        CType(Me.GCArhiva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVArhiva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNastavi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCArhiva As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVArhiva As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUGS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_TRAZENAKOLICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_UGOVORENAVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_UGOVORENAMPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_POPUSTPOS_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_TIPPOPUSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGS_ISPORUCENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNARUCITI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOstalo As DevExpress.XtraGrid.Columns.GridColumn
End Class
