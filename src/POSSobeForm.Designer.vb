<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSSobeForm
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
        Me.col_POSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_OdDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DoDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Osoba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_BrojSobe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SOBATIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SOB_KAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Firma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Agencija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Event = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Napomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Subject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Usluga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GControl.Size = New System.Drawing.Size(960, 435)
        Me.GControl.TabIndex = 23
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_POSS_ID, Me.col_OdDatum, Me.col_DoDatum, Me.col_Osoba, Me.col_BrojSobe, Me.col_POSS_SOBATIP, Me.col_POSS_SOB_KAT, Me.col_Firma, Me.col_Agencija, Me.col_Event, Me.col_Napomena, Me.col_Subject, Me.col_Usluga})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_POSS_ID
        '
        Me.col_POSS_ID.Caption = "id"
        Me.col_POSS_ID.FieldName = "POSS_ID"
        Me.col_POSS_ID.Name = "col_POSS_ID"
        Me.col_POSS_ID.OptionsColumn.AllowEdit = False
        Me.col_POSS_ID.OptionsColumn.AllowFocus = False
        Me.col_POSS_ID.OptionsColumn.FixedWidth = True
        Me.col_POSS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_ID.Visible = True
        Me.col_POSS_ID.VisibleIndex = 0
        Me.col_POSS_ID.Width = 60
        '
        'col_OdDatum
        '
        Me.col_OdDatum.Caption = "oddatum"
        Me.col_OdDatum.FieldName = "OdDatum"
        Me.col_OdDatum.Name = "col_OdDatum"
        Me.col_OdDatum.OptionsColumn.AllowEdit = False
        Me.col_OdDatum.OptionsColumn.AllowFocus = False
        Me.col_OdDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_OdDatum.Visible = True
        Me.col_OdDatum.VisibleIndex = 1
        Me.col_OdDatum.Width = 110
        '
        'col_DoDatum
        '
        Me.col_DoDatum.Caption = "dodatum"
        Me.col_DoDatum.FieldName = "DoDatum"
        Me.col_DoDatum.Name = "col_DoDatum"
        Me.col_DoDatum.OptionsColumn.AllowEdit = False
        Me.col_DoDatum.OptionsColumn.AllowFocus = False
        Me.col_DoDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_DoDatum.Visible = True
        Me.col_DoDatum.VisibleIndex = 2
        Me.col_DoDatum.Width = 62
        '
        'col_Osoba
        '
        Me.col_Osoba.Caption = "osoba"
        Me.col_Osoba.FieldName = "Osoba"
        Me.col_Osoba.Name = "col_Osoba"
        Me.col_Osoba.OptionsColumn.AllowEdit = False
        Me.col_Osoba.OptionsColumn.AllowFocus = False
        Me.col_Osoba.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Osoba.Visible = True
        Me.col_Osoba.VisibleIndex = 3
        Me.col_Osoba.Width = 62
        '
        'col_BrojSobe
        '
        Me.col_BrojSobe.Caption = "broj sobe"
        Me.col_BrojSobe.FieldName = "BrojSobe"
        Me.col_BrojSobe.Name = "col_BrojSobe"
        Me.col_BrojSobe.OptionsColumn.AllowEdit = False
        Me.col_BrojSobe.OptionsColumn.AllowFocus = False
        Me.col_BrojSobe.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_BrojSobe.Visible = True
        Me.col_BrojSobe.VisibleIndex = 4
        Me.col_BrojSobe.Width = 62
        '
        'col_POSS_SOBATIP
        '
        Me.col_POSS_SOBATIP.Caption = "Tip"
        Me.col_POSS_SOBATIP.FieldName = "POSS_SOB_TIP"
        Me.col_POSS_SOBATIP.Name = "col_POSS_SOBATIP"
        Me.col_POSS_SOBATIP.OptionsColumn.AllowEdit = False
        Me.col_POSS_SOBATIP.OptionsColumn.AllowFocus = False
        Me.col_POSS_SOBATIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_SOBATIP.Visible = True
        Me.col_POSS_SOBATIP.VisibleIndex = 5
        Me.col_POSS_SOBATIP.Width = 62
        '
        'col_POSS_SOB_KAT
        '
        Me.col_POSS_SOB_KAT.Caption = "kat"
        Me.col_POSS_SOB_KAT.FieldName = "POSS_SOB_KAT"
        Me.col_POSS_SOB_KAT.Name = "col_POSS_SOB_KAT"
        Me.col_POSS_SOB_KAT.OptionsColumn.AllowEdit = False
        Me.col_POSS_SOB_KAT.OptionsColumn.AllowFocus = False
        Me.col_POSS_SOB_KAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_SOB_KAT.Visible = True
        Me.col_POSS_SOB_KAT.VisibleIndex = 6
        Me.col_POSS_SOB_KAT.Width = 62
        '
        'col_Firma
        '
        Me.col_Firma.Caption = "firma"
        Me.col_Firma.FieldName = "Firma"
        Me.col_Firma.Name = "col_Firma"
        Me.col_Firma.OptionsColumn.AllowEdit = False
        Me.col_Firma.OptionsColumn.AllowFocus = False
        Me.col_Firma.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Firma.Visible = True
        Me.col_Firma.VisibleIndex = 7
        Me.col_Firma.Width = 62
        '
        'col_Agencija
        '
        Me.col_Agencija.Caption = "agencija"
        Me.col_Agencija.FieldName = "Agencija"
        Me.col_Agencija.Name = "col_Agencija"
        Me.col_Agencija.OptionsColumn.AllowEdit = False
        Me.col_Agencija.OptionsColumn.AllowFocus = False
        Me.col_Agencija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Agencija.Visible = True
        Me.col_Agencija.VisibleIndex = 8
        Me.col_Agencija.Width = 62
        '
        'col_Event
        '
        Me.col_Event.Caption = "event"
        Me.col_Event.FieldName = "Event"
        Me.col_Event.Name = "col_Event"
        Me.col_Event.OptionsColumn.AllowEdit = False
        Me.col_Event.OptionsColumn.AllowFocus = False
        Me.col_Event.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Event.Visible = True
        Me.col_Event.VisibleIndex = 9
        Me.col_Event.Width = 88
        '
        'col_Napomena
        '
        Me.col_Napomena.Caption = "napomena"
        Me.col_Napomena.FieldName = "Napomena"
        Me.col_Napomena.Name = "col_Napomena"
        Me.col_Napomena.OptionsColumn.AllowEdit = False
        Me.col_Napomena.OptionsColumn.AllowFocus = False
        Me.col_Napomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Napomena.Visible = True
        Me.col_Napomena.VisibleIndex = 10
        Me.col_Napomena.Width = 80
        '
        'col_Subject
        '
        Me.col_Subject.Caption = "Predmet"
        Me.col_Subject.FieldName = "Subject"
        Me.col_Subject.Name = "col_Subject"
        Me.col_Subject.OptionsColumn.AllowEdit = False
        Me.col_Subject.OptionsColumn.AllowFocus = False
        Me.col_Subject.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Subject.Visible = True
        Me.col_Subject.VisibleIndex = 11
        Me.col_Subject.Width = 88
        '
        'col_Usluga
        '
        Me.col_Usluga.Caption = "usluga"
        Me.col_Usluga.FieldName = "USLUGA"
        Me.col_Usluga.Name = "col_Usluga"
        Me.col_Usluga.OptionsColumn.AllowEdit = False
        Me.col_Usluga.OptionsColumn.AllowFocus = False
        Me.col_Usluga.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Usluga.Visible = True
        Me.col_Usluga.VisibleIndex = 12
        Me.col_Usluga.Width = 96
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 457)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 25
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Appearance.Options.UseTextOptions = True
        Me.btnPrenesi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrenesi.Location = New System.Drawing.Point(876, 457)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrenesi.TabIndex = 24
        Me.btnPrenesi.Text = "btnPrenesi"
        '
        'POSSobeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(984, 501)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSSobeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POSSobeForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_POSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_OdDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DoDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Osoba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_BrojSobe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SOBATIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SOB_KAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Firma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Agencija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Event As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Napomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents col_Subject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Usluga As DevExpress.XtraGrid.Columns.GridColumn
End Class
