<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontniPlanForm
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
        Me.lblTrazi = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrazi = New DevExpress.XtraEditors.TextEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtK_KONTO = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtK_OPISKONTA = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtK_OPISKONTA2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lueK_TIPKONTA = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkK_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzaberi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtK_KONTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtK_OPISKONTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtK_OPISKONTA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueK_TIPKONTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkK_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTrazi
        '
        Me.lblTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTrazi.Location = New System.Drawing.Point(12, 15)
        Me.lblTrazi.Name = "lblTrazi"
        Me.lblTrazi.Size = New System.Drawing.Size(60, 13)
        Me.lblTrazi.TabIndex = 0
        Me.lblTrazi.Text = "Trazi"
        '
        'txtTrazi
        '
        Me.txtTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTrazi.Location = New System.Drawing.Point(80, 12)
        Me.txtTrazi.Name = "txtTrazi"
        Me.txtTrazi.Size = New System.Drawing.Size(200, 20)
        Me.txtTrazi.TabIndex = 1
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(616, 280)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'lblKonto
        '
        Me.lblKonto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKonto.Location = New System.Drawing.Point(12, 333)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(80, 13)
        Me.lblKonto.TabIndex = 3
        Me.lblKonto.Text = "Konto"
        '
        'txtK_KONTO
        '
        Me.txtK_KONTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtK_KONTO.Location = New System.Drawing.Point(100, 330)
        Me.txtK_KONTO.Name = "txtK_KONTO"
        Me.txtK_KONTO.Size = New System.Drawing.Size(120, 20)
        Me.txtK_KONTO.TabIndex = 4
        '
        'lblOpis
        '
        Me.lblOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis.Location = New System.Drawing.Point(12, 359)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(80, 13)
        Me.lblOpis.TabIndex = 5
        Me.lblOpis.Text = "Opis"
        '
        'txtK_OPISKONTA
        '
        Me.txtK_OPISKONTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtK_OPISKONTA.Location = New System.Drawing.Point(100, 356)
        Me.txtK_OPISKONTA.Name = "txtK_OPISKONTA"
        Me.txtK_OPISKONTA.Size = New System.Drawing.Size(528, 20)
        Me.txtK_OPISKONTA.TabIndex = 6
        '
        'lblOpis2
        '
        Me.lblOpis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis2.Location = New System.Drawing.Point(12, 385)
        Me.lblOpis2.Name = "lblOpis2"
        Me.lblOpis2.Size = New System.Drawing.Size(80, 13)
        Me.lblOpis2.TabIndex = 7
        Me.lblOpis2.Text = "Opis 2"
        '
        'txtK_OPISKONTA2
        '
        Me.txtK_OPISKONTA2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtK_OPISKONTA2.Location = New System.Drawing.Point(100, 382)
        Me.txtK_OPISKONTA2.Name = "txtK_OPISKONTA2"
        Me.txtK_OPISKONTA2.Size = New System.Drawing.Size(528, 20)
        Me.txtK_OPISKONTA2.TabIndex = 8
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Location = New System.Drawing.Point(12, 411)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(80, 13)
        Me.lblTip.TabIndex = 9
        Me.lblTip.Text = "Tip konta"
        '
        'lueK_TIPKONTA
        '
        Me.lueK_TIPKONTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lueK_TIPKONTA.Location = New System.Drawing.Point(100, 408)
        Me.lueK_TIPKONTA.Name = "lueK_TIPKONTA"
        Me.lueK_TIPKONTA.Size = New System.Drawing.Size(200, 20)
        Me.lueK_TIPKONTA.TabIndex = 10
        '
        'chkK_Aktivno
        '
        Me.chkK_Aktivno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkK_Aktivno.Location = New System.Drawing.Point(320, 408)
        Me.chkK_Aktivno.Name = "chkK_Aktivno"
        Me.chkK_Aktivno.Size = New System.Drawing.Size(100, 19)
        Me.chkK_Aktivno.TabIndex = 11
        Me.chkK_Aktivno.Properties.Caption = "Aktivno"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 458)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 30)
        Me.btnNovi.TabIndex = 12
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(108, 458)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 13
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(204, 458)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 30)
        Me.btnBrisi.TabIndex = 14
        Me.btnBrisi.Text = "Brisi"
        '
        'btnIzaberi
        '
        Me.btnIzaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzaberi.Location = New System.Drawing.Point(440, 458)
        Me.btnIzaberi.Name = "btnIzaberi"
        Me.btnIzaberi.Size = New System.Drawing.Size(90, 30)
        Me.btnIzaberi.TabIndex = 15
        Me.btnIzaberi.Text = "Izaberi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 458)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 16
        Me.btnIzlaz.Text = "Izlaz"
        '
        'KontniPlanForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 500)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzaberi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.chkK_Aktivno)
        Me.Controls.Add(Me.lueK_TIPKONTA)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.txtK_OPISKONTA2)
        Me.Controls.Add(Me.lblOpis2)
        Me.Controls.Add(Me.txtK_OPISKONTA)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.txtK_KONTO)
        Me.Controls.Add(Me.lblKonto)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.txtTrazi)
        Me.Controls.Add(Me.lblTrazi)
        Me.Name = "KontniPlanForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontni plan"
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtK_KONTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtK_OPISKONTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtK_OPISKONTA2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueK_TIPKONTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkK_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTrazi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrazi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtK_KONTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtK_OPISKONTA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtK_OPISKONTA2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueK_TIPKONTA As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkK_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzaberi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
