<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TarifeForm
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
        Me.lblTrazi = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrazi = New DevExpress.XtraEditors.TextEdit()
        Me.GCLista = New DevExpress.XtraGrid.GridControl()
        Me.GVLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblUredi = New DevExpress.XtraEditors.LabelControl()
        Me.GCUredi = New DevExpress.XtraGrid.GridControl()
        Me.GVUredi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzaberi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCUredi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVUredi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTrazi
        '
        Me.lblTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTrazi.Location = New System.Drawing.Point(12, 15)
        Me.lblTrazi.Name = "lblTrazi"
        Me.lblTrazi.Size = New System.Drawing.Size(60, 13)
        Me.lblTrazi.TabIndex = 0
        Me.lblTrazi.Text = "Trazi"
        '
        'txtTrazi
        '
        Me.txtTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTrazi.Location = New System.Drawing.Point(80, 12)
        Me.txtTrazi.Name = "txtTrazi"
        Me.txtTrazi.Size = New System.Drawing.Size(200, 20)
        Me.txtTrazi.TabIndex = 1
        '
        'GCLista
        '
        Me.GCLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCLista.Location = New System.Drawing.Point(12, 40)
        Me.GCLista.MainView = Me.GVLista
        Me.GCLista.Name = "GCLista"
        Me.GCLista.Size = New System.Drawing.Size(616, 330)
        Me.GCLista.TabIndex = 2
        Me.GCLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVLista})
        '
        'GVLista
        '
        Me.GVLista.GridControl = Me.GCLista
        Me.GVLista.Name = "GVLista"
        Me.GVLista.OptionsBehavior.Editable = False
        Me.GVLista.OptionsView.ShowGroupPanel = False
        '
        'lblUredi
        '
        Me.lblUredi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUredi.Location = New System.Drawing.Point(12, 378)
        Me.lblUredi.Name = "lblUredi"
        Me.lblUredi.Size = New System.Drawing.Size(200, 13)
        Me.lblUredi.TabIndex = 3
        Me.lblUredi.Text = "Novi / izmjena"
        '
        'GCUredi
        '
        Me.GCUredi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCUredi.Location = New System.Drawing.Point(12, 396)
        Me.GCUredi.MainView = Me.GVUredi
        Me.GCUredi.Name = "GCUredi"
        Me.GCUredi.Size = New System.Drawing.Size(616, 70)
        Me.GCUredi.TabIndex = 4
        Me.GCUredi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVUredi})
        '
        'GVUredi
        '
        Me.GVUredi.GridControl = Me.GCUredi
        Me.GVUredi.Name = "GVUredi"
        Me.GVUredi.OptionsBehavior.Editable = False
        Me.GVUredi.OptionsView.ShowGroupPanel = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 478)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(80, 32)
        Me.btnNovi.TabIndex = 5
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(98, 478)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(80, 32)
        Me.btnIzmjeni.TabIndex = 6
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(184, 478)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(80, 32)
        Me.btnSnimi.TabIndex = 7
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(270, 478)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(80, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Brisi"
        '
        'btnIzaberi
        '
        Me.btnIzaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzaberi.Location = New System.Drawing.Point(462, 478)
        Me.btnIzaberi.Name = "btnIzaberi"
        Me.btnIzaberi.Size = New System.Drawing.Size(80, 32)
        Me.btnIzaberi.TabIndex = 9
        Me.btnIzaberi.Text = "Izaberi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(548, 478)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(80, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'TarifeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzaberi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCUredi)
        Me.Controls.Add(Me.lblUredi)
        Me.Controls.Add(Me.GCLista)
        Me.Controls.Add(Me.txtTrazi)
        Me.Controls.Add(Me.lblTrazi)
        Me.Name = "TarifeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarife"
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCUredi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVUredi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTrazi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrazi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblUredi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCUredi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVUredi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzaberi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
