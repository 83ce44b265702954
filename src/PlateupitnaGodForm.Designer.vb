<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateupitnaGodForm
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
        Me.lblOd = New DevExpress.XtraEditors.LabelControl()
        Me.seGodinaOd = New DevExpress.XtraEditors.SpinEdit()
        Me.seMjesecOd = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDo = New DevExpress.XtraEditors.LabelControl()
        Me.seGodinaDo = New DevExpress.XtraEditors.SpinEdit()
        Me.seMjesecDo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblRadnik = New DevExpress.XtraEditors.LabelControl()
        Me.txtRadnik = New DevExpress.XtraEditors.TextEdit()
        Me.chkZbirno = New DevExpress.XtraEditors.CheckEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPregled = New DevExpress.XtraGrid.GridControl()
        Me.GVPregled = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seGodinaOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesecOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodinaDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesecDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOd
        '
        Me.lblOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOd.Location = New System.Drawing.Point(12, 15)
        Me.lblOd.Name = "lblOd"
        Me.lblOd.Size = New System.Drawing.Size(110, 13)
        Me.lblOd.TabIndex = 0
        Me.lblOd.Text = "Od (godina, mjesec)"
        '
        'seGodinaOd
        '
        Me.seGodinaOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodinaOd.Location = New System.Drawing.Point(128, 12)
        Me.seGodinaOd.Name = "seGodinaOd"
        Me.seGodinaOd.Size = New System.Drawing.Size(70, 20)
        Me.seGodinaOd.TabIndex = 1
        '
        'seMjesecOd
        '
        Me.seMjesecOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seMjesecOd.Location = New System.Drawing.Point(204, 12)
        Me.seMjesecOd.Name = "seMjesecOd"
        Me.seMjesecOd.Size = New System.Drawing.Size(50, 20)
        Me.seMjesecOd.TabIndex = 2
        '
        'lblDo
        '
        Me.lblDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDo.Location = New System.Drawing.Point(270, 15)
        Me.lblDo.Name = "lblDo"
        Me.lblDo.Size = New System.Drawing.Size(30, 13)
        Me.lblDo.TabIndex = 3
        Me.lblDo.Text = "Do"
        '
        'seGodinaDo
        '
        Me.seGodinaDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodinaDo.Location = New System.Drawing.Point(306, 12)
        Me.seGodinaDo.Name = "seGodinaDo"
        Me.seGodinaDo.Size = New System.Drawing.Size(70, 20)
        Me.seGodinaDo.TabIndex = 4
        '
        'seMjesecDo
        '
        Me.seMjesecDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seMjesecDo.Location = New System.Drawing.Point(382, 12)
        Me.seMjesecDo.Name = "seMjesecDo"
        Me.seMjesecDo.Size = New System.Drawing.Size(50, 20)
        Me.seMjesecDo.TabIndex = 5
        '
        'lblRadnik
        '
        Me.lblRadnik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRadnik.Location = New System.Drawing.Point(446, 15)
        Me.lblRadnik.Name = "lblRadnik"
        Me.lblRadnik.Size = New System.Drawing.Size(50, 13)
        Me.lblRadnik.TabIndex = 6
        Me.lblRadnik.Text = "Radnik"
        '
        'txtRadnik
        '
        Me.txtRadnik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRadnik.Location = New System.Drawing.Point(500, 12)
        Me.txtRadnik.Name = "txtRadnik"
        Me.txtRadnik.Size = New System.Drawing.Size(100, 20)
        Me.txtRadnik.TabIndex = 7
        '
        'chkZbirno
        '
        Me.chkZbirno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkZbirno.Location = New System.Drawing.Point(610, 13)
        Me.chkZbirno.Name = "chkZbirno"
        Me.chkZbirno.Size = New System.Drawing.Size(70, 19)
        Me.chkZbirno.TabIndex = 8
        Me.chkZbirno.Properties.Caption = "Zbirno"
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(12, 38)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(90, 26)
        Me.btnUcitaj.TabIndex = 9
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCPregled
        '
        Me.GCPregled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPregled.Location = New System.Drawing.Point(12, 70)
        Me.GCPregled.MainView = Me.GVPregled
        Me.GCPregled.Name = "GCPregled"
        Me.GCPregled.Size = New System.Drawing.Size(736, 400)
        Me.GCPregled.TabIndex = 10
        Me.GCPregled.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPregled})
        '
        'GVPregled
        '
        Me.GVPregled.GridControl = Me.GCPregled
        Me.GVPregled.Name = "GVPregled"
        Me.GVPregled.OptionsBehavior.Editable = False
        Me.GVPregled.OptionsView.ShowGroupPanel = False
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(12, 478)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(90, 32)
        Me.btnExport.TabIndex = 11
        Me.btnExport.Text = "Excel"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(658, 478)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PlateupitnaGodForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GCPregled)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.chkZbirno)
        Me.Controls.Add(Me.txtRadnik)
        Me.Controls.Add(Me.lblRadnik)
        Me.Controls.Add(Me.seMjesecDo)
        Me.Controls.Add(Me.seGodinaDo)
        Me.Controls.Add(Me.lblDo)
        Me.Controls.Add(Me.seMjesecOd)
        Me.Controls.Add(Me.seGodinaOd)
        Me.Controls.Add(Me.lblOd)
        Me.Name = "PlateupitnaGodForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Godisnji pregled"
        CType(Me.seGodinaOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesecOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodinaDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesecDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRadnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPregled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPregled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodinaOd As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seMjesecOd As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodinaDo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seMjesecDo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblRadnik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRadnik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkZbirno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPregled As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPregled As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
