<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureVozaci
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.CardView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.crdP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ISZABRANJENEFAKTURE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CardView
        '
        Me.CardView.CardCaptionFormat = "{2}"
        Me.CardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.crdP_SIFRA, Me.crdP_NAZIV, Me.crdG_GRADIME, Me.crdP_TEL, Me.crdP_FAX, Me.crdP_MOB, Me.crdP_TIP, Me.crdP_TIPNAZIV, Me.crdP_TIPPARTNERA, Me.crdDrzavaPartnera, Me.crdP_PDVKNJIGAKIF, Me.crdP_PDVKNJIGAKUF, Me.crdP_USISTEMUPDV, Me.crdP_UPOZORENJE, Me.crdP_ULICA, Me.crdP_ZIP, Me.crdP_PIB_LK, Me.crdP_JIB, Me.crdP_ISZABRANJENEFAKTURE})
        Me.CardView.GridControl = Me.GCC
        Me.CardView.Name = "CardView"
        Me.CardView.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView.OptionsBehavior.Editable = False
        Me.CardView.OptionsBehavior.FieldAutoHeight = True
        Me.CardView.OptionsView.ShowCardExpandButton = False
        Me.CardView.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'crdP_SIFRA
        '
        Me.crdP_SIFRA.FieldName = "P_SIFRA"
        Me.crdP_SIFRA.Name = "crdP_SIFRA"
        Me.crdP_SIFRA.OptionsColumn.AllowEdit = False
        Me.crdP_SIFRA.OptionsColumn.AllowFocus = False
        Me.crdP_SIFRA.Visible = True
        Me.crdP_SIFRA.VisibleIndex = 0
        '
        'crdP_NAZIV
        '
        Me.crdP_NAZIV.FieldName = "P_NAZIV"
        Me.crdP_NAZIV.Name = "crdP_NAZIV"
        Me.crdP_NAZIV.OptionsColumn.AllowEdit = False
        Me.crdP_NAZIV.OptionsColumn.AllowFocus = False
        Me.crdP_NAZIV.Visible = True
        Me.crdP_NAZIV.VisibleIndex = 1
        '
        'crdG_GRADIME
        '
        Me.crdG_GRADIME.FieldName = "G_GRADIME"
        Me.crdG_GRADIME.Name = "crdG_GRADIME"
        Me.crdG_GRADIME.OptionsColumn.AllowEdit = False
        Me.crdG_GRADIME.OptionsColumn.AllowFocus = False
        Me.crdG_GRADIME.Visible = True
        Me.crdG_GRADIME.VisibleIndex = 2
        '
        'crdP_TEL
        '
        Me.crdP_TEL.FieldName = "P_TEL"
        Me.crdP_TEL.Name = "crdP_TEL"
        Me.crdP_TEL.OptionsColumn.AllowEdit = False
        Me.crdP_TEL.OptionsColumn.AllowFocus = False
        Me.crdP_TEL.Visible = True
        Me.crdP_TEL.VisibleIndex = 3
        '
        'crdP_FAX
        '
        Me.crdP_FAX.FieldName = "P_FAX"
        Me.crdP_FAX.Name = "crdP_FAX"
        Me.crdP_FAX.OptionsColumn.AllowEdit = False
        Me.crdP_FAX.OptionsColumn.AllowFocus = False
        Me.crdP_FAX.Visible = True
        Me.crdP_FAX.VisibleIndex = 4
        '
        'crdP_MOB
        '
        Me.crdP_MOB.FieldName = "P_MOB"
        Me.crdP_MOB.Name = "crdP_MOB"
        Me.crdP_MOB.OptionsColumn.AllowEdit = False
        Me.crdP_MOB.OptionsColumn.AllowFocus = False
        Me.crdP_MOB.Visible = True
        Me.crdP_MOB.VisibleIndex = 5
        '
        'crdP_TIP
        '
        Me.crdP_TIP.FieldName = "P_TIP"
        Me.crdP_TIP.Name = "crdP_TIP"
        Me.crdP_TIP.OptionsColumn.AllowEdit = False
        Me.crdP_TIP.OptionsColumn.AllowFocus = False
        '
        'crdP_TIPNAZIV
        '
        Me.crdP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.crdP_TIPNAZIV.Name = "crdP_TIPNAZIV"
        Me.crdP_TIPNAZIV.Visible = True
        Me.crdP_TIPNAZIV.VisibleIndex = 6
        '
        'crdP_TIPPARTNERA
        '
        Me.crdP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.Name = "crdP_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.crdP_TIPPARTNERA.Visible = True
        Me.crdP_TIPPARTNERA.VisibleIndex = 7
        '
        'crdDrzavaPartnera
        '
        Me.crdDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.crdDrzavaPartnera.Name = "crdDrzavaPartnera"
        Me.crdDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.crdDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.crdDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKIF
        '
        Me.crdP_PDVKNJIGAKIF.FieldName = "P_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.Name = "crdP_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKUF
        '
        Me.crdP_PDVKNJIGAKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.Name = "crdP_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_USISTEMUPDV
        '
        Me.crdP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.Name = "crdP_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowEdit = False
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowFocus = False
        Me.crdP_USISTEMUPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_UPOZORENJE
        '
        Me.crdP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.crdP_UPOZORENJE.Name = "crdP_UPOZORENJE"
        Me.crdP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.crdP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.crdP_UPOZORENJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ULICA
        '
        Me.crdP_ULICA.FieldName = "P_ULICA"
        Me.crdP_ULICA.Name = "crdP_ULICA"
        Me.crdP_ULICA.OptionsColumn.AllowEdit = False
        Me.crdP_ULICA.OptionsColumn.AllowFocus = False
        Me.crdP_ULICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ZIP
        '
        Me.crdP_ZIP.FieldName = "P_ZIP"
        Me.crdP_ZIP.Name = "crdP_ZIP"
        Me.crdP_ZIP.OptionsColumn.AllowEdit = False
        Me.crdP_ZIP.OptionsColumn.AllowFocus = False
        Me.crdP_ZIP.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PIB_LK
        '
        Me.crdP_PIB_LK.FieldName = "P_PIB_LK"
        Me.crdP_PIB_LK.Name = "crdP_PIB_LK"
        Me.crdP_PIB_LK.OptionsColumn.AllowEdit = False
        Me.crdP_PIB_LK.OptionsColumn.AllowFocus = False
        Me.crdP_PIB_LK.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_JIB
        '
        Me.crdP_JIB.FieldName = "P_JIB"
        Me.crdP_JIB.Name = "crdP_JIB"
        Me.crdP_JIB.OptionsColumn.AllowEdit = False
        Me.crdP_JIB.OptionsColumn.AllowFocus = False
        Me.crdP_JIB.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ISZABRANJENEFAKTURE
        '
        Me.crdP_ISZABRANJENEFAKTURE.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.Name = "crdP_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowEdit = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowFocus = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GridLevelNode1.LevelTemplate = Me.CardView
        GridLevelNode1.RelationName = "Cards"
        Me.GCC.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(630, 384)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView, Me.CardView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        Me.colP_SIFRA.Width = 100
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 528
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 406)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "IzlazA"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Appearance.Options.UseTextOptions = True
        Me.btnPrenesi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrenesi.Location = New System.Drawing.Point(546, 406)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrenesi.TabIndex = 11
        Me.btnPrenesi.Text = "btnPrenesi"
        '
        'FaktureVozaci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(654, 450)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaktureVozaci"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureVozaci"
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardView As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents crdP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_FAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_MOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdDrzavaPartnera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_USISTEMUPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_UPOZORENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ULICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PIB_LK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_JIB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ISZABRANJENEFAKTURE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
End Class
