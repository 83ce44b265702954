<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKUpitnaPartnerKonto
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
        Me.lblPartneri = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartneri = New DevExpress.XtraEditors.TextEdit()
        Me.lblKonta = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonta = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.chkObrnuto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSamoTekuci = New DevExpress.XtraEditors.CheckEdit()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPregled = New DevExpress.XtraGrid.GridControl()
        Me.GVPregled = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkObrnuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPartneri
        '
        Me.lblPartneri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPartneri.Location = New System.Drawing.Point(12, 15)
        Me.lblPartneri.Name = "lblPartneri"
        Me.lblPartneri.Size = New System.Drawing.Size(70, 13)
        Me.lblPartneri.TabIndex = 0
        Me.lblPartneri.Text = "Partneri"
        '
        'txtPartneri
        '
        Me.txtPartneri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartneri.Location = New System.Drawing.Point(88, 12)
        Me.txtPartneri.Name = "txtPartneri"
        Me.txtPartneri.Size = New System.Drawing.Size(180, 20)
        Me.txtPartneri.TabIndex = 1
        '
        'lblKonta
        '
        Me.lblKonta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKonta.Location = New System.Drawing.Point(280, 15)
        Me.lblKonta.Name = "lblKonta"
        Me.lblKonta.Size = New System.Drawing.Size(50, 13)
        Me.lblKonta.TabIndex = 2
        Me.lblKonta.Text = "Konta"
        '
        'txtKonta
        '
        Me.txtKonta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKonta.Location = New System.Drawing.Point(336, 12)
        Me.txtKonta.Name = "txtKonta"
        Me.txtKonta.Size = New System.Drawing.Size(160, 20)
        Me.txtKonta.TabIndex = 3
        '
        'lblObrJed
        '
        Me.lblObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblObrJed.Location = New System.Drawing.Point(508, 15)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(60, 13)
        Me.lblObrJed.TabIndex = 4
        Me.lblObrJed.Text = "Obr. jed."
        '
        'txtObrJed
        '
        Me.txtObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtObrJed.Location = New System.Drawing.Point(574, 12)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Size = New System.Drawing.Size(120, 20)
        Me.txtObrJed.TabIndex = 5
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 41)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblOdDatum.TabIndex = 6
        Me.lblOdDatum.Text = "Od datuma"
        '
        'deOdDatum
        '
        Me.deOdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deOdDatum.Location = New System.Drawing.Point(88, 38)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Size = New System.Drawing.Size(110, 20)
        Me.deOdDatum.TabIndex = 7
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDoDatum.Location = New System.Drawing.Point(210, 41)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(70, 13)
        Me.lblDoDatum.TabIndex = 8
        Me.lblDoDatum.Text = "Do datuma"
        '
        'deDoDatum
        '
        Me.deDoDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDoDatum.Location = New System.Drawing.Point(286, 38)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Size = New System.Drawing.Size(110, 20)
        Me.deDoDatum.TabIndex = 9
        '
        'chkObrnuto
        '
        Me.chkObrnuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkObrnuto.Location = New System.Drawing.Point(410, 39)
        Me.chkObrnuto.Name = "chkObrnuto"
        Me.chkObrnuto.Size = New System.Drawing.Size(130, 19)
        Me.chkObrnuto.TabIndex = 10
        Me.chkObrnuto.Properties.Caption = "Konto - partner"
        '
        'chkSamoTekuci
        '
        Me.chkSamoTekuci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSamoTekuci.Location = New System.Drawing.Point(546, 39)
        Me.chkSamoTekuci.Name = "chkSamoTekuci"
        Me.chkSamoTekuci.Size = New System.Drawing.Size(150, 19)
        Me.chkSamoTekuci.TabIndex = 11
        Me.chkSamoTekuci.Properties.Caption = "Samo tekuci period"
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(700, 35)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(88, 26)
        Me.btnUcitaj.TabIndex = 12
        Me.btnUcitaj.Text = "Ucitaj"
        '
        'GCPregled
        '
        Me.GCPregled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPregled.Location = New System.Drawing.Point(12, 70)
        Me.GCPregled.MainView = Me.GVPregled
        Me.GCPregled.Name = "GCPregled"
        Me.GCPregled.Size = New System.Drawing.Size(776, 440)
        Me.GCPregled.TabIndex = 13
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
        Me.btnExport.Location = New System.Drawing.Point(12, 518)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(90, 32)
        Me.btnExport.TabIndex = 14
        Me.btnExport.Text = "Excel"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(698, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GKUpitnaPartnerKonto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GCPregled)
        Me.Controls.Add(Me.btnUcitaj)
        Me.Controls.Add(Me.chkSamoTekuci)
        Me.Controls.Add(Me.chkObrnuto)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.txtObrJed)
        Me.Controls.Add(Me.lblObrJed)
        Me.Controls.Add(Me.txtKonta)
        Me.Controls.Add(Me.lblKonta)
        Me.Controls.Add(Me.txtPartneri)
        Me.Controls.Add(Me.lblPartneri)
        Me.Name = "GKUpitnaPartnerKonto"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Partner - konto"
        CType(Me.txtPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkObrnuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPregled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPregled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPartneri As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartneri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKonta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKonta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkObrnuto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSamoTekuci As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPregled As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPregled As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
