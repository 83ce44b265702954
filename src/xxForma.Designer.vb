<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xxForma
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xxForma))
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnMalImport = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.btnMALPripremaFajla = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBFStorna = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFibulaService = New DevExpress.XtraEditors.SimpleButton()
        DirectCast(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.txtBFStorna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1)
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(849, 411)
        Me.GCC.TabIndex = 3
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        '
        'btnMalImport
        '
        Me.btnMalImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMalImport.Location = New System.Drawing.Point(845, 521)
        Me.btnMalImport.Name = "btnMalImport"
        Me.btnMalImport.Size = New System.Drawing.Size(126, 41)
        Me.btnMalImport.TabIndex = 4
        Me.btnMalImport.Text = "ucitaj Union F fajl"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'btnMALPripremaFajla
        '
        Me.btnMALPripremaFajla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMALPripremaFajla.Location = New System.Drawing.Point(721, 521)
        Me.btnMALPripremaFajla.Name = "btnMALPripremaFajla"
        Me.btnMALPripremaFajla.Size = New System.Drawing.Size(93, 41)
        Me.btnMALPripremaFajla.TabIndex = 5
        Me.btnMALPripremaFajla.Text = "Vrti tablice"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(82, 499)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Label1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(622, 521)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(93, 41)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "xml fajl"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(499, 521)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(93, 41)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "FOR petlja"
        '
        'txtBFStorna
        '
        Me.txtBFStorna.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBFStorna.EnterMoveNextControl = True
        Me.txtBFStorna.Location = New System.Drawing.Point(86, 450)
        Me.txtBFStorna.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtBFStorna.Name = "txtBFStorna"
        Me.txtBFStorna.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBFStorna.Properties.Appearance.Options.UseFont = True
        Me.txtBFStorna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtBFStorna.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBFStorna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBFStorna.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBFStorna.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBFStorna.Properties.MaxLength = 10
        Me.txtBFStorna.Size = New System.Drawing.Size(100, 20)
        Me.txtBFStorna.TabIndex = 41
        Me.txtBFStorna.Tag = ""
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(86, 476)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.TextEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit1.Properties.MaxLength = 10
        Me.TextEdit1.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit1.TabIndex = 42
        Me.TextEdit1.Tag = ""
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Location = New System.Drawing.Point(342, 521)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(141, 41)
        Me.SimpleButton3.TabIndex = 43
        Me.SimpleButton3.Text = "Snimi jedan Template"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Location = New System.Drawing.Point(195, 521)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(141, 41)
        Me.SimpleButton4.TabIndex = 44
        Me.SimpleButton4.Text = "Spisak Templatea"
        '
        'BtnFibulaService
        '
        Me.BtnFibulaService.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFibulaService.Location = New System.Drawing.Point(845, 466)
        Me.BtnFibulaService.Name = "BtnFibulaService"
        Me.BtnFibulaService.Size = New System.Drawing.Size(126, 41)
        Me.BtnFibulaService.TabIndex = 45
        Me.BtnFibulaService.Text = "Fibula Web Service"
        '
        'xxForma
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 574)
        Me.Controls.Add(Me.BtnFibulaService)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.txtBFStorna)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnMALPripremaFajla)
        Me.Controls.Add(Me.btnMalImport)
        Me.Controls.Add(Me.GCC)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xxForma"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "xxForma"
        DirectCast(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtBFStorna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnMalImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnMALPripremaFajla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBFStorna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnFibulaService As DevExpress.XtraEditors.SimpleButton
End Class
