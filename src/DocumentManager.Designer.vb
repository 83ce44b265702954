<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentManager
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
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.colDirektorijDisplay = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVelicina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblKvota = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtvori = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiKao = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpis = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSync = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TLV.Location = New System.Drawing.Point(12, 12)
        Me.TLV.Name = "TLV"
        Me.TLV.Size = New System.Drawing.Size(220, 486)
        Me.TLV.TabIndex = 0
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colDirektorijDisplay})
        '
        'colDirektorijDisplay
        '
        Me.colDirektorijDisplay.Caption = "Folder"
        Me.colDirektorijDisplay.FieldName = "DirektorijDisplay"
        Me.colDirektorijDisplay.Name = "colDirektorijDisplay"
        Me.colDirektorijDisplay.Visible = True
        Me.colDirektorijDisplay.VisibleIndex = 0
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(238, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 486)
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
        'lblKvota
        '
        Me.lblKvota.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKvota.Location = New System.Drawing.Point(12, 508)
        Me.lblKvota.Name = "lblKvota"
        Me.lblKvota.Size = New System.Drawing.Size(220, 13)
        Me.lblKvota.TabIndex = 2
        Me.lblKvota.Text = ""
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(238, 525)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(70, 23)
        Me.btnOsvjezi.TabIndex = 3
        Me.btnOsvjezi.Text = "Osvježi"
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpload.Location = New System.Drawing.Point(312, 525)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(70, 23)
        Me.btnUpload.TabIndex = 4
        Me.btnUpload.Text = "Upload"
        '
        'btnOtvori
        '
        Me.btnOtvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtvori.Location = New System.Drawing.Point(386, 525)
        Me.btnOtvori.Name = "btnOtvori"
        Me.btnOtvori.Size = New System.Drawing.Size(70, 23)
        Me.btnOtvori.TabIndex = 5
        Me.btnOtvori.Text = "Otvori"
        '
        'btnSnimiKao
        '
        Me.btnSnimiKao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiKao.Location = New System.Drawing.Point(460, 525)
        Me.btnSnimiKao.Name = "btnSnimiKao"
        Me.btnSnimiKao.Size = New System.Drawing.Size(70, 23)
        Me.btnSnimiKao.TabIndex = 6
        Me.btnSnimiKao.Text = "Snimi kao"
        '
        'btnOpis
        '
        Me.btnOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOpis.Location = New System.Drawing.Point(534, 525)
        Me.btnOpis.Name = "btnOpis"
        Me.btnOpis.Size = New System.Drawing.Size(70, 23)
        Me.btnOpis.TabIndex = 7
        Me.btnOpis.Text = "Opis"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(608, 525)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(70, 23)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnSync
        '
        Me.btnSync.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSync.Location = New System.Drawing.Point(682, 525)
        Me.btnSync.Name = "btnSync"
        Me.btnSync.Size = New System.Drawing.Size(70, 23)
        Me.btnSync.TabIndex = 9
        Me.btnSync.Text = "Sync"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(818, 525)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(70, 23)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'DocumentManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSync)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnOpis)
        Me.Controls.Add(Me.btnSnimiKao)
        Me.Controls.Add(Me.btnOtvori)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.lblKvota)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.TLV)
        Me.Name = "DocumentManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Document manager"
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colDirektorijDisplay As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVelicina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblKvota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiKao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSync As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
