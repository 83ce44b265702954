<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PutniVozilaForm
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
        Me.colPV_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZAC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_RELACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZILO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_SJEDISTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_REGISTRACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblPV_BROJ = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_BROJ = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_DATUM = New DevExpress.XtraEditors.LabelControl()
        Me.dePV_DATUM = New DevExpress.XtraEditors.DateEdit()
        Me.lblPV_VOZAC = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_VOZAC = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_VOZAC2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_VOZAC2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_RELACIJA = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_RELACIJA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_VOZILO = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_VOZILO = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_SJEDISTA = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_SJEDISTA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPV_REGISTRACIJA = New DevExpress.XtraEditors.LabelControl()
        Me.txtPV_REGISTRACIJA = New DevExpress.XtraEditors.TextEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_BROJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePV_DATUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZAC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_RELACIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZILO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_SJEDISTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_REGISTRACIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(776, 256)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPV_BROJ, Me.colPV_DATUM, Me.colPV_VOZAC, Me.colPV_VOZAC2, Me.colPV_RELACIJA, Me.colPV_VOZILO, Me.colPV_SJEDISTA, Me.colPV_REGISTRACIJA})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colPV_BROJ
        '
        Me.colPV_BROJ.Caption = "Broj"
        Me.colPV_BROJ.FieldName = "PV_BROJ"
        Me.colPV_BROJ.Name = "colPV_BROJ"
        Me.colPV_BROJ.Visible = True
        Me.colPV_BROJ.VisibleIndex = 0
        '
        'colPV_DATUM
        '
        Me.colPV_DATUM.Caption = "Datum"
        Me.colPV_DATUM.FieldName = "PV_DATUM"
        Me.colPV_DATUM.Name = "colPV_DATUM"
        Me.colPV_DATUM.Visible = True
        Me.colPV_DATUM.VisibleIndex = 1
        '
        'colPV_VOZAC
        '
        Me.colPV_VOZAC.Caption = "Vozač"
        Me.colPV_VOZAC.FieldName = "PV_VOZAC"
        Me.colPV_VOZAC.Name = "colPV_VOZAC"
        Me.colPV_VOZAC.Visible = True
        Me.colPV_VOZAC.VisibleIndex = 2
        '
        'colPV_VOZAC2
        '
        Me.colPV_VOZAC2.Caption = "Vozač 2"
        Me.colPV_VOZAC2.FieldName = "PV_VOZAC2"
        Me.colPV_VOZAC2.Name = "colPV_VOZAC2"
        Me.colPV_VOZAC2.Visible = True
        Me.colPV_VOZAC2.VisibleIndex = 3
        '
        'colPV_RELACIJA
        '
        Me.colPV_RELACIJA.Caption = "Relacija"
        Me.colPV_RELACIJA.FieldName = "PV_RELACIJA"
        Me.colPV_RELACIJA.Name = "colPV_RELACIJA"
        Me.colPV_RELACIJA.Visible = True
        Me.colPV_RELACIJA.VisibleIndex = 4
        '
        'colPV_VOZILO
        '
        Me.colPV_VOZILO.Caption = "Vozilo"
        Me.colPV_VOZILO.FieldName = "PV_VOZILO"
        Me.colPV_VOZILO.Name = "colPV_VOZILO"
        Me.colPV_VOZILO.Visible = True
        Me.colPV_VOZILO.VisibleIndex = 5
        '
        'colPV_SJEDISTA
        '
        Me.colPV_SJEDISTA.Caption = "Sjedišta"
        Me.colPV_SJEDISTA.FieldName = "PV_SJEDISTA"
        Me.colPV_SJEDISTA.Name = "colPV_SJEDISTA"
        Me.colPV_SJEDISTA.Visible = True
        Me.colPV_SJEDISTA.VisibleIndex = 6
        '
        'colPV_REGISTRACIJA
        '
        Me.colPV_REGISTRACIJA.Caption = "Registracija"
        Me.colPV_REGISTRACIJA.FieldName = "PV_REGISTRACIJA"
        Me.colPV_REGISTRACIJA.Name = "colPV_REGISTRACIJA"
        Me.colPV_REGISTRACIJA.Visible = True
        Me.colPV_REGISTRACIJA.VisibleIndex = 7
        '
        'lblPV_BROJ
        '
        Me.lblPV_BROJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_BROJ.Location = New System.Drawing.Point(12, 283)
        Me.lblPV_BROJ.Name = "lblPV_BROJ"
        Me.lblPV_BROJ.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_BROJ.TabIndex = 1
        Me.lblPV_BROJ.Text = "Broj"
        '
        'txtPV_BROJ
        '
        Me.txtPV_BROJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_BROJ.Location = New System.Drawing.Point(106, 280)
        Me.txtPV_BROJ.Name = "txtPV_BROJ"
        Me.txtPV_BROJ.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_BROJ.TabIndex = 2
        '
        'lblPV_DATUM
        '
        Me.lblPV_DATUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_DATUM.Location = New System.Drawing.Point(12, 309)
        Me.lblPV_DATUM.Name = "lblPV_DATUM"
        Me.lblPV_DATUM.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_DATUM.TabIndex = 3
        Me.lblPV_DATUM.Text = "Datum"
        '
        'dePV_DATUM
        '
        Me.dePV_DATUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dePV_DATUM.Location = New System.Drawing.Point(106, 306)
        Me.dePV_DATUM.Name = "dePV_DATUM"
        Me.dePV_DATUM.Size = New System.Drawing.Size(220, 20)
        Me.dePV_DATUM.TabIndex = 4
        '
        'lblPV_VOZAC
        '
        Me.lblPV_VOZAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_VOZAC.Location = New System.Drawing.Point(12, 335)
        Me.lblPV_VOZAC.Name = "lblPV_VOZAC"
        Me.lblPV_VOZAC.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_VOZAC.TabIndex = 5
        Me.lblPV_VOZAC.Text = "Vozač"
        '
        'txtPV_VOZAC
        '
        Me.txtPV_VOZAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_VOZAC.Location = New System.Drawing.Point(106, 332)
        Me.txtPV_VOZAC.Name = "txtPV_VOZAC"
        Me.txtPV_VOZAC.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_VOZAC.TabIndex = 6
        '
        'lblPV_VOZAC2
        '
        Me.lblPV_VOZAC2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_VOZAC2.Location = New System.Drawing.Point(12, 361)
        Me.lblPV_VOZAC2.Name = "lblPV_VOZAC2"
        Me.lblPV_VOZAC2.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_VOZAC2.TabIndex = 7
        Me.lblPV_VOZAC2.Text = "Vozač 2"
        '
        'txtPV_VOZAC2
        '
        Me.txtPV_VOZAC2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_VOZAC2.Location = New System.Drawing.Point(106, 358)
        Me.txtPV_VOZAC2.Name = "txtPV_VOZAC2"
        Me.txtPV_VOZAC2.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_VOZAC2.TabIndex = 8
        '
        'lblPV_RELACIJA
        '
        Me.lblPV_RELACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_RELACIJA.Location = New System.Drawing.Point(342, 283)
        Me.lblPV_RELACIJA.Name = "lblPV_RELACIJA"
        Me.lblPV_RELACIJA.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_RELACIJA.TabIndex = 9
        Me.lblPV_RELACIJA.Text = "Relacija"
        '
        'txtPV_RELACIJA
        '
        Me.txtPV_RELACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_RELACIJA.Location = New System.Drawing.Point(436, 280)
        Me.txtPV_RELACIJA.Name = "txtPV_RELACIJA"
        Me.txtPV_RELACIJA.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_RELACIJA.TabIndex = 10
        '
        'lblPV_VOZILO
        '
        Me.lblPV_VOZILO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_VOZILO.Location = New System.Drawing.Point(342, 309)
        Me.lblPV_VOZILO.Name = "lblPV_VOZILO"
        Me.lblPV_VOZILO.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_VOZILO.TabIndex = 11
        Me.lblPV_VOZILO.Text = "Vozilo"
        '
        'txtPV_VOZILO
        '
        Me.txtPV_VOZILO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_VOZILO.Location = New System.Drawing.Point(436, 306)
        Me.txtPV_VOZILO.Name = "txtPV_VOZILO"
        Me.txtPV_VOZILO.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_VOZILO.TabIndex = 12
        '
        'lblPV_SJEDISTA
        '
        Me.lblPV_SJEDISTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_SJEDISTA.Location = New System.Drawing.Point(342, 335)
        Me.lblPV_SJEDISTA.Name = "lblPV_SJEDISTA"
        Me.lblPV_SJEDISTA.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_SJEDISTA.TabIndex = 13
        Me.lblPV_SJEDISTA.Text = "Sjedišta"
        '
        'txtPV_SJEDISTA
        '
        Me.txtPV_SJEDISTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_SJEDISTA.Location = New System.Drawing.Point(436, 332)
        Me.txtPV_SJEDISTA.Name = "txtPV_SJEDISTA"
        Me.txtPV_SJEDISTA.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_SJEDISTA.TabIndex = 14
        '
        'lblPV_REGISTRACIJA
        '
        Me.lblPV_REGISTRACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPV_REGISTRACIJA.Location = New System.Drawing.Point(342, 361)
        Me.lblPV_REGISTRACIJA.Name = "lblPV_REGISTRACIJA"
        Me.lblPV_REGISTRACIJA.Size = New System.Drawing.Size(90, 13)
        Me.lblPV_REGISTRACIJA.TabIndex = 15
        Me.lblPV_REGISTRACIJA.Text = "Registracija"
        '
        'txtPV_REGISTRACIJA
        '
        Me.txtPV_REGISTRACIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPV_REGISTRACIJA.Location = New System.Drawing.Point(436, 358)
        Me.txtPV_REGISTRACIJA.Name = "txtPV_REGISTRACIJA"
        Me.txtPV_REGISTRACIJA.Size = New System.Drawing.Size(220, 20)
        Me.txtPV_REGISTRACIJA.TabIndex = 16
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 436)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(85, 23)
        Me.btnNovi.TabIndex = 17
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(103, 436)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 18
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(194, 436)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisi.TabIndex = 19
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(285, 436)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintaj.TabIndex = 20
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(703, 436)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 21
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PutniVozilaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 470)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.txtPV_REGISTRACIJA)
        Me.Controls.Add(Me.lblPV_REGISTRACIJA)
        Me.Controls.Add(Me.txtPV_SJEDISTA)
        Me.Controls.Add(Me.lblPV_SJEDISTA)
        Me.Controls.Add(Me.txtPV_VOZILO)
        Me.Controls.Add(Me.lblPV_VOZILO)
        Me.Controls.Add(Me.txtPV_RELACIJA)
        Me.Controls.Add(Me.lblPV_RELACIJA)
        Me.Controls.Add(Me.txtPV_VOZAC2)
        Me.Controls.Add(Me.lblPV_VOZAC2)
        Me.Controls.Add(Me.txtPV_VOZAC)
        Me.Controls.Add(Me.lblPV_VOZAC)
        Me.Controls.Add(Me.dePV_DATUM)
        Me.Controls.Add(Me.lblPV_DATUM)
        Me.Controls.Add(Me.txtPV_BROJ)
        Me.Controls.Add(Me.lblPV_BROJ)
        Me.Controls.Add(Me.GControl)
        Me.Name = "PutniVozilaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Putni nalozi - vozila"
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_BROJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePV_DATUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZAC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_RELACIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZILO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_SJEDISTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_REGISTRACIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPV_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_VOZAC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_RELACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_VOZILO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_SJEDISTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_REGISTRACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblPV_BROJ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_BROJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_DATUM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dePV_DATUM As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPV_VOZAC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_VOZAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_VOZAC2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_VOZAC2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_RELACIJA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_RELACIJA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_VOZILO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_VOZILO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_SJEDISTA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_SJEDISTA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPV_REGISTRACIJA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPV_REGISTRACIJA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
