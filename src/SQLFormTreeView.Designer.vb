<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLFormTreeView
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
        Me.lblProcedura = New DevExpress.XtraEditors.LabelControl()
        Me.cboProcedura = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lbl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt1 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt3 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt5 = New DevExpress.XtraEditors.TextEdit()
        Me.lbl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt6 = New DevExpress.XtraEditors.TextEdit()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProcedura
        '
        Me.lblProcedura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblProcedura.Location = New System.Drawing.Point(12, 15)
        Me.lblProcedura.Name = "lblProcedura"
        Me.lblProcedura.Size = New System.Drawing.Size(60, 13)
        Me.lblProcedura.TabIndex = 0
        Me.lblProcedura.Text = "Procedura"
        '
        'cboProcedura
        '
        Me.cboProcedura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboProcedura.Location = New System.Drawing.Point(76, 12)
        Me.cboProcedura.Name = "cboProcedura"
        Me.cboProcedura.Size = New System.Drawing.Size(400, 20)
        Me.cboProcedura.TabIndex = 1
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(803, 10)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 2
        Me.btnPrikazi.Text = "Prikaži"
        '
        'lbl1
        '
        Me.lbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl1.Location = New System.Drawing.Point(12, 43)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(100, 13)
        Me.lbl1.TabIndex = 3
        Me.lbl1.Text = ""
        Me.lbl1.Visible = False
        '
        'txt1
        '
        Me.txt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt1.Location = New System.Drawing.Point(116, 40)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(170, 20)
        Me.txt1.TabIndex = 4
        Me.txt1.Visible = False
        '
        'lbl2
        '
        Me.lbl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl2.Location = New System.Drawing.Point(302, 43)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(100, 13)
        Me.lbl2.TabIndex = 5
        Me.lbl2.Text = ""
        Me.lbl2.Visible = False
        '
        'txt2
        '
        Me.txt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt2.Location = New System.Drawing.Point(406, 40)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(170, 20)
        Me.txt2.TabIndex = 6
        Me.txt2.Visible = False
        '
        'lbl3
        '
        Me.lbl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl3.Location = New System.Drawing.Point(592, 43)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(100, 13)
        Me.lbl3.TabIndex = 7
        Me.lbl3.Text = ""
        Me.lbl3.Visible = False
        '
        'txt3
        '
        Me.txt3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt3.Location = New System.Drawing.Point(696, 40)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(170, 20)
        Me.txt3.TabIndex = 8
        Me.txt3.Visible = False
        '
        'lbl4
        '
        Me.lbl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl4.Location = New System.Drawing.Point(12, 69)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(100, 13)
        Me.lbl4.TabIndex = 9
        Me.lbl4.Text = ""
        Me.lbl4.Visible = False
        '
        'txt4
        '
        Me.txt4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt4.Location = New System.Drawing.Point(116, 66)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(170, 20)
        Me.txt4.TabIndex = 10
        Me.txt4.Visible = False
        '
        'lbl5
        '
        Me.lbl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl5.Location = New System.Drawing.Point(302, 69)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(100, 13)
        Me.lbl5.TabIndex = 11
        Me.lbl5.Text = ""
        Me.lbl5.Visible = False
        '
        'txt5
        '
        Me.txt5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt5.Location = New System.Drawing.Point(406, 66)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(170, 20)
        Me.txt5.TabIndex = 12
        Me.txt5.Visible = False
        '
        'lbl6
        '
        Me.lbl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl6.Location = New System.Drawing.Point(592, 69)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(100, 13)
        Me.lbl6.TabIndex = 13
        Me.lbl6.Text = ""
        Me.lbl6.Visible = False
        '
        'txt6
        '
        Me.txt6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt6.Location = New System.Drawing.Point(696, 66)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(170, 20)
        Me.txt6.TabIndex = 14
        Me.txt6.Visible = False
        '
        'TLV
        '
        Me.TLV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLV.Location = New System.Drawing.Point(12, 96)
        Me.TLV.Name = "TLV"
        Me.TLV.Size = New System.Drawing.Size(876, 420)
        Me.TLV.TabIndex = 15
        Me.TLV.OptionsBehavior.Editable = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 526)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 16
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SQLFormTreeView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.cboProcedura)
        Me.Controls.Add(Me.lblProcedura)
        Me.Name = "SQLFormTreeView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SQL export - stablo"
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblProcedura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProcedura As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
