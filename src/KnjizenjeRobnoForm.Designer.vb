<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnjizenjeRobnoForm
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
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.lueVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNalog = New DevExpress.XtraEditors.LabelControl()
        Me.txtNalog = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatNalog = New DevExpress.XtraEditors.LabelControl()
        Me.dtDatNalog = New DevExpress.XtraEditors.DateEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblMPKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtMPKupac = New DevExpress.XtraEditors.TextEdit()
        Me.chkKnjiziGK = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAzurirajCijene = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZbirno = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGZ = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGNC = New DevExpress.XtraEditors.CheckEdit()
        Me.gcDokumenti = New DevExpress.XtraGrid.GridControl()
        Me.gvDokumenti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKnjiziGK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAzurirajCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVN
        '
        Me.lblVN.Location = New System.Drawing.Point(12, 15)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(80, 13)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "Vrsta naloga"
        '
        'lueVN
        '
        Me.lueVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueVN.Properties.NullText = ""
        Me.lueVN.EnterMoveNextControl = True
        Me.lueVN.Location = New System.Drawing.Point(100, 12)
        Me.lueVN.Name = "lueVN"
        Me.lueVN.Size = New System.Drawing.Size(200, 20)
        Me.lueVN.TabIndex = 1
        '
        'lblNalog
        '
        Me.lblNalog.Location = New System.Drawing.Point(312, 15)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Size = New System.Drawing.Size(50, 13)
        Me.lblNalog.TabIndex = 2
        Me.lblNalog.Text = "Nalog"
        '
        'txtNalog
        '
        Me.txtNalog.EnterMoveNextControl = True
        Me.txtNalog.Location = New System.Drawing.Point(366, 12)
        Me.txtNalog.Name = "txtNalog"
        Me.txtNalog.Size = New System.Drawing.Size(100, 20)
        Me.txtNalog.TabIndex = 3
        '
        'lblDatNalog
        '
        Me.lblDatNalog.Location = New System.Drawing.Point(478, 15)
        Me.lblDatNalog.Name = "lblDatNalog"
        Me.lblDatNalog.Size = New System.Drawing.Size(80, 13)
        Me.lblDatNalog.TabIndex = 4
        Me.lblDatNalog.Text = "Datum naloga"
        '
        'dtDatNalog
        '
        Me.dtDatNalog.EditValue = Nothing
        Me.dtDatNalog.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDatNalog.EnterMoveNextControl = True
        Me.dtDatNalog.Location = New System.Drawing.Point(562, 12)
        Me.dtDatNalog.Name = "dtDatNalog"
        Me.dtDatNalog.Size = New System.Drawing.Size(110, 20)
        Me.dtDatNalog.TabIndex = 5
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(12, 41)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(80, 13)
        Me.lblOpis.TabIndex = 6
        Me.lblOpis.Text = "Opis"
        '
        'txtOpis
        '
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(100, 38)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Size = New System.Drawing.Size(366, 20)
        Me.txtOpis.TabIndex = 7
        '
        'lblMPKupac
        '
        Me.lblMPKupac.Location = New System.Drawing.Point(478, 41)
        Me.lblMPKupac.Name = "lblMPKupac"
        Me.lblMPKupac.Size = New System.Drawing.Size(80, 13)
        Me.lblMPKupac.TabIndex = 8
        Me.lblMPKupac.Text = "Kupac MP"
        '
        'txtMPKupac
        '
        Me.txtMPKupac.EnterMoveNextControl = True
        Me.txtMPKupac.Location = New System.Drawing.Point(562, 38)
        Me.txtMPKupac.Name = "txtMPKupac"
        Me.txtMPKupac.Size = New System.Drawing.Size(110, 20)
        Me.txtMPKupac.TabIndex = 9
        '
        'chkKnjiziGK
        '
        Me.chkKnjiziGK.Location = New System.Drawing.Point(12, 64)
        Me.chkKnjiziGK.Name = "chkKnjiziGK"
        Me.chkKnjiziGK.Properties.Caption = "Knjizi u GK"
        Me.chkKnjiziGK.Size = New System.Drawing.Size(150, 19)
        Me.chkKnjiziGK.TabIndex = 10
        '
        'chkAzurirajCijene
        '
        Me.chkAzurirajCijene.Location = New System.Drawing.Point(170, 64)
        Me.chkAzurirajCijene.Name = "chkAzurirajCijene"
        Me.chkAzurirajCijene.Properties.Caption = "Azuriraj VPC/MPC"
        Me.chkAzurirajCijene.Size = New System.Drawing.Size(150, 19)
        Me.chkAzurirajCijene.TabIndex = 11
        '
        'chkZbirno
        '
        Me.chkZbirno.Location = New System.Drawing.Point(328, 64)
        Me.chkZbirno.Name = "chkZbirno"
        Me.chkZbirno.Properties.Caption = "Zbirno knjizenje"
        Me.chkZbirno.Size = New System.Drawing.Size(150, 19)
        Me.chkZbirno.TabIndex = 12
        '
        'chkGZ
        '
        Me.chkGZ.Location = New System.Drawing.Point(486, 64)
        Me.chkGZ.Name = "chkGZ"
        Me.chkGZ.Properties.Caption = "GZ"
        Me.chkGZ.Size = New System.Drawing.Size(60, 19)
        Me.chkGZ.TabIndex = 13
        '
        'chkGNC
        '
        Me.chkGNC.Location = New System.Drawing.Point(552, 64)
        Me.chkGNC.Name = "chkGNC"
        Me.chkGNC.Properties.Caption = "GNC"
        Me.chkGNC.Size = New System.Drawing.Size(60, 19)
        Me.chkGNC.TabIndex = 14
        '
        'gcDokumenti
        '
        Me.gcDokumenti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDokumenti.Location = New System.Drawing.Point(12, 90)
        Me.gcDokumenti.MainView = Me.gvDokumenti
        Me.gcDokumenti.Name = "gcDokumenti"
        Me.gcDokumenti.Size = New System.Drawing.Size(630, 378)
        Me.gcDokumenti.TabIndex = 15
        Me.gcDokumenti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDokumenti})
        '
        'gvDokumenti
        '
        Me.gvDokumenti.GridControl = Me.gcDokumenti
        Me.gvDokumenti.Name = "gvDokumenti"
        Me.gvDokumenti.OptionsBehavior.Editable = False
        Me.gvDokumenti.OptionsView.ShowAutoFilterRow = True
        Me.gvDokumenti.OptionsView.ShowGroupPanel = False
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(652, 396)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 16
        Me.btnKnjizi.Text = "Knjizi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(652, 436)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 17
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'KnjizenjeRobnoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.gcDokumenti)
        Me.Controls.Add(Me.chkGNC)
        Me.Controls.Add(Me.chkGZ)
        Me.Controls.Add(Me.chkZbirno)
        Me.Controls.Add(Me.chkAzurirajCijene)
        Me.Controls.Add(Me.chkKnjiziGK)
        Me.Controls.Add(Me.txtMPKupac)
        Me.Controls.Add(Me.lblMPKupac)
        Me.Controls.Add(Me.txtOpis)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.dtDatNalog)
        Me.Controls.Add(Me.lblDatNalog)
        Me.Controls.Add(Me.txtNalog)
        Me.Controls.Add(Me.lblNalog)
        Me.Controls.Add(Me.lueVN)
        Me.Controls.Add(Me.lblVN)
        Me.Name = "KnjizenjeRobnoForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KnjizenjeRobnoForm"
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKnjiziGK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAzurirajCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDatNalog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMPKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMPKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkKnjiziGK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAzurirajCijene As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZbirno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGZ As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGNC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcDokumenti As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDokumenti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
