Partial Class Obrazac1450Form
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Obrazac1450Form))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.t14B = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.t14A = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.t13F2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13E2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13D2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13C2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13B2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13A2 = New DevExpress.XtraEditors.TextEdit()
        Me.t13F1 = New DevExpress.XtraEditors.TextEdit()
        Me.t13E1 = New DevExpress.XtraEditors.TextEdit()
        Me.t13D1 = New DevExpress.XtraEditors.TextEdit()
        Me.t13C1 = New DevExpress.XtraEditors.TextEdit()
        Me.t13B1 = New DevExpress.XtraEditors.TextEdit()
        Me.t13A1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.t12G = New DevExpress.XtraEditors.TextEdit()
        Me.t12F = New DevExpress.XtraEditors.TextEdit()
        Me.t12E = New DevExpress.XtraEditors.TextEdit()
        Me.t12D = New DevExpress.XtraEditors.TextEdit()
        Me.t12C = New DevExpress.XtraEditors.TextEdit()
        Me.t12B = New DevExpress.XtraEditors.TextEdit()
        Me.t12A = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.t11BR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.t10B = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.t10A = New DevExpress.XtraEditors.TextEdit()
        Me.t09D = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.t09C = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.t09B = New DevExpress.XtraEditors.TextEdit()
        Me.t09A = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.t08B = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.t08A = New DevExpress.XtraEditors.TextEdit()
        Me.t07C = New DevExpress.XtraEditors.TextEdit()
        Me.t07B = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.t07A = New DevExpress.XtraEditors.TextEdit()
        Me.t06B = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.t06A = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.t05C = New DevExpress.XtraEditors.TextEdit()
        Me.t05B = New DevExpress.XtraEditors.TextEdit()
        Me.t05A = New DevExpress.XtraEditors.TextEdit()
        Me.lbl04BR = New DevExpress.XtraEditors.LabelControl()
        Me.t04BR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.t01BR = New DevExpress.XtraEditors.TextEdit()
        Me.t01REF = New DevExpress.XtraEditors.TextEdit()
        Me.t01TEL = New DevExpress.XtraEditors.TextEdit()
        Me.t02BRA = New DevExpress.XtraEditors.TextEdit()
        Me.t02BRB = New DevExpress.XtraEditors.TextEdit()
        Me.t03BR = New DevExpress.XtraEditors.TextEdit()
        Me.t02C = New DevExpress.XtraEditors.TextEdit()
        Me.t02B = New DevExpress.XtraEditors.TextEdit()
        Me.t02A = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipKonta = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaziv2 = New DevExpress.XtraEditors.LabelControl()
        Me.t01B = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.t01A = New DevExpress.XtraEditors.TextEdit()
        Me.lblNalogodavac = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col04BR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col01A = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col02A = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col05C = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col05B = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col06A = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t14B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t14A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13F2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13E2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13D2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13C2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13B2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13A2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13F1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13E1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13D1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13C1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13B1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t13A1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12G.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12E.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12D.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t11BR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t10B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t10A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t09D.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t09C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t09B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t09A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t08B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t08A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t07C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t07B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t07A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t06B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t06A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t05C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t05B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t05A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t04BR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t01BR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t01REF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t01TEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t02BRA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t02BRB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t03BR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t02C.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t02B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t02A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t01B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t01A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(819, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(883, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kontn" &
    "i plan kliknite na Print."
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(777, 471)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(777, 431)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(777, 393)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(777, 355)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(777, 317)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(473, 195)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(753, 491)
        Me.xTC.TabIndex = 11
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.SeparatorControl4)
        Me.xTP1.Controls.Add(Me.SeparatorControl3)
        Me.xTP1.Controls.Add(Me.SeparatorControl2)
        Me.xTP1.Controls.Add(Me.SeparatorControl1)
        Me.xTP1.Controls.Add(Me.t14B)
        Me.xTP1.Controls.Add(Me.LabelControl28)
        Me.xTP1.Controls.Add(Me.t14A)
        Me.xTP1.Controls.Add(Me.LabelControl27)
        Me.xTP1.Controls.Add(Me.t13F2)
        Me.xTP1.Controls.Add(Me.t13E2)
        Me.xTP1.Controls.Add(Me.t13D2)
        Me.xTP1.Controls.Add(Me.t13C2)
        Me.xTP1.Controls.Add(Me.t13B2)
        Me.xTP1.Controls.Add(Me.t13A2)
        Me.xTP1.Controls.Add(Me.t13F1)
        Me.xTP1.Controls.Add(Me.t13E1)
        Me.xTP1.Controls.Add(Me.t13D1)
        Me.xTP1.Controls.Add(Me.t13C1)
        Me.xTP1.Controls.Add(Me.t13B1)
        Me.xTP1.Controls.Add(Me.t13A1)
        Me.xTP1.Controls.Add(Me.LabelControl26)
        Me.xTP1.Controls.Add(Me.LabelControl25)
        Me.xTP1.Controls.Add(Me.LabelControl24)
        Me.xTP1.Controls.Add(Me.LabelControl23)
        Me.xTP1.Controls.Add(Me.LabelControl22)
        Me.xTP1.Controls.Add(Me.LabelControl21)
        Me.xTP1.Controls.Add(Me.LabelControl20)
        Me.xTP1.Controls.Add(Me.LabelControl19)
        Me.xTP1.Controls.Add(Me.LabelControl18)
        Me.xTP1.Controls.Add(Me.LabelControl17)
        Me.xTP1.Controls.Add(Me.LabelControl16)
        Me.xTP1.Controls.Add(Me.t12G)
        Me.xTP1.Controls.Add(Me.t12F)
        Me.xTP1.Controls.Add(Me.t12E)
        Me.xTP1.Controls.Add(Me.t12D)
        Me.xTP1.Controls.Add(Me.t12C)
        Me.xTP1.Controls.Add(Me.t12B)
        Me.xTP1.Controls.Add(Me.t12A)
        Me.xTP1.Controls.Add(Me.LabelControl15)
        Me.xTP1.Controls.Add(Me.t11BR)
        Me.xTP1.Controls.Add(Me.LabelControl14)
        Me.xTP1.Controls.Add(Me.t10B)
        Me.xTP1.Controls.Add(Me.LabelControl13)
        Me.xTP1.Controls.Add(Me.t10A)
        Me.xTP1.Controls.Add(Me.t09D)
        Me.xTP1.Controls.Add(Me.LabelControl12)
        Me.xTP1.Controls.Add(Me.t09C)
        Me.xTP1.Controls.Add(Me.LabelControl11)
        Me.xTP1.Controls.Add(Me.t09B)
        Me.xTP1.Controls.Add(Me.t09A)
        Me.xTP1.Controls.Add(Me.LabelControl10)
        Me.xTP1.Controls.Add(Me.t08B)
        Me.xTP1.Controls.Add(Me.LabelControl9)
        Me.xTP1.Controls.Add(Me.t08A)
        Me.xTP1.Controls.Add(Me.t07C)
        Me.xTP1.Controls.Add(Me.t07B)
        Me.xTP1.Controls.Add(Me.LabelControl8)
        Me.xTP1.Controls.Add(Me.t07A)
        Me.xTP1.Controls.Add(Me.t06B)
        Me.xTP1.Controls.Add(Me.LabelControl7)
        Me.xTP1.Controls.Add(Me.t06A)
        Me.xTP1.Controls.Add(Me.LabelControl6)
        Me.xTP1.Controls.Add(Me.LabelControl5)
        Me.xTP1.Controls.Add(Me.LabelControl4)
        Me.xTP1.Controls.Add(Me.LabelControl3)
        Me.xTP1.Controls.Add(Me.t05C)
        Me.xTP1.Controls.Add(Me.t05B)
        Me.xTP1.Controls.Add(Me.t05A)
        Me.xTP1.Controls.Add(Me.lbl04BR)
        Me.xTP1.Controls.Add(Me.t04BR)
        Me.xTP1.Controls.Add(Me.LabelControl1)
        Me.xTP1.Controls.Add(Me.t01BR)
        Me.xTP1.Controls.Add(Me.t01REF)
        Me.xTP1.Controls.Add(Me.t01TEL)
        Me.xTP1.Controls.Add(Me.t02BRA)
        Me.xTP1.Controls.Add(Me.t02BRB)
        Me.xTP1.Controls.Add(Me.t03BR)
        Me.xTP1.Controls.Add(Me.t02C)
        Me.xTP1.Controls.Add(Me.t02B)
        Me.xTP1.Controls.Add(Me.t02A)
        Me.xTP1.Controls.Add(Me.lblTipKonta)
        Me.xTP1.Controls.Add(Me.lblNaziv2)
        Me.xTP1.Controls.Add(Me.t01B)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Controls.Add(Me.t01A)
        Me.xTP1.Controls.Add(Me.lblNalogodavac)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(751, 466)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl4.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl4.Location = New System.Drawing.Point(4, 370)
        Me.SeparatorControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(738, 1)
        Me.SeparatorControl4.TabIndex = 85
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl3.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl3.Location = New System.Drawing.Point(4, 308)
        Me.SeparatorControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(738, 1)
        Me.SeparatorControl3.TabIndex = 84
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl2.Location = New System.Drawing.Point(4, 260)
        Me.SeparatorControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(738, 1)
        Me.SeparatorControl2.TabIndex = 83
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl1.Location = New System.Drawing.Point(4, 102)
        Me.SeparatorControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(738, 1)
        Me.SeparatorControl1.TabIndex = 82
        '
        't14B
        '
        Me.t14B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t14B.EditValue = ""
        Me.t14B.EnterMoveNextControl = True
        Me.t14B.Location = New System.Drawing.Point(554, 411)
        Me.t14B.Name = "t14B"
        Me.t14B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t14B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t14B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t14B.Size = New System.Drawing.Size(183, 18)
        Me.t14B.TabIndex = 81
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Location = New System.Drawing.Point(585, 392)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl28.TabIndex = 80
        Me.LabelControl28.Text = "Mjesto i datum"
        '
        't14A
        '
        Me.t14A.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t14A.Location = New System.Drawing.Point(74, 376)
        Me.t14A.Name = "t14A"
        Me.t14A.Size = New System.Drawing.Size(464, 86)
        Me.t14A.TabIndex = 79
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(3, 378)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl27.TabIndex = 78
        Me.LabelControl27.Text = "PRIMJEDBA"
        '
        't13F2
        '
        Me.t13F2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13F2.EditValue = ""
        Me.t13F2.EnterMoveNextControl = True
        Me.t13F2.Location = New System.Drawing.Point(606, 350)
        Me.t13F2.Name = "t13F2"
        Me.t13F2.Properties.Appearance.Options.UseTextOptions = True
        Me.t13F2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.t13F2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13F2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13F2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13F2.Size = New System.Drawing.Size(139, 18)
        Me.t13F2.TabIndex = 77
        '
        't13E2
        '
        Me.t13E2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13E2.EditValue = ""
        Me.t13E2.EnterMoveNextControl = True
        Me.t13E2.Location = New System.Drawing.Point(537, 350)
        Me.t13E2.Name = "t13E2"
        Me.t13E2.Properties.Appearance.Options.UseTextOptions = True
        Me.t13E2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t13E2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13E2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13E2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13E2.Size = New System.Drawing.Size(63, 18)
        Me.t13E2.TabIndex = 76
        '
        't13D2
        '
        Me.t13D2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13D2.EditValue = ""
        Me.t13D2.EnterMoveNextControl = True
        Me.t13D2.Location = New System.Drawing.Point(468, 350)
        Me.t13D2.Name = "t13D2"
        Me.t13D2.Properties.Appearance.Options.UseTextOptions = True
        Me.t13D2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t13D2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13D2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13D2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13D2.Size = New System.Drawing.Size(63, 18)
        Me.t13D2.TabIndex = 75
        '
        't13C2
        '
        Me.t13C2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13C2.EditValue = ""
        Me.t13C2.EnterMoveNextControl = True
        Me.t13C2.Location = New System.Drawing.Point(361, 350)
        Me.t13C2.Name = "t13C2"
        Me.t13C2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13C2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13C2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13C2.Size = New System.Drawing.Size(101, 18)
        Me.t13C2.TabIndex = 74
        '
        't13B2
        '
        Me.t13B2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13B2.EditValue = ""
        Me.t13B2.EnterMoveNextControl = True
        Me.t13B2.Location = New System.Drawing.Point(74, 350)
        Me.t13B2.Name = "t13B2"
        Me.t13B2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13B2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13B2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13B2.Size = New System.Drawing.Size(281, 18)
        Me.t13B2.TabIndex = 73
        '
        't13A2
        '
        Me.t13A2.EditValue = ""
        Me.t13A2.EnterMoveNextControl = True
        Me.t13A2.Location = New System.Drawing.Point(3, 350)
        Me.t13A2.Name = "t13A2"
        Me.t13A2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13A2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13A2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13A2.Size = New System.Drawing.Size(65, 18)
        Me.t13A2.TabIndex = 72
        '
        't13F1
        '
        Me.t13F1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13F1.EditValue = ""
        Me.t13F1.EnterMoveNextControl = True
        Me.t13F1.Location = New System.Drawing.Point(606, 332)
        Me.t13F1.Name = "t13F1"
        Me.t13F1.Properties.Appearance.Options.UseTextOptions = True
        Me.t13F1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.t13F1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13F1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13F1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13F1.Size = New System.Drawing.Size(139, 18)
        Me.t13F1.TabIndex = 71
        '
        't13E1
        '
        Me.t13E1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13E1.EditValue = ""
        Me.t13E1.EnterMoveNextControl = True
        Me.t13E1.Location = New System.Drawing.Point(537, 332)
        Me.t13E1.Name = "t13E1"
        Me.t13E1.Properties.Appearance.Options.UseTextOptions = True
        Me.t13E1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t13E1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13E1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13E1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13E1.Size = New System.Drawing.Size(63, 18)
        Me.t13E1.TabIndex = 70
        '
        't13D1
        '
        Me.t13D1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13D1.EditValue = ""
        Me.t13D1.EnterMoveNextControl = True
        Me.t13D1.Location = New System.Drawing.Point(468, 332)
        Me.t13D1.Name = "t13D1"
        Me.t13D1.Properties.Appearance.Options.UseTextOptions = True
        Me.t13D1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t13D1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13D1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13D1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13D1.Size = New System.Drawing.Size(63, 18)
        Me.t13D1.TabIndex = 69
        '
        't13C1
        '
        Me.t13C1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13C1.EditValue = ""
        Me.t13C1.EnterMoveNextControl = True
        Me.t13C1.Location = New System.Drawing.Point(361, 332)
        Me.t13C1.Name = "t13C1"
        Me.t13C1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13C1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13C1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13C1.Size = New System.Drawing.Size(101, 18)
        Me.t13C1.TabIndex = 68
        '
        't13B1
        '
        Me.t13B1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13B1.EditValue = ""
        Me.t13B1.EnterMoveNextControl = True
        Me.t13B1.Location = New System.Drawing.Point(74, 332)
        Me.t13B1.Name = "t13B1"
        Me.t13B1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13B1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13B1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13B1.Size = New System.Drawing.Size(281, 18)
        Me.t13B1.TabIndex = 67
        '
        't13A1
        '
        Me.t13A1.EditValue = ""
        Me.t13A1.EnterMoveNextControl = True
        Me.t13A1.Location = New System.Drawing.Point(3, 332)
        Me.t13A1.Name = "t13A1"
        Me.t13A1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t13A1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t13A1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t13A1.Size = New System.Drawing.Size(65, 18)
        Me.t13A1.TabIndex = 66
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Location = New System.Drawing.Point(650, 313)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl26.TabIndex = 65
        Me.LabelControl26.Text = "Iznos u valuti"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Location = New System.Drawing.Point(537, 313)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl25.TabIndex = 64
        Me.LabelControl25.Text = "Izvor sred."
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Location = New System.Drawing.Point(475, 313)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl24.TabIndex = 63
        Me.LabelControl24.Text = "Režim"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Location = New System.Drawing.Point(378, 313)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl23.TabIndex = 62
        Me.LabelControl23.Text = "Matični broj"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(138, 313)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl22.TabIndex = 61
        Me.LabelControl22.Text = "Korisnik robe-usluga"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(3, 313)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl21.TabIndex = 60
        Me.LabelControl21.Text = "Redni br. naimen."
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Location = New System.Drawing.Point(705, 268)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl20.TabIndex = 59
        Me.LabelControl20.Text = "OLP"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Location = New System.Drawing.Point(635, 268)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl19.TabIndex = 58
        Me.LabelControl19.Text = "V.K."
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Location = New System.Drawing.Point(567, 268)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl18.TabIndex = 57
        Me.LabelControl18.Text = "Od"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Location = New System.Drawing.Point(476, 268)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl17.TabIndex = 56
        Me.LabelControl17.Text = "Broj kred. pr."
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Location = New System.Drawing.Point(418, 268)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl16.TabIndex = 55
        Me.LabelControl16.Text = "Rok uvoza"
        '
        't12G
        '
        Me.t12G.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12G.EditValue = ""
        Me.t12G.EnterMoveNextControl = True
        Me.t12G.Location = New System.Drawing.Point(682, 287)
        Me.t12G.Name = "t12G"
        Me.t12G.Properties.Appearance.Options.UseTextOptions = True
        Me.t12G.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12G.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12G.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12G.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12G.Size = New System.Drawing.Size(63, 18)
        Me.t12G.TabIndex = 54
        '
        't12F
        '
        Me.t12F.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12F.EditValue = ""
        Me.t12F.EnterMoveNextControl = True
        Me.t12F.Location = New System.Drawing.Point(613, 287)
        Me.t12F.Name = "t12F"
        Me.t12F.Properties.Appearance.Options.UseTextOptions = True
        Me.t12F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12F.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12F.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12F.Size = New System.Drawing.Size(63, 18)
        Me.t12F.TabIndex = 53
        '
        't12E
        '
        Me.t12E.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12E.EditValue = ""
        Me.t12E.EnterMoveNextControl = True
        Me.t12E.Location = New System.Drawing.Point(544, 287)
        Me.t12E.Name = "t12E"
        Me.t12E.Properties.Appearance.Options.UseTextOptions = True
        Me.t12E.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12E.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12E.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12E.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12E.Size = New System.Drawing.Size(63, 18)
        Me.t12E.TabIndex = 52
        '
        't12D
        '
        Me.t12D.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12D.EditValue = ""
        Me.t12D.EnterMoveNextControl = True
        Me.t12D.Location = New System.Drawing.Point(475, 287)
        Me.t12D.Name = "t12D"
        Me.t12D.Properties.Appearance.Options.UseTextOptions = True
        Me.t12D.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12D.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12D.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12D.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12D.Size = New System.Drawing.Size(63, 18)
        Me.t12D.TabIndex = 51
        '
        't12C
        '
        Me.t12C.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12C.EditValue = ""
        Me.t12C.EnterMoveNextControl = True
        Me.t12C.Location = New System.Drawing.Point(406, 287)
        Me.t12C.Name = "t12C"
        Me.t12C.Properties.Appearance.Options.UseTextOptions = True
        Me.t12C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12C.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12C.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12C.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12C.Size = New System.Drawing.Size(63, 18)
        Me.t12C.TabIndex = 50
        '
        't12B
        '
        Me.t12B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12B.EditValue = ""
        Me.t12B.EnterMoveNextControl = True
        Me.t12B.Location = New System.Drawing.Point(337, 287)
        Me.t12B.Name = "t12B"
        Me.t12B.Properties.Appearance.Options.UseTextOptions = True
        Me.t12B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t12B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12B.Size = New System.Drawing.Size(63, 18)
        Me.t12B.TabIndex = 49
        '
        't12A
        '
        Me.t12A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12A.EditValue = ""
        Me.t12A.EnterMoveNextControl = True
        Me.t12A.Location = New System.Drawing.Point(3, 287)
        Me.t12A.Name = "t12A"
        Me.t12A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t12A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t12A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t12A.Size = New System.Drawing.Size(328, 18)
        Me.t12A.TabIndex = 48
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(3, 268)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(179, 13)
        Me.LabelControl15.TabIndex = 47
        Me.LabelControl15.Text = "Naziv i šifra po carinskoj nomenklaturi"
        '
        't11BR
        '
        Me.t11BR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t11BR.EditValue = ""
        Me.t11BR.EnterMoveNextControl = True
        Me.t11BR.Location = New System.Drawing.Point(650, 237)
        Me.t11BR.Name = "t11BR"
        Me.t11BR.Properties.Appearance.Options.UseTextOptions = True
        Me.t11BR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t11BR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t11BR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t11BR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t11BR.Size = New System.Drawing.Size(95, 18)
        Me.t11BR.TabIndex = 46
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Location = New System.Drawing.Point(554, 239)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl14.TabIndex = 45
        Me.LabelControl14.Text = "Ukupan br. naimen"
        '
        't10B
        '
        Me.t10B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t10B.EditValue = ""
        Me.t10B.EnterMoveNextControl = True
        Me.t10B.Location = New System.Drawing.Point(476, 237)
        Me.t10B.Name = "t10B"
        Me.t10B.Properties.Appearance.Options.UseTextOptions = True
        Me.t10B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t10B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t10B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t10B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t10B.Size = New System.Drawing.Size(63, 18)
        Me.t10B.TabIndex = 44
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(3, 239)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(167, 13)
        Me.LabelControl13.TabIndex = 43
        Me.LabelControl13.Text = "Zemlja iz koje se roba-usluga izvozi"
        '
        't10A
        '
        Me.t10A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t10A.EditValue = ""
        Me.t10A.EnterMoveNextControl = True
        Me.t10A.Location = New System.Drawing.Point(176, 237)
        Me.t10A.Name = "t10A"
        Me.t10A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t10A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t10A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t10A.Size = New System.Drawing.Size(293, 18)
        Me.t10A.TabIndex = 42
        '
        't09D
        '
        Me.t09D.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t09D.EditValue = ""
        Me.t09D.EnterMoveNextControl = True
        Me.t09D.Location = New System.Drawing.Point(650, 216)
        Me.t09D.Name = "t09D"
        Me.t09D.Properties.Appearance.Options.UseTextOptions = True
        Me.t09D.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t09D.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t09D.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t09D.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t09D.Size = New System.Drawing.Size(95, 18)
        Me.t09D.TabIndex = 41
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Location = New System.Drawing.Point(567, 218)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl12.TabIndex = 40
        Me.LabelControl12.Text = "Datum zaključka"
        '
        't09C
        '
        Me.t09C.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t09C.EditValue = ""
        Me.t09C.EnterMoveNextControl = True
        Me.t09C.Location = New System.Drawing.Point(476, 216)
        Me.t09C.Name = "t09C"
        Me.t09C.Properties.Appearance.Options.UseTextOptions = True
        Me.t09C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t09C.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t09C.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t09C.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t09C.Size = New System.Drawing.Size(63, 18)
        Me.t09C.TabIndex = 39
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Location = New System.Drawing.Point(404, 218)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 38
        Me.LabelControl11.Text = "Broj zaključka"
        '
        't09B
        '
        Me.t09B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t09B.EditValue = ""
        Me.t09B.EnterMoveNextControl = True
        Me.t09B.Location = New System.Drawing.Point(335, 216)
        Me.t09B.Name = "t09B"
        Me.t09B.Properties.Appearance.Options.UseTextOptions = True
        Me.t09B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t09B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t09B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t09B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t09B.Size = New System.Drawing.Size(63, 18)
        Me.t09B.TabIndex = 37
        '
        't09A
        '
        Me.t09A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t09A.EditValue = ""
        Me.t09A.EnterMoveNextControl = True
        Me.t09A.Location = New System.Drawing.Point(85, 216)
        Me.t09A.Name = "t09A"
        Me.t09A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t09A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t09A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t09A.Size = New System.Drawing.Size(244, 18)
        Me.t09A.TabIndex = 36
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(3, 218)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl10.TabIndex = 35
        Me.LabelControl10.Text = "Nadležna banka"
        '
        't08B
        '
        Me.t08B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t08B.EditValue = ""
        Me.t08B.EnterMoveNextControl = True
        Me.t08B.Location = New System.Drawing.Point(693, 195)
        Me.t08B.Name = "t08B"
        Me.t08B.Properties.Appearance.Options.UseTextOptions = True
        Me.t08B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t08B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t08B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t08B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t08B.Size = New System.Drawing.Size(52, 18)
        Me.t08B.TabIndex = 34
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(3, 197)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl9.TabIndex = 33
        Me.LabelControl9.Text = "Po osnovi"
        '
        't08A
        '
        Me.t08A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t08A.EditValue = ""
        Me.t08A.EnterMoveNextControl = True
        Me.t08A.Location = New System.Drawing.Point(55, 195)
        Me.t08A.Name = "t08A"
        Me.t08A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t08A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t08A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t08A.Size = New System.Drawing.Size(632, 18)
        Me.t08A.TabIndex = 32
        '
        't07C
        '
        Me.t07C.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t07C.EditValue = ""
        Me.t07C.EnterMoveNextControl = True
        Me.t07C.Location = New System.Drawing.Point(693, 174)
        Me.t07C.Name = "t07C"
        Me.t07C.Properties.Appearance.Options.UseTextOptions = True
        Me.t07C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t07C.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t07C.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t07C.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t07C.Size = New System.Drawing.Size(52, 18)
        Me.t07C.TabIndex = 31
        '
        't07B
        '
        Me.t07B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t07B.EditValue = ""
        Me.t07B.EnterMoveNextControl = True
        Me.t07B.Location = New System.Drawing.Point(635, 174)
        Me.t07B.Name = "t07B"
        Me.t07B.Properties.Appearance.Options.UseTextOptions = True
        Me.t07B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t07B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t07B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t07B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t07B.Size = New System.Drawing.Size(52, 18)
        Me.t07B.TabIndex = 30
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(3, 176)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl8.TabIndex = 29
        Me.LabelControl8.Text = "Kod"
        '
        't07A
        '
        Me.t07A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t07A.EditValue = ""
        Me.t07A.EnterMoveNextControl = True
        Me.t07A.Location = New System.Drawing.Point(55, 174)
        Me.t07A.Name = "t07A"
        Me.t07A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t07A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t07A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t07A.Size = New System.Drawing.Size(574, 18)
        Me.t07A.TabIndex = 28
        '
        't06B
        '
        Me.t06B.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t06B.EditValue = ""
        Me.t06B.EnterMoveNextControl = True
        Me.t06B.Location = New System.Drawing.Point(693, 153)
        Me.t06B.Name = "t06B"
        Me.t06B.Properties.Appearance.Options.UseTextOptions = True
        Me.t06B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t06B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t06B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t06B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t06B.Size = New System.Drawing.Size(52, 18)
        Me.t06B.TabIndex = 27
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(3, 155)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl7.TabIndex = 26
        Me.LabelControl7.Text = "U korist"
        '
        't06A
        '
        Me.t06A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t06A.EditValue = ""
        Me.t06A.EnterMoveNextControl = True
        Me.t06A.Location = New System.Drawing.Point(55, 153)
        Me.t06A.Name = "t06A"
        Me.t06A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t06A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t06A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t06A.Size = New System.Drawing.Size(632, 18)
        Me.t06A.TabIndex = 25
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(570, 134)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl6.TabIndex = 24
        Me.LabelControl6.Text = "Iznos:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(418, 134)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl5.TabIndex = 23
        Me.LabelControl5.Text = "Oznaka valute:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(252, 134)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl4.TabIndex = 22
        Me.LabelControl4.Text = "Šifra valute:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(3, 134)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(148, 13)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "Doznačite poštom-brzojavom u"
        '
        't05C
        '
        Me.t05C.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t05C.EditValue = ""
        Me.t05C.EnterMoveNextControl = True
        Me.t05C.Location = New System.Drawing.Point(606, 132)
        Me.t05C.Name = "t05C"
        Me.t05C.Properties.Appearance.Options.UseTextOptions = True
        Me.t05C.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.t05C.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t05C.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t05C.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t05C.Size = New System.Drawing.Size(139, 18)
        Me.t05C.TabIndex = 20
        '
        't05B
        '
        Me.t05B.EditValue = ""
        Me.t05B.EnterMoveNextControl = True
        Me.t05B.Location = New System.Drawing.Point(493, 132)
        Me.t05B.Name = "t05B"
        Me.t05B.Properties.Appearance.Options.UseTextOptions = True
        Me.t05B.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t05B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t05B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t05B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t05B.Size = New System.Drawing.Size(63, 18)
        Me.t05B.TabIndex = 19
        '
        't05A
        '
        Me.t05A.EditValue = ""
        Me.t05A.EnterMoveNextControl = True
        Me.t05A.Location = New System.Drawing.Point(323, 132)
        Me.t05A.Name = "t05A"
        Me.t05A.Properties.Appearance.Options.UseTextOptions = True
        Me.t05A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t05A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t05A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t05A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t05A.Size = New System.Drawing.Size(65, 18)
        Me.t05A.TabIndex = 18
        '
        'lbl04BR
        '
        Me.lbl04BR.Location = New System.Drawing.Point(252, 113)
        Me.lbl04BR.Name = "lbl04BR"
        Me.lbl04BR.Size = New System.Drawing.Size(44, 13)
        Me.lbl04BR.TabIndex = 17
        Me.lbl04BR.Text = "Nalog Br:"
        '
        't04BR
        '
        Me.t04BR.EditValue = ""
        Me.t04BR.EnterMoveNextControl = True
        Me.t04BR.Location = New System.Drawing.Point(323, 111)
        Me.t04BR.Name = "t04BR"
        Me.t04BR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t04BR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t04BR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t04BR.Size = New System.Drawing.Size(233, 18)
        Me.t04BR.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(150, 88)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Referent"
        '
        't01BR
        '
        Me.t01BR.EditValue = ""
        Me.t01BR.EnterMoveNextControl = True
        Me.t01BR.Location = New System.Drawing.Point(229, 64)
        Me.t01BR.Name = "t01BR"
        Me.t01BR.Properties.Appearance.Options.UseTextOptions = True
        Me.t01BR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t01BR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t01BR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t01BR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t01BR.Size = New System.Drawing.Size(88, 18)
        Me.t01BR.TabIndex = 5
        '
        't01REF
        '
        Me.t01REF.EditValue = ""
        Me.t01REF.EnterMoveNextControl = True
        Me.t01REF.Location = New System.Drawing.Point(116, 64)
        Me.t01REF.Name = "t01REF"
        Me.t01REF.Properties.Appearance.Options.UseTextOptions = True
        Me.t01REF.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t01REF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t01REF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t01REF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t01REF.Size = New System.Drawing.Size(107, 18)
        Me.t01REF.TabIndex = 4
        '
        't01TEL
        '
        Me.t01TEL.EditValue = ""
        Me.t01TEL.EnterMoveNextControl = True
        Me.t01TEL.Location = New System.Drawing.Point(3, 64)
        Me.t01TEL.Name = "t01TEL"
        Me.t01TEL.Properties.Appearance.Options.UseTextOptions = True
        Me.t01TEL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.t01TEL.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t01TEL.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t01TEL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t01TEL.Size = New System.Drawing.Size(107, 18)
        Me.t01TEL.TabIndex = 3
        '
        't02BRA
        '
        Me.t02BRA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t02BRA.EditValue = ""
        Me.t02BRA.EnterMoveNextControl = True
        Me.t02BRA.Location = New System.Drawing.Point(693, 22)
        Me.t02BRA.Name = "t02BRA"
        Me.t02BRA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t02BRA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t02BRA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t02BRA.Size = New System.Drawing.Size(52, 18)
        Me.t02BRA.TabIndex = 9
        '
        't02BRB
        '
        Me.t02BRB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t02BRB.EditValue = ""
        Me.t02BRB.EnterMoveNextControl = True
        Me.t02BRB.Location = New System.Drawing.Point(693, 40)
        Me.t02BRB.Name = "t02BRB"
        Me.t02BRB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t02BRB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t02BRB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t02BRB.Size = New System.Drawing.Size(52, 18)
        Me.t02BRB.TabIndex = 10
        '
        't03BR
        '
        Me.t03BR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t03BR.EditValue = ""
        Me.t03BR.EnterMoveNextControl = True
        Me.t03BR.Location = New System.Drawing.Point(650, 58)
        Me.t03BR.Name = "t03BR"
        Me.t03BR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t03BR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t03BR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t03BR.Size = New System.Drawing.Size(95, 18)
        Me.t03BR.TabIndex = 11
        '
        't02C
        '
        Me.t02C.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t02C.EditValue = ""
        Me.t02C.EnterMoveNextControl = True
        Me.t02C.Location = New System.Drawing.Point(323, 58)
        Me.t02C.Name = "t02C"
        Me.t02C.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t02C.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t02C.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t02C.Size = New System.Drawing.Size(321, 18)
        Me.t02C.TabIndex = 8
        '
        't02B
        '
        Me.t02B.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t02B.EditValue = ""
        Me.t02B.EnterMoveNextControl = True
        Me.t02B.Location = New System.Drawing.Point(323, 40)
        Me.t02B.Name = "t02B"
        Me.t02B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t02B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t02B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t02B.Size = New System.Drawing.Size(321, 18)
        Me.t02B.TabIndex = 7
        '
        't02A
        '
        Me.t02A.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t02A.EditValue = ""
        Me.t02A.EnterMoveNextControl = True
        Me.t02A.Location = New System.Drawing.Point(323, 22)
        Me.t02A.Name = "t02A"
        Me.t02A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t02A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t02A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t02A.Size = New System.Drawing.Size(321, 18)
        Me.t02A.TabIndex = 6
        '
        'lblTipKonta
        '
        Me.lblTipKonta.Location = New System.Drawing.Point(26, 88)
        Me.lblTipKonta.Name = "lblTipKonta"
        Me.lblTipKonta.Size = New System.Drawing.Size(36, 13)
        Me.lblTipKonta.TabIndex = 6
        Me.lblTipKonta.Text = "Telefon"
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Location = New System.Drawing.Point(504, 42)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(6, 13)
        Me.lblNaziv2.TabIndex = 9
        Me.lblNaziv2.Text = "3"
        '
        't01B
        '
        Me.t01B.EditValue = ""
        Me.t01B.EnterMoveNextControl = True
        Me.t01B.Location = New System.Drawing.Point(3, 40)
        Me.t01B.Name = "t01B"
        Me.t01B.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t01B.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t01B.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t01B.Size = New System.Drawing.Size(314, 18)
        Me.t01B.TabIndex = 2
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(323, 7)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(65, 13)
        Me.lblNaziv.TabIndex = 3
        Me.lblNaziv.Text = "NAZIV BANKE"
        '
        't01A
        '
        Me.t01A.EditValue = ""
        Me.t01A.EnterMoveNextControl = True
        Me.t01A.Location = New System.Drawing.Point(3, 22)
        Me.t01A.Name = "t01A"
        Me.t01A.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.t01A.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.t01A.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.t01A.Size = New System.Drawing.Size(314, 18)
        Me.t01A.TabIndex = 1
        '
        'lblNalogodavac
        '
        Me.lblNalogodavac.Location = New System.Drawing.Point(3, 7)
        Me.lblNalogodavac.Name = "lblNalogodavac"
        Me.lblNalogodavac.Size = New System.Drawing.Size(76, 13)
        Me.lblNalogodavac.TabIndex = 0
        Me.lblNalogodavac.Text = "NALOGODAVAC"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(850, 86)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 15
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 82)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(751, 421)
        Me.GControl.TabIndex = 16
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col04BR, Me.col01A, Me.col02A, Me.col05C, Me.col05B, Me.col06A})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col04BR, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'col04BR
        '
        Me.col04BR.FieldName = "04BR"
        Me.col04BR.Name = "col04BR"
        Me.col04BR.OptionsColumn.AllowEdit = False
        Me.col04BR.OptionsColumn.AllowFocus = False
        Me.col04BR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col04BR.Visible = True
        Me.col04BR.VisibleIndex = 0
        Me.col04BR.Width = 81
        '
        'col01A
        '
        Me.col01A.FieldName = "01A"
        Me.col01A.Name = "col01A"
        Me.col01A.OptionsColumn.AllowEdit = False
        Me.col01A.OptionsColumn.AllowFocus = False
        Me.col01A.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col01A.Visible = True
        Me.col01A.VisibleIndex = 1
        Me.col01A.Width = 411
        '
        'col02A
        '
        Me.col02A.FieldName = "02A"
        Me.col02A.Name = "col02A"
        Me.col02A.OptionsColumn.AllowEdit = False
        Me.col02A.OptionsColumn.AllowFocus = False
        Me.col02A.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col02A.Visible = True
        Me.col02A.VisibleIndex = 3
        '
        'col05C
        '
        Me.col05C.AppearanceCell.Options.UseTextOptions = True
        Me.col05C.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col05C.AppearanceHeader.Options.UseTextOptions = True
        Me.col05C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col05C.DisplayFormat.FormatString = "n2"
        Me.col05C.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col05C.FieldName = "05C"
        Me.col05C.Name = "col05C"
        Me.col05C.OptionsColumn.AllowEdit = False
        Me.col05C.OptionsColumn.AllowFocus = False
        Me.col05C.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col05C.Visible = True
        Me.col05C.VisibleIndex = 2
        '
        'col05B
        '
        Me.col05B.FieldName = "05B"
        Me.col05B.Name = "col05B"
        Me.col05B.OptionsColumn.AllowEdit = False
        Me.col05B.OptionsColumn.AllowFocus = False
        Me.col05B.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col05B.Visible = True
        Me.col05B.VisibleIndex = 4
        '
        'col06A
        '
        Me.col06A.FieldName = "06A"
        Me.col06A.Name = "col06A"
        Me.col06A.OptionsColumn.AllowEdit = False
        Me.col06A.OptionsColumn.AllowFocus = False
        Me.col06A.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col06A.Visible = True
        Me.col06A.VisibleIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Lime
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(251, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(441, 13)
        Me.LabelControl2.TabIndex = 28
        Me.LabelControl2.Text = "ovdje postoje horizontalne linije - SeparatorControl koje se vide samo u runtime " &
    "jer su tanke"
        Me.LabelControl2.Visible = False
        '
        'Obrazac1450Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 515)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("Obrazac1450Form.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(880, 524)
        Me.Name = "Obrazac1450Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obrazac1450Form"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t14B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t14A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13F2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13E2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13D2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13C2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13B2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13A2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13F1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13E1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13D1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13C1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13B1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t13A1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12G.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12E.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12D.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t11BR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t10B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t10A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t09D.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t09C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t09B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t09A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t08B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t08A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t07C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t07B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t07A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t06B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t06A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t05C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t05B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t05A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t04BR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t01BR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t01REF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t01TEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t02BRA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t02BRB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t03BR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t02C.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t02B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t02A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t01B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t01A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
