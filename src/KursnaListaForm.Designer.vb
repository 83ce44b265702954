<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KursnaListaForm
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
        Me.lblFilterValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lueFilterValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lueKL_VALUTA = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDatumOd = New DevExpress.XtraEditors.LabelControl()
        Me.deKL_DATUMOD = New DevExpress.XtraEditors.DateEdit()
        Me.lblKurs = New DevExpress.XtraEditors.LabelControl()
        Me.seKL_KURS = New DevExpress.XtraEditors.SpinEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzaberi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueFilterValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueKL_VALUTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deKL_DATUMOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKL_KURS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFilterValuta
        '
        Me.lblFilterValuta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFilterValuta.Location = New System.Drawing.Point(12, 15)
        Me.lblFilterValuta.Name = "lblFilterValuta"
        Me.lblFilterValuta.Size = New System.Drawing.Size(60, 13)
        Me.lblFilterValuta.TabIndex = 0
        Me.lblFilterValuta.Text = "Valuta"
        '
        'lueFilterValuta
        '
        Me.lueFilterValuta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lueFilterValuta.Location = New System.Drawing.Point(80, 12)
        Me.lueFilterValuta.Name = "lueFilterValuta"
        Me.lueFilterValuta.Size = New System.Drawing.Size(120, 20)
        Me.lueFilterValuta.TabIndex = 1
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(536, 280)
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
        'lblValuta
        '
        Me.lblValuta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblValuta.Location = New System.Drawing.Point(12, 333)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(80, 13)
        Me.lblValuta.TabIndex = 3
        Me.lblValuta.Text = "Valuta"
        '
        'lueKL_VALUTA
        '
        Me.lueKL_VALUTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lueKL_VALUTA.Location = New System.Drawing.Point(100, 330)
        Me.lueKL_VALUTA.Name = "lueKL_VALUTA"
        Me.lueKL_VALUTA.Size = New System.Drawing.Size(120, 20)
        Me.lueKL_VALUTA.TabIndex = 4
        '
        'lblDatumOd
        '
        Me.lblDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatumOd.Location = New System.Drawing.Point(12, 359)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(80, 13)
        Me.lblDatumOd.TabIndex = 5
        Me.lblDatumOd.Text = "Datum od"
        '
        'deKL_DATUMOD
        '
        Me.deKL_DATUMOD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deKL_DATUMOD.Location = New System.Drawing.Point(100, 356)
        Me.deKL_DATUMOD.Name = "deKL_DATUMOD"
        Me.deKL_DATUMOD.Size = New System.Drawing.Size(120, 20)
        Me.deKL_DATUMOD.TabIndex = 6
        '
        'lblKurs
        '
        Me.lblKurs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKurs.Location = New System.Drawing.Point(12, 385)
        Me.lblKurs.Name = "lblKurs"
        Me.lblKurs.Size = New System.Drawing.Size(80, 13)
        Me.lblKurs.TabIndex = 7
        Me.lblKurs.Text = "Kurs"
        '
        'seKL_KURS
        '
        Me.seKL_KURS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seKL_KURS.Location = New System.Drawing.Point(100, 382)
        Me.seKL_KURS.Name = "seKL_KURS"
        Me.seKL_KURS.Size = New System.Drawing.Size(120, 20)
        Me.seKL_KURS.TabIndex = 8
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 428)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(80, 30)
        Me.btnNovi.TabIndex = 9
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(98, 428)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(80, 30)
        Me.btnSnimi.TabIndex = 10
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(184, 428)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(80, 30)
        Me.btnBrisi.TabIndex = 11
        Me.btnBrisi.Text = "Brisi"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Location = New System.Drawing.Point(270, 428)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(90, 30)
        Me.btnImport.TabIndex = 12
        Me.btnImport.Text = "Import CBBH"
        '
        'btnIzaberi
        '
        Me.btnIzaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzaberi.Location = New System.Drawing.Point(382, 428)
        Me.btnIzaberi.Name = "btnIzaberi"
        Me.btnIzaberi.Size = New System.Drawing.Size(80, 30)
        Me.btnIzaberi.TabIndex = 13
        Me.btnIzaberi.Text = "Izaberi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(468, 428)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(80, 30)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'KursnaListaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 470)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzaberi)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.seKL_KURS)
        Me.Controls.Add(Me.lblKurs)
        Me.Controls.Add(Me.deKL_DATUMOD)
        Me.Controls.Add(Me.lblDatumOd)
        Me.Controls.Add(Me.lueKL_VALUTA)
        Me.Controls.Add(Me.lblValuta)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lueFilterValuta)
        Me.Controls.Add(Me.lblFilterValuta)
        Me.Name = "KursnaListaForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kursna lista"
        CType(Me.lueFilterValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueKL_VALUTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deKL_DATUMOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKL_KURS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblFilterValuta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueFilterValuta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblValuta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueKL_VALUTA As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDatumOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deKL_DATUMOD As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblKurs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seKL_KURS As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzaberi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
