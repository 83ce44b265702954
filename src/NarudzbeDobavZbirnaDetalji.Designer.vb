<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavZbirnaDetalji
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
        Me.lblArtikal = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolicine = New DevExpress.XtraEditors.LabelControl()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lueSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.gcDetalji = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalji = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdbij = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblArtikal
        '
        Me.lblArtikal.Location = New System.Drawing.Point(12, 12)
        Me.lblArtikal.Name = "lblArtikal"
        Me.lblArtikal.Size = New System.Drawing.Size(620, 13)
        Me.lblArtikal.TabIndex = 0
        Me.lblArtikal.Text = ""
        '
        'lblKolicine
        '
        Me.lblKolicine.Location = New System.Drawing.Point(12, 32)
        Me.lblKolicine.Name = "lblKolicine"
        Me.lblKolicine.Size = New System.Drawing.Size(620, 13)
        Me.lblKolicine.TabIndex = 1
        Me.lblKolicine.Text = ""
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(12, 57)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(90, 13)
        Me.lblSkladiste.TabIndex = 2
        Me.lblSkladiste.Text = "Dolazno skladiste"
        '
        'lueSkladiste
        '
        Me.lueSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueSkladiste.Properties.NullText = ""
        Me.lueSkladiste.EnterMoveNextControl = True
        Me.lueSkladiste.Location = New System.Drawing.Point(110, 54)
        Me.lueSkladiste.Name = "lueSkladiste"
        Me.lueSkladiste.Size = New System.Drawing.Size(220, 20)
        Me.lueSkladiste.TabIndex = 3
        '
        'gcDetalji
        '
        Me.gcDetalji.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDetalji.Location = New System.Drawing.Point(12, 84)
        Me.gcDetalji.MainView = Me.gvDetalji
        Me.gcDetalji.Name = "gcDetalji"
        Me.gcDetalji.Size = New System.Drawing.Size(630, 364)
        Me.gcDetalji.TabIndex = 4
        Me.gcDetalji.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalji})
        '
        'gvDetalji
        '
        Me.gvDetalji.GridControl = Me.gcDetalji
        Me.gvDetalji.Name = "gvDetalji"
        Me.gvDetalji.OptionsBehavior.Editable = True
        Me.gvDetalji.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalji.OptionsView.ShowGroupPanel = False
        Me.gvDetalji.OptionsView.ShowFooter = True
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(652, 296)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 5
        Me.btnSnimi.Text = "Snimi"
        '
        'btnOdbij
        '
        Me.btnOdbij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdbij.Location = New System.Drawing.Point(652, 336)
        Me.btnOdbij.Name = "btnOdbij"
        Me.btnOdbij.Size = New System.Drawing.Size(96, 32)
        Me.btnOdbij.TabIndex = 6
        Me.btnOdbij.Text = "Odbij sve"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(652, 416)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'NarudzbeDobavZbirnaDetalji
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOdbij)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.gcDetalji)
        Me.Controls.Add(Me.lueSkladiste)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.lblKolicine)
        Me.Controls.Add(Me.lblArtikal)
        Me.Name = "NarudzbeDobavZbirnaDetalji"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavZbirnaDetalji"
        CType(Me.lueSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKolicine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents gcDetalji As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalji As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdbij As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
