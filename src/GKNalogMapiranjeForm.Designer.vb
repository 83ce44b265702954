<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKNalogMapiranjeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKNalogMapiranjeForm))
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.lblMapiranje = New DevExpress.XtraEditors.LabelControl()
        Me.LBExcel = New DevExpress.XtraEditors.ListBoxControl()
        Me.LBBaza = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnMapiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRazduzi = New DevExpress.XtraEditors.SimpleButton()
        Me.LBRezultat = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.cboAce = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBBaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBRezultat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrowse.Location = New System.Drawing.Point(543, 9)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 45
        Me.btnBrowse.Text = "..."
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(92, 10)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(371, 20)
        Me.txtDatoteka.TabIndex = 44
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(11, 13)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(75, 13)
        Me.lblOdabirDatoteke.TabIndex = 43
        Me.lblOdabirDatoteke.Text = "Excel datoteka:"
        '
        'lblMapiranje
        '
        Me.lblMapiranje.Location = New System.Drawing.Point(13, 273)
        Me.lblMapiranje.Name = "lblMapiranje"
        Me.lblMapiranje.Size = New System.Drawing.Size(48, 13)
        Me.lblMapiranje.TabIndex = 42
        Me.lblMapiranje.Text = "Mapirano:"
        '
        'LBExcel
        '
        Me.LBExcel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBExcel.Location = New System.Drawing.Point(296, 55)
        Me.LBExcel.Name = "LBExcel"
        Me.LBExcel.Size = New System.Drawing.Size(278, 189)
        Me.LBExcel.TabIndex = 41
        '
        'LBBaza
        '
        Me.LBBaza.Location = New System.Drawing.Point(13, 55)
        Me.LBBaza.Name = "LBBaza"
        Me.LBBaza.Size = New System.Drawing.Size(277, 189)
        Me.LBBaza.TabIndex = 40
        '
        'btnMapiraj
        '
        Me.btnMapiraj.Image = CType(resources.GetObject("btnMapiraj.Image"), System.Drawing.Image)
        Me.btnMapiraj.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnMapiraj.Location = New System.Drawing.Point(296, 250)
        Me.btnMapiraj.Name = "btnMapiraj"
        Me.btnMapiraj.Size = New System.Drawing.Size(36, 36)
        Me.btnMapiraj.TabIndex = 39
        '
        'btnRazduzi
        '
        Me.btnRazduzi.Image = CType(resources.GetObject("btnRazduzi.Image"), System.Drawing.Image)
        Me.btnRazduzi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnRazduzi.Location = New System.Drawing.Point(254, 250)
        Me.btnRazduzi.Name = "btnRazduzi"
        Me.btnRazduzi.Size = New System.Drawing.Size(36, 36)
        Me.btnRazduzi.TabIndex = 38
        '
        'LBRezultat
        '
        Me.LBRezultat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBRezultat.Location = New System.Drawing.Point(13, 292)
        Me.LBRezultat.Name = "LBRezultat"
        Me.LBRezultat.Size = New System.Drawing.Size(561, 183)
        Me.LBRezultat.TabIndex = 37
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(296, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl2.TabIndex = 36
        Me.LabelControl2.Text = "Excel"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl1.TabIndex = 35
        Me.LabelControl1.Text = "Baza"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Enabled = False
        Me.btnSnimi.Location = New System.Drawing.Point(462, 481)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimi.TabIndex = 33
        Me.btnSnimi.Text = "snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(13, 481)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 32)
        Me.btnIzlaz.TabIndex = 34
        Me.btnIzlaz.Text = "izlaz"
        '
        'OpenFD
        '
        Me.OpenFD.Title = "Import..."
        '
        'cboAce
        '
        Me.cboAce.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAce.EnterMoveNextControl = True
        Me.cboAce.Location = New System.Drawing.Point(468, 10)
        Me.cboAce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboAce.Name = "cboAce"
        Me.cboAce.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAce.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboAce.Properties.NullText = ""
        Me.cboAce.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAce.Properties.ShowFooter = False
        Me.cboAce.Properties.ShowHeader = False
        Me.cboAce.Size = New System.Drawing.Size(70, 20)
        Me.cboAce.TabIndex = 46
        '
        'GKNalogMapiranjeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 523)
        Me.Controls.Add(Me.cboAce)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblOdabirDatoteke)
        Me.Controls.Add(Me.lblMapiranje)
        Me.Controls.Add(Me.LBExcel)
        Me.Controls.Add(Me.LBBaza)
        Me.Controls.Add(Me.btnMapiraj)
        Me.Controls.Add(Me.btnRazduzi)
        Me.Controls.Add(Me.LBRezultat)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKNalogMapiranjeForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKNalogMapiranjeForm"
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBBaza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBRezultat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMapiranje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LBExcel As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LBBaza As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnMapiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRazduzi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LBRezultat As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboAce As DevExpress.XtraEditors.LookUpEdit
End Class
