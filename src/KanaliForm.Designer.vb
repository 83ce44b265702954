<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KanaliForm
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
        Me.GCKanali = New DevExpress.XtraGrid.GridControl()
        Me.GVKanali = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtNoviKanal = New DevExpress.XtraEditors.TextEdit()
        Me.btnDodaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCKanali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVKanali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoviKanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCKanali
        '
        Me.GCKanali.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GCKanali.Location = New System.Drawing.Point(12, 12)
        Me.GCKanali.MainView = Me.GVKanali
        Me.GCKanali.Name = "GCKanali"
        Me.GCKanali.Size = New System.Drawing.Size(260, 430)
        Me.GCKanali.TabIndex = 0
        Me.GCKanali.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVKanali})
        '
        'GVKanali
        '
        Me.GVKanali.GridControl = Me.GCKanali
        Me.GVKanali.Name = "GVKanali"
        Me.GVKanali.OptionsBehavior.Editable = False
        Me.GVKanali.OptionsView.ShowGroupPanel = False
        '
        'txtNoviKanal
        '
        Me.txtNoviKanal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNoviKanal.Location = New System.Drawing.Point(12, 452)
        Me.txtNoviKanal.Name = "txtNoviKanal"
        Me.txtNoviKanal.Size = New System.Drawing.Size(170, 20)
        Me.txtNoviKanal.TabIndex = 1
        '
        'btnDodaj
        '
        Me.btnDodaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDodaj.Location = New System.Drawing.Point(188, 450)
        Me.btnDodaj.Name = "btnDodaj"
        Me.btnDodaj.Size = New System.Drawing.Size(84, 23)
        Me.btnDodaj.TabIndex = 2
        Me.btnDodaj.Text = "Dodaj kanal"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(280, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(608, 460)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(280, 486)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 4
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'KanaliForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnDodaj)
        Me.Controls.Add(Me.txtNoviKanal)
        Me.Controls.Add(Me.GCKanali)
        Me.Name = "KanaliForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kanali prodaje"
        CType(Me.GVKanali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKanali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoviKanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCKanali As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVKanali As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtNoviKanal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnDodaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
