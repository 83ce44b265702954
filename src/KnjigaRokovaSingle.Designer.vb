<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnjigaRokovaSingle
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
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolicine = New DevExpress.XtraEditors.LabelControl()
        Me.lblRok = New DevExpress.XtraEditors.LabelControl()
        Me.dtRok = New DevExpress.XtraEditors.DateEdit()
        Me.gcRokovi = New DevExpress.XtraGrid.GridControl()
        Me.gvRokovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRokovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRokovi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(12, 12)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(570, 13)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = ""
        '
        'lblKolicine
        '
        Me.lblKolicine.Location = New System.Drawing.Point(12, 32)
        Me.lblKolicine.Name = "lblKolicine"
        Me.lblKolicine.Size = New System.Drawing.Size(570, 13)
        Me.lblKolicine.TabIndex = 1
        Me.lblKolicine.Text = ""
        '
        'lblRok
        '
        Me.lblRok.Location = New System.Drawing.Point(12, 57)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(90, 13)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok"
        '
        'dtRok
        '
        Me.dtRok.EditValue = Nothing
        Me.dtRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRok.EnterMoveNextControl = True
        Me.dtRok.Location = New System.Drawing.Point(110, 54)
        Me.dtRok.Name = "dtRok"
        Me.dtRok.Size = New System.Drawing.Size(120, 20)
        Me.dtRok.TabIndex = 3
        '
        'gcRokovi
        '
        Me.gcRokovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcRokovi.Location = New System.Drawing.Point(12, 84)
        Me.gcRokovi.MainView = Me.gvRokovi
        Me.gcRokovi.Name = "gcRokovi"
        Me.gcRokovi.Size = New System.Drawing.Size(470, 304)
        Me.gcRokovi.TabIndex = 4
        Me.gcRokovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRokovi})
        '
        'gvRokovi
        '
        Me.gvRokovi.GridControl = Me.gcRokovi
        Me.gvRokovi.Name = "gvRokovi"
        Me.gvRokovi.OptionsBehavior.Editable = False
        Me.gvRokovi.OptionsView.ShowAutoFilterRow = True
        Me.gvRokovi.OptionsView.ShowGroupPanel = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(492, 316)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 5
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(492, 356)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'KnjigaRokovaSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.gcRokovi)
        Me.Controls.Add(Me.dtRok)
        Me.Controls.Add(Me.lblRok)
        Me.Controls.Add(Me.lblKolicine)
        Me.Controls.Add(Me.lblTip)
        Me.Name = "KnjigaRokovaSingle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KnjigaRokovaSingle"
        CType(Me.dtRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRokovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRokovi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKolicine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtRok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcRokovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRokovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
