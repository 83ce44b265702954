<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureZbirnoPrintForm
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
        Me.lblNaslov = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaslov = New DevExpress.XtraEditors.TextEdit()
        Me.chkMemo = New DevExpress.XtraEditors.CheckEdit()
        Me.gcDokumenti = New DevExpress.XtraGrid.GridControl()
        Me.gvDokumenti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaslov
        '
        Me.lblNaslov.Location = New System.Drawing.Point(12, 15)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(90, 13)
        Me.lblNaslov.TabIndex = 0
        Me.lblNaslov.Text = "Naslov"
        '
        'txtNaslov
        '
        Me.txtNaslov.EnterMoveNextControl = True
        Me.txtNaslov.Location = New System.Drawing.Point(110, 12)
        Me.txtNaslov.Name = "txtNaslov"
        Me.txtNaslov.Size = New System.Drawing.Size(300, 20)
        Me.txtNaslov.TabIndex = 1
        '
        'chkMemo
        '
        Me.chkMemo.Location = New System.Drawing.Point(420, 13)
        Me.chkMemo.Name = "chkMemo"
        Me.chkMemo.Properties.Caption = "Memorandum"
        Me.chkMemo.Size = New System.Drawing.Size(200, 19)
        Me.chkMemo.TabIndex = 2
        '
        'gcDokumenti
        '
        Me.gcDokumenti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDokumenti.Location = New System.Drawing.Point(12, 40)
        Me.gcDokumenti.MainView = Me.gvDokumenti
        Me.gcDokumenti.Name = "gcDokumenti"
        Me.gcDokumenti.Size = New System.Drawing.Size(630, 408)
        Me.gcDokumenti.TabIndex = 3
        Me.gcDokumenti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDokumenti})
        '
        'gvDokumenti
        '
        Me.gvDokumenti.GridControl = Me.gcDokumenti
        Me.gvDokumenti.Name = "gvDokumenti"
        Me.gvDokumenti.OptionsBehavior.Editable = False
        Me.gvDokumenti.OptionsSelection.MultiSelect = True
        Me.gvDokumenti.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvDokumenti.OptionsView.ShowAutoFilterRow = True
        Me.gvDokumenti.OptionsView.ShowGroupPanel = False
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(652, 376)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 4
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(652, 416)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'FaktureZbirnoPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.gcDokumenti)
        Me.Controls.Add(Me.chkMemo)
        Me.Controls.Add(Me.txtNaslov)
        Me.Controls.Add(Me.lblNaslov)
        Me.Name = "FaktureZbirnoPrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureZbirnoPrintForm"
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNaslov As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaslov As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkMemo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcDokumenti As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDokumenti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
