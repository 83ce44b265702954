<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SafeForm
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
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumIn = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumIn = New DevExpress.XtraEditors.DateEdit()
        Me.lblOpisIn = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpisIn = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumOut = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumOut = New DevExpress.XtraEditors.DateEdit()
        Me.lblOpisOut = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpisOut = New DevExpress.XtraEditors.TextEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(656, 290)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'lblPartner
        '
        Me.lblPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartner.Location = New System.Drawing.Point(12, 314)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(80, 13)
        Me.lblPartner.TabIndex = 1
        Me.lblPartner.Text = "Gost"
        '
        'txtPartner
        '
        Me.txtPartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartner.Location = New System.Drawing.Point(100, 310)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Size = New System.Drawing.Size(150, 20)
        Me.txtPartner.TabIndex = 2
        '
        'lblDatumIn
        '
        Me.lblDatumIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatumIn.Location = New System.Drawing.Point(12, 340)
        Me.lblDatumIn.Name = "lblDatumIn"
        Me.lblDatumIn.Size = New System.Drawing.Size(80, 13)
        Me.lblDatumIn.TabIndex = 3
        Me.lblDatumIn.Text = "Primljeno"
        '
        'deDatumIn
        '
        Me.deDatumIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatumIn.Location = New System.Drawing.Point(100, 336)
        Me.deDatumIn.Name = "deDatumIn"
        Me.deDatumIn.Size = New System.Drawing.Size(150, 20)
        Me.deDatumIn.TabIndex = 4
        '
        'lblOpisIn
        '
        Me.lblOpisIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpisIn.Location = New System.Drawing.Point(260, 340)
        Me.lblOpisIn.Name = "lblOpisIn"
        Me.lblOpisIn.Size = New System.Drawing.Size(50, 13)
        Me.lblOpisIn.TabIndex = 5
        Me.lblOpisIn.Text = "Opis"
        '
        'txtOpisIn
        '
        Me.txtOpisIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpisIn.Location = New System.Drawing.Point(320, 336)
        Me.txtOpisIn.Name = "txtOpisIn"
        Me.txtOpisIn.Size = New System.Drawing.Size(348, 20)
        Me.txtOpisIn.TabIndex = 6
        '
        'lblDatumOut
        '
        Me.lblDatumOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatumOut.Location = New System.Drawing.Point(12, 366)
        Me.lblDatumOut.Name = "lblDatumOut"
        Me.lblDatumOut.Size = New System.Drawing.Size(80, 13)
        Me.lblDatumOut.TabIndex = 7
        Me.lblDatumOut.Text = "Vraceno"
        '
        'deDatumOut
        '
        Me.deDatumOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatumOut.Location = New System.Drawing.Point(100, 362)
        Me.deDatumOut.Name = "deDatumOut"
        Me.deDatumOut.Size = New System.Drawing.Size(150, 20)
        Me.deDatumOut.TabIndex = 8
        '
        'lblOpisOut
        '
        Me.lblOpisOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpisOut.Location = New System.Drawing.Point(260, 366)
        Me.lblOpisOut.Name = "lblOpisOut"
        Me.lblOpisOut.Size = New System.Drawing.Size(50, 13)
        Me.lblOpisOut.TabIndex = 9
        Me.lblOpisOut.Text = "Opis"
        '
        'txtOpisOut
        '
        Me.txtOpisOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpisOut.Location = New System.Drawing.Point(320, 362)
        Me.txtOpisOut.Name = "txtOpisOut"
        Me.txtOpisOut.Size = New System.Drawing.Size(348, 20)
        Me.txtOpisOut.TabIndex = 10
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 424)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 30)
        Me.btnNovi.TabIndex = 11
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 424)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 12
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 424)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 30)
        Me.btnBrisi.TabIndex = 13
        Me.btnBrisi.Text = "Brisi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(300, 424)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(90, 30)
        Me.btnPrintaj.TabIndex = 14
        Me.btnPrintaj.Text = "Print"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(396, 424)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(90, 30)
        Me.btnOsvjezi.TabIndex = 15
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(578, 424)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 16
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SafeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 470)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.txtOpisOut)
        Me.Controls.Add(Me.lblOpisOut)
        Me.Controls.Add(Me.deDatumOut)
        Me.Controls.Add(Me.lblDatumOut)
        Me.Controls.Add(Me.txtOpisIn)
        Me.Controls.Add(Me.lblOpisIn)
        Me.Controls.Add(Me.deDatumIn)
        Me.Controls.Add(Me.lblDatumIn)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.GControl)
        Me.Name = "SafeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sef"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumIn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumIn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOpisIn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisIn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumOut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumOut As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOpisOut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisOut As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
