<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontrolaKolicinaZaNarudzbe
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
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl()
        Me.dtDoDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDani = New DevExpress.XtraEditors.LabelControl()
        Me.spnDani = New DevExpress.XtraEditors.SpinEdit()
        Me.lblCentralno = New DevExpress.XtraEditors.LabelControl()
        Me.lueCentralno = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNacin = New DevExpress.XtraEditors.LabelControl()
        Me.spnNacin = New DevExpress.XtraEditors.SpinEdit()
        Me.gcKontrola = New DevExpress.XtraGrid.GridControl()
        Me.gvKontrola = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnDani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueCentralno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnNacin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcKontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Location = New System.Drawing.Point(12, 12)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(600, 13)
        Me.lblDobavljac.TabIndex = 0
        Me.lblDobavljac.Text = ""
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 37)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(60, 13)
        Me.lblOdDat.TabIndex = 1
        Me.lblOdDat.Text = "Od datuma"
        '
        'dtOdDat
        '
        Me.dtOdDat.EditValue = Nothing
        Me.dtOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtOdDat.EnterMoveNextControl = True
        Me.dtOdDat.Location = New System.Drawing.Point(80, 34)
        Me.dtOdDat.Name = "dtOdDat"
        Me.dtOdDat.Size = New System.Drawing.Size(110, 20)
        Me.dtOdDat.TabIndex = 2
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(200, 37)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDat.TabIndex = 3
        Me.lblDoDat.Text = "Do datuma"
        '
        'dtDoDat
        '
        Me.dtDoDat.EditValue = Nothing
        Me.dtDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDoDat.EnterMoveNextControl = True
        Me.dtDoDat.Location = New System.Drawing.Point(268, 34)
        Me.dtDoDat.Name = "dtDoDat"
        Me.dtDoDat.Size = New System.Drawing.Size(110, 20)
        Me.dtDoDat.TabIndex = 4
        '
        'lblDani
        '
        Me.lblDani.Location = New System.Drawing.Point(390, 37)
        Me.lblDani.Name = "lblDani"
        Me.lblDani.Size = New System.Drawing.Size(60, 13)
        Me.lblDani.TabIndex = 5
        Me.lblDani.Text = "Dana"
        '
        'spnDani
        '
        Me.spnDani.EnterMoveNextControl = True
        Me.spnDani.Location = New System.Drawing.Point(450, 34)
        Me.spnDani.Name = "spnDani"
        Me.spnDani.Size = New System.Drawing.Size(70, 20)
        Me.spnDani.TabIndex = 6
        '
        'lblCentralno
        '
        Me.lblCentralno.Location = New System.Drawing.Point(530, 37)
        Me.lblCentralno.Name = "lblCentralno"
        Me.lblCentralno.Size = New System.Drawing.Size(70, 13)
        Me.lblCentralno.TabIndex = 7
        Me.lblCentralno.Text = "Centralno"
        '
        'lueCentralno
        '
        Me.lueCentralno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueCentralno.Properties.NullText = ""
        Me.lueCentralno.EnterMoveNextControl = True
        Me.lueCentralno.Location = New System.Drawing.Point(604, 34)
        Me.lueCentralno.Name = "lueCentralno"
        Me.lueCentralno.Size = New System.Drawing.Size(170, 20)
        Me.lueCentralno.TabIndex = 8
        '
        'lblNacin
        '
        Me.lblNacin.Location = New System.Drawing.Point(12, 63)
        Me.lblNacin.Name = "lblNacin"
        Me.lblNacin.Size = New System.Drawing.Size(60, 13)
        Me.lblNacin.TabIndex = 9
        Me.lblNacin.Text = "Nacin"
        '
        'spnNacin
        '
        Me.spnNacin.EnterMoveNextControl = True
        Me.spnNacin.Location = New System.Drawing.Point(80, 60)
        Me.spnNacin.Name = "spnNacin"
        Me.spnNacin.Size = New System.Drawing.Size(70, 20)
        Me.spnNacin.TabIndex = 10
        '
        'gcKontrola
        '
        Me.gcKontrola.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcKontrola.Location = New System.Drawing.Point(12, 88)
        Me.gcKontrola.MainView = Me.gvKontrola
        Me.gcKontrola.Name = "gcKontrola"
        Me.gcKontrola.Size = New System.Drawing.Size(768, 400)
        Me.gcKontrola.TabIndex = 11
        Me.gcKontrola.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvKontrola})
        '
        'gvKontrola
        '
        Me.gvKontrola.GridControl = Me.gcKontrola
        Me.gvKontrola.Name = "gvKontrola"
        Me.gvKontrola.OptionsBehavior.Editable = False
        Me.gvKontrola.OptionsView.ShowAutoFilterRow = True
        Me.gvKontrola.OptionsView.ShowGroupPanel = False
        Me.gvKontrola.OptionsView.ShowFooter = True
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(792, 336)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrikazi.TabIndex = 12
        Me.btnPrikazi.Text = "Prikazi"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(792, 376)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 13
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 456)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'KontrolaKolicinaZaNarudzbe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.gcKontrola)
        Me.Controls.Add(Me.spnNacin)
        Me.Controls.Add(Me.lblNacin)
        Me.Controls.Add(Me.lueCentralno)
        Me.Controls.Add(Me.lblCentralno)
        Me.Controls.Add(Me.spnDani)
        Me.Controls.Add(Me.lblDani)
        Me.Controls.Add(Me.dtDoDat)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.dtOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Controls.Add(Me.lblDobavljac)
        Me.Name = "KontrolaKolicinaZaNarudzbe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KontrolaKolicinaZaNarudzbe"
        CType(Me.dtOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnDani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueCentralno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnNacin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcKontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKontrola, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDani As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnDani As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblCentralno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueCentralno As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNacin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnNacin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents gcKontrola As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKontrola As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
