<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PutniNaloziForm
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
        Me.colPN_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_ZVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_RADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_U = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_PRAVAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_UMJESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_TRAJANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_AKONTACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPN_TROSKOVI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblPN_BROJ = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_BROJ = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_DATUM = New DevExpress.XtraEditors.LabelControl()
        Me.dePN_DATUM = New DevExpress.XtraEditors.DateEdit()
        Me.lblPN_VOZAC = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_VOZAC = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_ZVANJE = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_ZVANJE = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_RADI = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_RADI = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_U = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_U = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_PRAVAC = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_PRAVAC = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_UMJESTO = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_UMJESTO = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_TRAJANJE = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_TRAJANJE = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_AKONTACIJA = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_AKONTACIJA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPN_TROSKOVI = New DevExpress.XtraEditors.LabelControl()
        Me.txtPN_TROSKOVI = New DevExpress.XtraEditors.TextEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_BROJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePN_DATUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_VOZAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_ZVANJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_RADI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_U.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_PRAVAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_UMJESTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_TRAJANJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_AKONTACIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPN_TROSKOVI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(776, 286)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPN_BROJ, Me.colPN_DATUM, Me.colPN_VOZAC, Me.colPN_ZVANJE, Me.colPN_RADI, Me.colPN_U, Me.colPN_PRAVAC, Me.colPN_UMJESTO, Me.colPN_TRAJANJE, Me.colPN_AKONTACIJA, Me.colPN_TROSKOVI})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colPN_BROJ
        '
        Me.colPN_BROJ.Caption = "Broj"
        Me.colPN_BROJ.FieldName = "PN_BROJ"
        Me.colPN_BROJ.Name = "colPN_BROJ"
        Me.colPN_BROJ.Visible = True
        Me.colPN_BROJ.VisibleIndex = 0
        '
        'colPN_DATUM
        '
        Me.colPN_DATUM.Caption = "Datum"
        Me.colPN_DATUM.FieldName = "PN_DATUM"
        Me.colPN_DATUM.Name = "colPN_DATUM"
        Me.colPN_DATUM.Visible = True
        Me.colPN_DATUM.VisibleIndex = 1
        '
        'colPN_VOZAC
        '
        Me.colPN_VOZAC.Caption = "Radnik"
        Me.colPN_VOZAC.FieldName = "PN_VOZAC"
        Me.colPN_VOZAC.Name = "colPN_VOZAC"
        Me.colPN_VOZAC.Visible = True
        Me.colPN_VOZAC.VisibleIndex = 2
        '
        'colPN_ZVANJE
        '
        Me.colPN_ZVANJE.Caption = "Zvanje"
        Me.colPN_ZVANJE.FieldName = "PN_ZVANJE"
        Me.colPN_ZVANJE.Name = "colPN_ZVANJE"
        Me.colPN_ZVANJE.Visible = True
        Me.colPN_ZVANJE.VisibleIndex = 3
        '
        'colPN_RADI
        '
        Me.colPN_RADI.Caption = "Radi"
        Me.colPN_RADI.FieldName = "PN_RADI"
        Me.colPN_RADI.Name = "colPN_RADI"
        Me.colPN_RADI.Visible = True
        Me.colPN_RADI.VisibleIndex = 4
        '
        'colPN_U
        '
        Me.colPN_U.Caption = "Putuje u"
        Me.colPN_U.FieldName = "PN_U"
        Me.colPN_U.Name = "colPN_U"
        Me.colPN_U.Visible = True
        Me.colPN_U.VisibleIndex = 5
        '
        'colPN_PRAVAC
        '
        Me.colPN_PRAVAC.Caption = "Pravac"
        Me.colPN_PRAVAC.FieldName = "PN_PRAVAC"
        Me.colPN_PRAVAC.Name = "colPN_PRAVAC"
        Me.colPN_PRAVAC.Visible = True
        Me.colPN_PRAVAC.VisibleIndex = 6
        '
        'colPN_UMJESTO
        '
        Me.colPN_UMJESTO.Caption = "Umjesto"
        Me.colPN_UMJESTO.FieldName = "PN_UMJESTO"
        Me.colPN_UMJESTO.Name = "colPN_UMJESTO"
        Me.colPN_UMJESTO.Visible = True
        Me.colPN_UMJESTO.VisibleIndex = 7
        '
        'colPN_TRAJANJE
        '
        Me.colPN_TRAJANJE.Caption = "Trajanje"
        Me.colPN_TRAJANJE.FieldName = "PN_TRAJANJE"
        Me.colPN_TRAJANJE.Name = "colPN_TRAJANJE"
        Me.colPN_TRAJANJE.Visible = True
        Me.colPN_TRAJANJE.VisibleIndex = 8
        '
        'colPN_AKONTACIJA
        '
        Me.colPN_AKONTACIJA.Caption = "Akontacija"
        Me.colPN_AKONTACIJA.FieldName = "PN_AKONTACIJA"
        Me.colPN_AKONTACIJA.Name = "colPN_AKONTACIJA"
        Me.colPN_AKONTACIJA.Visible = True
        Me.colPN_AKONTACIJA.VisibleIndex = 9
        '
        'colPN_TROSKOVI
        '
        Me.colPN_TROSKOVI.Caption = "Troškove snosi"
        Me.colPN_TROSKOVI.FieldName = "PN_TROSKOVI"
        Me.colPN_TROSKOVI.Name = "colPN_TROSKOVI"
        Me.colPN_TROSKOVI.Visible = True
        Me.colPN_TROSKOVI.VisibleIndex = 10
        '
        'lblPN_BROJ
        '
        Me.lblPN_BROJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_BROJ.Location = New System.Drawing.Point(12, 313)
        Me.lblPN_BROJ.Name = "lblPN_BROJ"
        Me.lblPN_BROJ.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_BROJ.TabIndex = 1
        Me.lblPN_BROJ.Text = "Broj"
        '
        'txtPN_BROJ
        '
        Me.txtPN_BROJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_BROJ.Location = New System.Drawing.Point(106, 310)
        Me.txtPN_BROJ.Name = "txtPN_BROJ"
        Me.txtPN_BROJ.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_BROJ.TabIndex = 2
        '
        'lblPN_DATUM
        '
        Me.lblPN_DATUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_DATUM.Location = New System.Drawing.Point(12, 339)
        Me.lblPN_DATUM.Name = "lblPN_DATUM"
        Me.lblPN_DATUM.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_DATUM.TabIndex = 3
        Me.lblPN_DATUM.Text = "Datum"
        '
        'dePN_DATUM
        '
        Me.dePN_DATUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dePN_DATUM.Location = New System.Drawing.Point(106, 336)
        Me.dePN_DATUM.Name = "dePN_DATUM"
        Me.dePN_DATUM.Size = New System.Drawing.Size(220, 20)
        Me.dePN_DATUM.TabIndex = 4
        '
        'lblPN_VOZAC
        '
        Me.lblPN_VOZAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_VOZAC.Location = New System.Drawing.Point(12, 365)
        Me.lblPN_VOZAC.Name = "lblPN_VOZAC"
        Me.lblPN_VOZAC.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_VOZAC.TabIndex = 5
        Me.lblPN_VOZAC.Text = "Radnik"
        '
        'txtPN_VOZAC
        '
        Me.txtPN_VOZAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_VOZAC.Location = New System.Drawing.Point(106, 362)
        Me.txtPN_VOZAC.Name = "txtPN_VOZAC"
        Me.txtPN_VOZAC.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_VOZAC.TabIndex = 6
        '
        'lblPN_ZVANJE
        '
        Me.lblPN_ZVANJE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_ZVANJE.Location = New System.Drawing.Point(12, 391)
        Me.lblPN_ZVANJE.Name = "lblPN_ZVANJE"
        Me.lblPN_ZVANJE.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_ZVANJE.TabIndex = 7
        Me.lblPN_ZVANJE.Text = "Zvanje"
        '
        'txtPN_ZVANJE
        '
        Me.txtPN_ZVANJE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_ZVANJE.Location = New System.Drawing.Point(106, 388)
        Me.txtPN_ZVANJE.Name = "txtPN_ZVANJE"
        Me.txtPN_ZVANJE.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_ZVANJE.TabIndex = 8
        '
        'lblPN_RADI
        '
        Me.lblPN_RADI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_RADI.Location = New System.Drawing.Point(12, 417)
        Me.lblPN_RADI.Name = "lblPN_RADI"
        Me.lblPN_RADI.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_RADI.TabIndex = 9
        Me.lblPN_RADI.Text = "Radi"
        '
        'txtPN_RADI
        '
        Me.txtPN_RADI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_RADI.Location = New System.Drawing.Point(106, 414)
        Me.txtPN_RADI.Name = "txtPN_RADI"
        Me.txtPN_RADI.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_RADI.TabIndex = 10
        '
        'lblPN_U
        '
        Me.lblPN_U.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_U.Location = New System.Drawing.Point(12, 443)
        Me.lblPN_U.Name = "lblPN_U"
        Me.lblPN_U.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_U.TabIndex = 11
        Me.lblPN_U.Text = "Putuje u"
        '
        'txtPN_U
        '
        Me.txtPN_U.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_U.Location = New System.Drawing.Point(106, 440)
        Me.txtPN_U.Name = "txtPN_U"
        Me.txtPN_U.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_U.TabIndex = 12
        '
        'lblPN_PRAVAC
        '
        Me.lblPN_PRAVAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_PRAVAC.Location = New System.Drawing.Point(342, 313)
        Me.lblPN_PRAVAC.Name = "lblPN_PRAVAC"
        Me.lblPN_PRAVAC.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_PRAVAC.TabIndex = 13
        Me.lblPN_PRAVAC.Text = "Pravac"
        '
        'txtPN_PRAVAC
        '
        Me.txtPN_PRAVAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_PRAVAC.Location = New System.Drawing.Point(436, 310)
        Me.txtPN_PRAVAC.Name = "txtPN_PRAVAC"
        Me.txtPN_PRAVAC.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_PRAVAC.TabIndex = 14
        '
        'lblPN_UMJESTO
        '
        Me.lblPN_UMJESTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_UMJESTO.Location = New System.Drawing.Point(342, 339)
        Me.lblPN_UMJESTO.Name = "lblPN_UMJESTO"
        Me.lblPN_UMJESTO.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_UMJESTO.TabIndex = 15
        Me.lblPN_UMJESTO.Text = "Umjesto"
        '
        'txtPN_UMJESTO
        '
        Me.txtPN_UMJESTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_UMJESTO.Location = New System.Drawing.Point(436, 336)
        Me.txtPN_UMJESTO.Name = "txtPN_UMJESTO"
        Me.txtPN_UMJESTO.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_UMJESTO.TabIndex = 16
        '
        'lblPN_TRAJANJE
        '
        Me.lblPN_TRAJANJE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_TRAJANJE.Location = New System.Drawing.Point(342, 365)
        Me.lblPN_TRAJANJE.Name = "lblPN_TRAJANJE"
        Me.lblPN_TRAJANJE.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_TRAJANJE.TabIndex = 17
        Me.lblPN_TRAJANJE.Text = "Trajanje"
        '
        'txtPN_TRAJANJE
        '
        Me.txtPN_TRAJANJE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_TRAJANJE.Location = New System.Drawing.Point(436, 362)
        Me.txtPN_TRAJANJE.Name = "txtPN_TRAJANJE"
        Me.txtPN_TRAJANJE.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_TRAJANJE.TabIndex = 18
        '
        'lblPN_AKONTACIJA
        '
        Me.lblPN_AKONTACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_AKONTACIJA.Location = New System.Drawing.Point(342, 391)
        Me.lblPN_AKONTACIJA.Name = "lblPN_AKONTACIJA"
        Me.lblPN_AKONTACIJA.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_AKONTACIJA.TabIndex = 19
        Me.lblPN_AKONTACIJA.Text = "Akontacija"
        '
        'txtPN_AKONTACIJA
        '
        Me.txtPN_AKONTACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_AKONTACIJA.Location = New System.Drawing.Point(436, 388)
        Me.txtPN_AKONTACIJA.Name = "txtPN_AKONTACIJA"
        Me.txtPN_AKONTACIJA.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_AKONTACIJA.TabIndex = 20
        '
        'lblPN_TROSKOVI
        '
        Me.lblPN_TROSKOVI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPN_TROSKOVI.Location = New System.Drawing.Point(342, 417)
        Me.lblPN_TROSKOVI.Name = "lblPN_TROSKOVI"
        Me.lblPN_TROSKOVI.Size = New System.Drawing.Size(90, 13)
        Me.lblPN_TROSKOVI.TabIndex = 21
        Me.lblPN_TROSKOVI.Text = "Troškove snosi"
        '
        'txtPN_TROSKOVI
        '
        Me.txtPN_TROSKOVI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPN_TROSKOVI.Location = New System.Drawing.Point(436, 414)
        Me.txtPN_TROSKOVI.Name = "txtPN_TROSKOVI"
        Me.txtPN_TROSKOVI.Size = New System.Drawing.Size(220, 20)
        Me.txtPN_TROSKOVI.TabIndex = 22
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 466)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(85, 23)
        Me.btnNovi.TabIndex = 23
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(103, 466)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 24
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(194, 466)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisi.TabIndex = 25
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(285, 466)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintaj.TabIndex = 26
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(703, 466)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 27
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PutniNaloziForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.txtPN_TROSKOVI)
        Me.Controls.Add(Me.lblPN_TROSKOVI)
        Me.Controls.Add(Me.txtPN_AKONTACIJA)
        Me.Controls.Add(Me.lblPN_AKONTACIJA)
        Me.Controls.Add(Me.txtPN_TRAJANJE)
        Me.Controls.Add(Me.lblPN_TRAJANJE)
        Me.Controls.Add(Me.txtPN_UMJESTO)
        Me.Controls.Add(Me.lblPN_UMJESTO)
        Me.Controls.Add(Me.txtPN_PRAVAC)
        Me.Controls.Add(Me.lblPN_PRAVAC)
        Me.Controls.Add(Me.txtPN_U)
        Me.Controls.Add(Me.lblPN_U)
        Me.Controls.Add(Me.txtPN_RADI)
        Me.Controls.Add(Me.lblPN_RADI)
        Me.Controls.Add(Me.txtPN_ZVANJE)
        Me.Controls.Add(Me.lblPN_ZVANJE)
        Me.Controls.Add(Me.txtPN_VOZAC)
        Me.Controls.Add(Me.lblPN_VOZAC)
        Me.Controls.Add(Me.dePN_DATUM)
        Me.Controls.Add(Me.lblPN_DATUM)
        Me.Controls.Add(Me.txtPN_BROJ)
        Me.Controls.Add(Me.lblPN_BROJ)
        Me.Controls.Add(Me.GControl)
        Me.Name = "PutniNaloziForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Putni nalozi"
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_BROJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePN_DATUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_VOZAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_ZVANJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_RADI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_U.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_PRAVAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_UMJESTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_TRAJANJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_AKONTACIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPN_TROSKOVI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPN_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_ZVANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_RADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_U As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_PRAVAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_UMJESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_TRAJANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_AKONTACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPN_TROSKOVI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblPN_BROJ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_BROJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_DATUM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dePN_DATUM As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPN_VOZAC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_VOZAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_ZVANJE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_ZVANJE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_RADI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_RADI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_U As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_U As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_PRAVAC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_PRAVAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_UMJESTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_UMJESTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_TRAJANJE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_TRAJANJE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_AKONTACIJA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_AKONTACIJA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPN_TROSKOVI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPN_TROSKOVI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
