<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarKod128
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
        Me.lblTekst = New DevExpress.XtraEditors.LabelControl()
        Me.txtTekst = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblKopija = New DevExpress.XtraEditors.LabelControl()
        Me.spnKopija = New DevExpress.XtraEditors.SpinEdit()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnKopija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTekst
        '
        Me.lblTekst.Location = New System.Drawing.Point(12, 15)
        Me.lblTekst.Name = "lblTekst"
        Me.lblTekst.Size = New System.Drawing.Size(90, 13)
        Me.lblTekst.TabIndex = 0
        Me.lblTekst.Text = "Bar kod"
        '
        'txtTekst
        '
        Me.txtTekst.EnterMoveNextControl = True
        Me.txtTekst.Location = New System.Drawing.Point(110, 12)
        Me.txtTekst.Name = "txtTekst"
        Me.txtTekst.Size = New System.Drawing.Size(290, 20)
        Me.txtTekst.TabIndex = 1
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(12, 41)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(90, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "Naziv"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(110, 38)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(290, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblKopija
        '
        Me.lblKopija.Location = New System.Drawing.Point(12, 67)
        Me.lblKopija.Name = "lblKopija"
        Me.lblKopija.Size = New System.Drawing.Size(90, 13)
        Me.lblKopija.TabIndex = 4
        Me.lblKopija.Text = "Kopija"
        '
        'spnKopija
        '
        Me.spnKopija.EnterMoveNextControl = True
        Me.spnKopija.Location = New System.Drawing.Point(110, 64)
        Me.spnKopija.Name = "spnKopija"
        Me.spnKopija.Size = New System.Drawing.Size(80, 20)
        Me.spnKopija.TabIndex = 5
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(200, 126)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(304, 126)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'BarKod128
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 170)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.spnKopija)
        Me.Controls.Add(Me.lblKopija)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.txtTekst)
        Me.Controls.Add(Me.lblTekst)
        Me.Name = "BarKod128"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BarKod128"
        CType(Me.txtTekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnKopija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTekst As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTekst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKopija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnKopija As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
