<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocManUploadTempForm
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
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVelicina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOpis
        '
        Me.lblOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOpis.Location = New System.Drawing.Point(12, 12)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(616, 13)
        Me.lblOpis.TabIndex = 0
        Me.lblOpis.Text = "Opis"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 34)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(616, 334)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNaziv, Me.colOpis, Me.colVelicina, Me.colID})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "Naziv"
        Me.colNaziv.FieldName = "Naziv"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 0
        '
        'colOpis
        '
        Me.colOpis.Caption = "Opis"
        Me.colOpis.FieldName = "Opis"
        Me.colOpis.Name = "colOpis"
        Me.colOpis.Visible = True
        Me.colOpis.VisibleIndex = 1
        '
        'colVelicina
        '
        Me.colVelicina.Caption = "Veličina (kB)"
        Me.colVelicina.FieldName = "Velicina"
        Me.colVelicina.Name = "colVelicina"
        Me.colVelicina.Visible = True
        Me.colVelicina.VisibleIndex = 2
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(12, 380)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(90, 23)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.Text = "Osvježi"
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpload.Location = New System.Drawing.Point(108, 380)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(90, 23)
        Me.btnUpload.TabIndex = 3
        Me.btnUpload.Text = "Upload u Temp"
        '
        'btnPregled
        '
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(204, 380)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(90, 23)
        Me.btnPregled.TabIndex = 4
        Me.btnPregled.Text = "Pregled"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(442, 380)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(90, 23)
        Me.btnPrenesi.TabIndex = 5
        Me.btnPrenesi.Text = "Prenesi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 380)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 23)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'DocManUploadTempForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.btnPregled)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblOpis)
        Me.Name = "DocManUploadTempForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dokumenti iz Temp foldera"
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVelicina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPregled As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
