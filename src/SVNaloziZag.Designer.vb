<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVNaloziZag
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lbnServiser3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblServiser3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtServiser3 = New DevExpress.XtraEditors.TextEdit()
        Me.lbnServiser2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblServiser2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtServiser2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbnServiser = New DevExpress.XtraEditors.LabelControl()
        Me.lblServiser = New DevExpress.XtraEditors.LabelControl()
        Me.txtServiser = New DevExpress.XtraEditors.TextEdit()
        Me.lblVozac = New DevExpress.XtraEditors.LabelControl()
        Me.txtVozac = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lbnVozilo = New DevExpress.XtraEditors.LabelControl()
        Me.txtVozilo = New DevExpress.XtraEditors.TextEdit()
        Me.lblVozilo = New DevExpress.XtraEditors.LabelControl()
        Me.deZadnjiServis = New DevExpress.XtraEditors.DateEdit()
        Me.lblZadnjiServis = New DevExpress.XtraEditors.LabelControl()
        Me.txtServKnjizica = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerKnjizica = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumVraceno = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumVraceno = New DevExpress.XtraEditors.DateEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNapomenaKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblNeuradjeno = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomenaKupca = New DevExpress.XtraEditors.MemoEdit()
        Me.txtNeuradjeno = New DevExpress.XtraEditors.MemoEdit()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblVatrogasni = New DevExpress.XtraEditors.LabelControl()
        Me.txtVatrogasni = New DevExpress.XtraEditors.TextEdit()
        Me.lblAntifriz = New DevExpress.XtraEditors.LabelControl()
        Me.txtAntifriz = New DevExpress.XtraEditors.TextEdit()
        Me.lblRadio = New DevExpress.XtraEditors.LabelControl()
        Me.txtRadio = New DevExpress.XtraEditors.TextEdit()
        Me.lblAlat = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlat = New DevExpress.XtraEditors.TextEdit()
        Me.lblDizalica = New DevExpress.XtraEditors.LabelControl()
        Me.txtDizalica = New DevExpress.XtraEditors.TextEdit()
        Me.lblVoda = New DevExpress.XtraEditors.LabelControl()
        Me.lblrezZarulje = New DevExpress.XtraEditors.LabelControl()
        Me.txtVoda = New DevExpress.XtraEditors.TextEdit()
        Me.txtRezZarulje = New DevExpress.XtraEditors.TextEdit()
        Me.lblOgledalo = New DevExpress.XtraEditors.LabelControl()
        Me.txtOgledalo = New DevExpress.XtraEditors.TextEdit()
        Me.lblMetlicebrisaca = New DevExpress.XtraEditors.LabelControl()
        Me.txtMetliceBrisaca = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrvaPomoc = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrvaPomoc = New DevExpress.XtraEditors.TextEdit()
        Me.lblTrokut = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrokut = New DevExpress.XtraEditors.TextEdit()
        Me.lblKapaKotaca = New DevExpress.XtraEditors.LabelControl()
        Me.txtKapaKotaca = New DevExpress.XtraEditors.TextEdit()
        Me.lblPoklHladnjak = New DevExpress.XtraEditors.LabelControl()
        Me.txtPoklHladnjak = New DevExpress.XtraEditors.TextEdit()
        Me.lblPoklRezervoar = New DevExpress.XtraEditors.LabelControl()
        Me.txtPoklRezervoar = New DevExpress.XtraEditors.TextEdit()
        Me.lblRezervniKotac = New DevExpress.XtraEditors.LabelControl()
        Me.txtRezervniKotac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKilometraza = New DevExpress.XtraEditors.LabelControl()
        Me.txtKilometraza = New DevExpress.XtraEditors.TextEdit()
        Me.txtRezervoar = New DevExpress.XtraEditors.TextEdit()
        Me.lblRezervoar = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiz = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiz = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtServiser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVozac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVozilo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZadnjiServis.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZadnjiServis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServKnjizica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumVraceno.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumVraceno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtNapomenaKupca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeuradjeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVatrogasni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAntifriz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRadio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDizalica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRezZarulje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOgledalo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMetliceBrisaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrvaPomoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrokut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKapaKotaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoklHladnjak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoklRezervoar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRezervniKotac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKilometraza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRezervoar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblDiz)
        Me.GroupControl1.Controls.Add(Me.txtDiz)
        Me.GroupControl1.Controls.Add(Me.lbnServiser3)
        Me.GroupControl1.Controls.Add(Me.lblServiser3)
        Me.GroupControl1.Controls.Add(Me.txtServiser3)
        Me.GroupControl1.Controls.Add(Me.lbnServiser2)
        Me.GroupControl1.Controls.Add(Me.lblServiser2)
        Me.GroupControl1.Controls.Add(Me.txtServiser2)
        Me.GroupControl1.Controls.Add(Me.lbnServiser)
        Me.GroupControl1.Controls.Add(Me.lblServiser)
        Me.GroupControl1.Controls.Add(Me.txtServiser)
        Me.GroupControl1.Controls.Add(Me.lblVozac)
        Me.GroupControl1.Controls.Add(Me.txtVozac)
        Me.GroupControl1.Controls.Add(Me.lbnKupac)
        Me.GroupControl1.Controls.Add(Me.lblKupac)
        Me.GroupControl1.Controls.Add(Me.txtKupac)
        Me.GroupControl1.Controls.Add(Me.lbnVozilo)
        Me.GroupControl1.Controls.Add(Me.txtVozilo)
        Me.GroupControl1.Controls.Add(Me.lblVozilo)
        Me.GroupControl1.Controls.Add(Me.deZadnjiServis)
        Me.GroupControl1.Controls.Add(Me.lblZadnjiServis)
        Me.GroupControl1.Controls.Add(Me.txtServKnjizica)
        Me.GroupControl1.Controls.Add(Me.lblSerKnjizica)
        Me.GroupControl1.Controls.Add(Me.lblDatumVraceno)
        Me.GroupControl1.Controls.Add(Me.deDatumVraceno)
        Me.GroupControl1.Controls.Add(Me.deDatum)
        Me.GroupControl1.Controls.Add(Me.lblDatum)
        Me.GroupControl1.Controls.Add(Me.txtBroj)
        Me.GroupControl1.Controls.Add(Me.lblBroj)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(711, 185)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'lbnServiser3
        '
        Me.lbnServiser3.Location = New System.Drawing.Point(496, 157)
        Me.lbnServiser3.Name = "lbnServiser3"
        Me.lbnServiser3.Size = New System.Drawing.Size(59, 13)
        Me.lbnServiser3.TabIndex = 30
        Me.lbnServiser3.Text = "lbnServiser3"
        '
        'lblServiser3
        '
        Me.lblServiser3.Location = New System.Drawing.Point(303, 157)
        Me.lblServiser3.Name = "lblServiser3"
        Me.lblServiser3.Size = New System.Drawing.Size(55, 13)
        Me.lblServiser3.TabIndex = 29
        Me.lblServiser3.Text = "lblServiser3"
        '
        'txtServiser3
        '
        Me.txtServiser3.EnterMoveNextControl = True
        Me.txtServiser3.Location = New System.Drawing.Point(387, 154)
        Me.txtServiser3.Name = "txtServiser3"
        Me.txtServiser3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtServiser3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtServiser3.Properties.MaxLength = 13
        Me.txtServiser3.Size = New System.Drawing.Size(103, 20)
        Me.txtServiser3.TabIndex = 11
        '
        'lbnServiser2
        '
        Me.lbnServiser2.Location = New System.Drawing.Point(496, 131)
        Me.lbnServiser2.Name = "lbnServiser2"
        Me.lbnServiser2.Size = New System.Drawing.Size(59, 13)
        Me.lbnServiser2.TabIndex = 27
        Me.lbnServiser2.Text = "lbnServiser2"
        '
        'lblServiser2
        '
        Me.lblServiser2.Location = New System.Drawing.Point(303, 131)
        Me.lblServiser2.Name = "lblServiser2"
        Me.lblServiser2.Size = New System.Drawing.Size(55, 13)
        Me.lblServiser2.TabIndex = 26
        Me.lblServiser2.Text = "lblServiser2"
        '
        'txtServiser2
        '
        Me.txtServiser2.EnterMoveNextControl = True
        Me.txtServiser2.Location = New System.Drawing.Point(387, 128)
        Me.txtServiser2.Name = "txtServiser2"
        Me.txtServiser2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtServiser2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtServiser2.Properties.MaxLength = 13
        Me.txtServiser2.Size = New System.Drawing.Size(103, 20)
        Me.txtServiser2.TabIndex = 10
        '
        'lbnServiser
        '
        Me.lbnServiser.Location = New System.Drawing.Point(496, 105)
        Me.lbnServiser.Name = "lbnServiser"
        Me.lbnServiser.Size = New System.Drawing.Size(53, 13)
        Me.lbnServiser.TabIndex = 24
        Me.lbnServiser.Text = "lbnServiser"
        '
        'lblServiser
        '
        Me.lblServiser.Location = New System.Drawing.Point(303, 105)
        Me.lblServiser.Name = "lblServiser"
        Me.lblServiser.Size = New System.Drawing.Size(49, 13)
        Me.lblServiser.TabIndex = 23
        Me.lblServiser.Text = "lblServiser"
        '
        'txtServiser
        '
        Me.txtServiser.EnterMoveNextControl = True
        Me.txtServiser.Location = New System.Drawing.Point(387, 102)
        Me.txtServiser.Name = "txtServiser"
        Me.txtServiser.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtServiser.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtServiser.Properties.MaxLength = 13
        Me.txtServiser.Size = New System.Drawing.Size(103, 20)
        Me.txtServiser.TabIndex = 9
        '
        'lblVozac
        '
        Me.lblVozac.Location = New System.Drawing.Point(303, 79)
        Me.lblVozac.Name = "lblVozac"
        Me.lblVozac.Size = New System.Drawing.Size(38, 13)
        Me.lblVozac.TabIndex = 21
        Me.lblVozac.Text = "lblVozac"
        '
        'txtVozac
        '
        Me.txtVozac.EnterMoveNextControl = True
        Me.txtVozac.Location = New System.Drawing.Point(387, 76)
        Me.txtVozac.Name = "txtVozac"
        Me.txtVozac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVozac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVozac.Properties.MaxLength = 1000
        Me.txtVozac.Size = New System.Drawing.Size(307, 20)
        Me.txtVozac.TabIndex = 8
        '
        'lbnKupac
        '
        Me.lbnKupac.Location = New System.Drawing.Point(496, 53)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 19
        Me.lbnKupac.Text = "lbnKupac"
        '
        'lblKupac
        '
        Me.lblKupac.Location = New System.Drawing.Point(303, 53)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 18
        Me.lblKupac.Text = "lblKupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(387, 50)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(103, 20)
        Me.txtKupac.TabIndex = 7
        '
        'lbnVozilo
        '
        Me.lbnVozilo.Location = New System.Drawing.Point(496, 27)
        Me.lbnVozilo.Name = "lbnVozilo"
        Me.lbnVozilo.Size = New System.Drawing.Size(41, 13)
        Me.lbnVozilo.TabIndex = 16
        Me.lbnVozilo.Text = "lbnVozilo"
        '
        'txtVozilo
        '
        Me.txtVozilo.Enabled = False
        Me.txtVozilo.EnterMoveNextControl = True
        Me.txtVozilo.Location = New System.Drawing.Point(387, 24)
        Me.txtVozilo.Name = "txtVozilo"
        Me.txtVozilo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVozilo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVozilo.Properties.MaxLength = 30
        Me.txtVozilo.Size = New System.Drawing.Size(103, 20)
        Me.txtVozilo.TabIndex = 6
        '
        'lblVozilo
        '
        Me.lblVozilo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblVozilo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblVozilo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVozilo.Location = New System.Drawing.Point(303, 27)
        Me.lblVozilo.Name = "lblVozilo"
        Me.lblVozilo.Size = New System.Drawing.Size(37, 13)
        Me.lblVozilo.TabIndex = 14
        Me.lblVozilo.Text = "lblVozilo"
        '
        'deZadnjiServis
        '
        Me.deZadnjiServis.EditValue = Nothing
        Me.deZadnjiServis.EnterMoveNextControl = True
        Me.deZadnjiServis.Location = New System.Drawing.Point(102, 154)
        Me.deZadnjiServis.Name = "deZadnjiServis"
        Me.deZadnjiServis.Properties.Appearance.Options.UseTextOptions = True
        Me.deZadnjiServis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deZadnjiServis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deZadnjiServis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deZadnjiServis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deZadnjiServis.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deZadnjiServis.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deZadnjiServis.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deZadnjiServis.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deZadnjiServis.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deZadnjiServis.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deZadnjiServis.Size = New System.Drawing.Size(159, 20)
        Me.deZadnjiServis.TabIndex = 5
        '
        'lblZadnjiServis
        '
        Me.lblZadnjiServis.Location = New System.Drawing.Point(18, 157)
        Me.lblZadnjiServis.Name = "lblZadnjiServis"
        Me.lblZadnjiServis.Size = New System.Drawing.Size(68, 13)
        Me.lblZadnjiServis.TabIndex = 12
        Me.lblZadnjiServis.Text = "lblZadnjiServis"
        '
        'txtServKnjizica
        '
        Me.txtServKnjizica.EnterMoveNextControl = True
        Me.txtServKnjizica.Location = New System.Drawing.Point(102, 128)
        Me.txtServKnjizica.Name = "txtServKnjizica"
        Me.txtServKnjizica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtServKnjizica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtServKnjizica.Properties.MaxLength = 64
        Me.txtServKnjizica.Size = New System.Drawing.Size(159, 20)
        Me.txtServKnjizica.TabIndex = 4
        '
        'lblSerKnjizica
        '
        Me.lblSerKnjizica.Location = New System.Drawing.Point(18, 131)
        Me.lblSerKnjizica.Name = "lblSerKnjizica"
        Me.lblSerKnjizica.Size = New System.Drawing.Size(61, 13)
        Me.lblSerKnjizica.TabIndex = 10
        Me.lblSerKnjizica.Text = "lblSerKnjizica"
        '
        'lblDatumVraceno
        '
        Me.lblDatumVraceno.Location = New System.Drawing.Point(18, 79)
        Me.lblDatumVraceno.Name = "lblDatumVraceno"
        Me.lblDatumVraceno.Size = New System.Drawing.Size(80, 13)
        Me.lblDatumVraceno.TabIndex = 9
        Me.lblDatumVraceno.Text = "lblDatumVraceno"
        '
        'deDatumVraceno
        '
        Me.deDatumVraceno.EditValue = Nothing
        Me.deDatumVraceno.EnterMoveNextControl = True
        Me.deDatumVraceno.Location = New System.Drawing.Point(102, 76)
        Me.deDatumVraceno.Name = "deDatumVraceno"
        Me.deDatumVraceno.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumVraceno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumVraceno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumVraceno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumVraceno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumVraceno.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumVraceno.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatumVraceno.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDatumVraceno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumVraceno.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumVraceno.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deDatumVraceno.Size = New System.Drawing.Size(159, 20)
        Me.deDatumVraceno.TabIndex = 3
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(102, 50)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatum.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 2
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(18, 53)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 6
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(102, 24)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(18, 27)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 4
        Me.lblBroj.Text = "lblBroj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 618)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "tbnIzlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(626, 618)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblNapomenaKupac)
        Me.GroupControl2.Controls.Add(Me.lblNeuradjeno)
        Me.GroupControl2.Controls.Add(Me.txtNapomenaKupca)
        Me.GroupControl2.Controls.Add(Me.txtNeuradjeno)
        Me.GroupControl2.Controls.Add(Me.txtNapomena)
        Me.GroupControl2.Controls.Add(Me.lblNapomena)
        Me.GroupControl2.Controls.Add(Me.lblVatrogasni)
        Me.GroupControl2.Controls.Add(Me.txtVatrogasni)
        Me.GroupControl2.Controls.Add(Me.lblAntifriz)
        Me.GroupControl2.Controls.Add(Me.txtAntifriz)
        Me.GroupControl2.Controls.Add(Me.lblRadio)
        Me.GroupControl2.Controls.Add(Me.txtRadio)
        Me.GroupControl2.Controls.Add(Me.lblAlat)
        Me.GroupControl2.Controls.Add(Me.txtAlat)
        Me.GroupControl2.Controls.Add(Me.lblDizalica)
        Me.GroupControl2.Controls.Add(Me.txtDizalica)
        Me.GroupControl2.Controls.Add(Me.lblVoda)
        Me.GroupControl2.Controls.Add(Me.lblrezZarulje)
        Me.GroupControl2.Controls.Add(Me.txtVoda)
        Me.GroupControl2.Controls.Add(Me.txtRezZarulje)
        Me.GroupControl2.Controls.Add(Me.lblOgledalo)
        Me.GroupControl2.Controls.Add(Me.txtOgledalo)
        Me.GroupControl2.Controls.Add(Me.lblMetlicebrisaca)
        Me.GroupControl2.Controls.Add(Me.txtMetliceBrisaca)
        Me.GroupControl2.Controls.Add(Me.lblPrvaPomoc)
        Me.GroupControl2.Controls.Add(Me.txtPrvaPomoc)
        Me.GroupControl2.Controls.Add(Me.lblTrokut)
        Me.GroupControl2.Controls.Add(Me.txtTrokut)
        Me.GroupControl2.Controls.Add(Me.lblKapaKotaca)
        Me.GroupControl2.Controls.Add(Me.txtKapaKotaca)
        Me.GroupControl2.Controls.Add(Me.lblPoklHladnjak)
        Me.GroupControl2.Controls.Add(Me.txtPoklHladnjak)
        Me.GroupControl2.Controls.Add(Me.lblPoklRezervoar)
        Me.GroupControl2.Controls.Add(Me.txtPoklRezervoar)
        Me.GroupControl2.Controls.Add(Me.lblRezervniKotac)
        Me.GroupControl2.Controls.Add(Me.txtRezervniKotac)
        Me.GroupControl2.Controls.Add(Me.lblKilometraza)
        Me.GroupControl2.Controls.Add(Me.txtKilometraza)
        Me.GroupControl2.Controls.Add(Me.txtRezervoar)
        Me.GroupControl2.Controls.Add(Me.lblRezervoar)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 203)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(710, 409)
        Me.GroupControl2.TabIndex = 50
        Me.GroupControl2.Text = "GroupControl2"
        '
        'lblNapomenaKupac
        '
        Me.lblNapomenaKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomenaKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomenaKupac.Location = New System.Drawing.Point(18, 329)
        Me.lblNapomenaKupac.Name = "lblNapomenaKupac"
        Me.lblNapomenaKupac.Size = New System.Drawing.Size(90, 13)
        Me.lblNapomenaKupac.TabIndex = 84
        Me.lblNapomenaKupac.Text = "lblNapomenaKupac"
        '
        'lblNeuradjeno
        '
        Me.lblNeuradjeno.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNeuradjeno.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNeuradjeno.Location = New System.Drawing.Point(18, 263)
        Me.lblNeuradjeno.Name = "lblNeuradjeno"
        Me.lblNeuradjeno.Size = New System.Drawing.Size(66, 13)
        Me.lblNeuradjeno.TabIndex = 83
        Me.lblNeuradjeno.Text = "lblNeuradjeno"
        '
        'txtNapomenaKupca
        '
        Me.txtNapomenaKupca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomenaKupca.EnterMoveNextControl = True
        Me.txtNapomenaKupca.Location = New System.Drawing.Point(102, 327)
        Me.txtNapomenaKupca.Name = "txtNapomenaKupca"
        Me.txtNapomenaKupca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomenaKupca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomenaKupca.Properties.MaxLength = 1000
        Me.txtNapomenaKupca.Size = New System.Drawing.Size(583, 67)
        Me.txtNapomenaKupca.TabIndex = 70
        Me.txtNapomenaKupca.UseOptimizedRendering = True
        '
        'txtNeuradjeno
        '
        Me.txtNeuradjeno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNeuradjeno.EnterMoveNextControl = True
        Me.txtNeuradjeno.Location = New System.Drawing.Point(102, 261)
        Me.txtNeuradjeno.Name = "txtNeuradjeno"
        Me.txtNeuradjeno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNeuradjeno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNeuradjeno.Properties.MaxLength = 250
        Me.txtNeuradjeno.Size = New System.Drawing.Size(583, 60)
        Me.txtNeuradjeno.TabIndex = 69
        Me.txtNeuradjeno.UseOptimizedRendering = True
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(102, 195)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 1000
        Me.txtNapomena.Size = New System.Drawing.Size(583, 60)
        Me.txtNapomena.TabIndex = 68
        Me.txtNapomena.UseOptimizedRendering = True
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(18, 197)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 79
        Me.lblNapomena.Text = "lblNapomena"
        '
        'lblVatrogasni
        '
        Me.lblVatrogasni.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblVatrogasni.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblVatrogasni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVatrogasni.Location = New System.Drawing.Point(506, 141)
        Me.lblVatrogasni.Name = "lblVatrogasni"
        Me.lblVatrogasni.Size = New System.Drawing.Size(61, 13)
        Me.lblVatrogasni.TabIndex = 78
        Me.lblVatrogasni.Text = "lblVatrogasni"
        '
        'txtVatrogasni
        '
        Me.txtVatrogasni.EnterMoveNextControl = True
        Me.txtVatrogasni.Location = New System.Drawing.Point(593, 138)
        Me.txtVatrogasni.Name = "txtVatrogasni"
        Me.txtVatrogasni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVatrogasni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVatrogasni.Properties.MaxLength = 10
        Me.txtVatrogasni.Size = New System.Drawing.Size(92, 20)
        Me.txtVatrogasni.TabIndex = 67
        '
        'lblAntifriz
        '
        Me.lblAntifriz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblAntifriz.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblAntifriz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAntifriz.Location = New System.Drawing.Point(506, 115)
        Me.lblAntifriz.Name = "lblAntifriz"
        Me.lblAntifriz.Size = New System.Drawing.Size(44, 13)
        Me.lblAntifriz.TabIndex = 76
        Me.lblAntifriz.Text = "lblAntifriz"
        '
        'txtAntifriz
        '
        Me.txtAntifriz.EnterMoveNextControl = True
        Me.txtAntifriz.Location = New System.Drawing.Point(593, 112)
        Me.txtAntifriz.Name = "txtAntifriz"
        Me.txtAntifriz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAntifriz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAntifriz.Properties.MaxLength = 10
        Me.txtAntifriz.Size = New System.Drawing.Size(92, 20)
        Me.txtAntifriz.TabIndex = 66
        '
        'lblRadio
        '
        Me.lblRadio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblRadio.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblRadio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRadio.Location = New System.Drawing.Point(506, 89)
        Me.lblRadio.Name = "lblRadio"
        Me.lblRadio.Size = New System.Drawing.Size(37, 13)
        Me.lblRadio.TabIndex = 74
        Me.lblRadio.Text = "lblRadio"
        '
        'txtRadio
        '
        Me.txtRadio.EnterMoveNextControl = True
        Me.txtRadio.Location = New System.Drawing.Point(593, 86)
        Me.txtRadio.Name = "txtRadio"
        Me.txtRadio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRadio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRadio.Properties.MaxLength = 10
        Me.txtRadio.Size = New System.Drawing.Size(92, 20)
        Me.txtRadio.TabIndex = 65
        '
        'lblAlat
        '
        Me.lblAlat.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblAlat.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblAlat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAlat.Location = New System.Drawing.Point(506, 63)
        Me.lblAlat.Name = "lblAlat"
        Me.lblAlat.Size = New System.Drawing.Size(29, 13)
        Me.lblAlat.TabIndex = 72
        Me.lblAlat.Text = "lblAlat"
        '
        'txtAlat
        '
        Me.txtAlat.EnterMoveNextControl = True
        Me.txtAlat.Location = New System.Drawing.Point(593, 60)
        Me.txtAlat.Name = "txtAlat"
        Me.txtAlat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAlat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAlat.Properties.MaxLength = 10
        Me.txtAlat.Size = New System.Drawing.Size(92, 20)
        Me.txtAlat.TabIndex = 64
        '
        'lblDizalica
        '
        Me.lblDizalica.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblDizalica.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDizalica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDizalica.Location = New System.Drawing.Point(506, 37)
        Me.lblDizalica.Name = "lblDizalica"
        Me.lblDizalica.Size = New System.Drawing.Size(45, 13)
        Me.lblDizalica.TabIndex = 69
        Me.lblDizalica.Text = "lblDizalica"
        '
        'txtDizalica
        '
        Me.txtDizalica.EnterMoveNextControl = True
        Me.txtDizalica.Location = New System.Drawing.Point(593, 34)
        Me.txtDizalica.Name = "txtDizalica"
        Me.txtDizalica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDizalica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDizalica.Properties.MaxLength = 10
        Me.txtDizalica.Size = New System.Drawing.Size(92, 20)
        Me.txtDizalica.TabIndex = 63
        '
        'lblVoda
        '
        Me.lblVoda.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblVoda.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblVoda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVoda.Location = New System.Drawing.Point(264, 167)
        Me.lblVoda.Name = "lblVoda"
        Me.lblVoda.Size = New System.Drawing.Size(34, 13)
        Me.lblVoda.TabIndex = 68
        Me.lblVoda.Text = "lblVoda"
        '
        'lblrezZarulje
        '
        Me.lblrezZarulje.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblrezZarulje.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblrezZarulje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrezZarulje.Location = New System.Drawing.Point(264, 141)
        Me.lblrezZarulje.Name = "lblrezZarulje"
        Me.lblrezZarulje.Size = New System.Drawing.Size(58, 13)
        Me.lblrezZarulje.TabIndex = 67
        Me.lblrezZarulje.Text = "lblrezZarulje"
        '
        'txtVoda
        '
        Me.txtVoda.EnterMoveNextControl = True
        Me.txtVoda.Location = New System.Drawing.Point(351, 164)
        Me.txtVoda.Name = "txtVoda"
        Me.txtVoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVoda.Properties.MaxLength = 10
        Me.txtVoda.Size = New System.Drawing.Size(92, 20)
        Me.txtVoda.TabIndex = 62
        '
        'txtRezZarulje
        '
        Me.txtRezZarulje.EnterMoveNextControl = True
        Me.txtRezZarulje.Location = New System.Drawing.Point(351, 138)
        Me.txtRezZarulje.Name = "txtRezZarulje"
        Me.txtRezZarulje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRezZarulje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRezZarulje.Properties.MaxLength = 10
        Me.txtRezZarulje.Size = New System.Drawing.Size(92, 20)
        Me.txtRezZarulje.TabIndex = 61
        '
        'lblOgledalo
        '
        Me.lblOgledalo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblOgledalo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblOgledalo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOgledalo.Location = New System.Drawing.Point(264, 115)
        Me.lblOgledalo.Name = "lblOgledalo"
        Me.lblOgledalo.Size = New System.Drawing.Size(52, 13)
        Me.lblOgledalo.TabIndex = 64
        Me.lblOgledalo.Text = "lblOgledalo"
        '
        'txtOgledalo
        '
        Me.txtOgledalo.EnterMoveNextControl = True
        Me.txtOgledalo.Location = New System.Drawing.Point(351, 112)
        Me.txtOgledalo.Name = "txtOgledalo"
        Me.txtOgledalo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOgledalo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOgledalo.Properties.MaxLength = 10
        Me.txtOgledalo.Size = New System.Drawing.Size(92, 20)
        Me.txtOgledalo.TabIndex = 60
        '
        'lblMetlicebrisaca
        '
        Me.lblMetlicebrisaca.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblMetlicebrisaca.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMetlicebrisaca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMetlicebrisaca.Location = New System.Drawing.Point(264, 89)
        Me.lblMetlicebrisaca.Name = "lblMetlicebrisaca"
        Me.lblMetlicebrisaca.Size = New System.Drawing.Size(77, 13)
        Me.lblMetlicebrisaca.TabIndex = 62
        Me.lblMetlicebrisaca.Text = "lblMetlicebrisaca"
        '
        'txtMetliceBrisaca
        '
        Me.txtMetliceBrisaca.EnterMoveNextControl = True
        Me.txtMetliceBrisaca.Location = New System.Drawing.Point(351, 86)
        Me.txtMetliceBrisaca.Name = "txtMetliceBrisaca"
        Me.txtMetliceBrisaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMetliceBrisaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMetliceBrisaca.Properties.MaxLength = 10
        Me.txtMetliceBrisaca.Size = New System.Drawing.Size(92, 20)
        Me.txtMetliceBrisaca.TabIndex = 59
        '
        'lblPrvaPomoc
        '
        Me.lblPrvaPomoc.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPrvaPomoc.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblPrvaPomoc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrvaPomoc.Location = New System.Drawing.Point(264, 63)
        Me.lblPrvaPomoc.Name = "lblPrvaPomoc"
        Me.lblPrvaPomoc.Size = New System.Drawing.Size(63, 13)
        Me.lblPrvaPomoc.TabIndex = 60
        Me.lblPrvaPomoc.Text = "lblPrvaPomoc"
        '
        'txtPrvaPomoc
        '
        Me.txtPrvaPomoc.EnterMoveNextControl = True
        Me.txtPrvaPomoc.Location = New System.Drawing.Point(351, 60)
        Me.txtPrvaPomoc.Name = "txtPrvaPomoc"
        Me.txtPrvaPomoc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrvaPomoc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrvaPomoc.Properties.MaxLength = 10
        Me.txtPrvaPomoc.Size = New System.Drawing.Size(92, 20)
        Me.txtPrvaPomoc.TabIndex = 58
        '
        'lblTrokut
        '
        Me.lblTrokut.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblTrokut.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTrokut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTrokut.Location = New System.Drawing.Point(264, 37)
        Me.lblTrokut.Name = "lblTrokut"
        Me.lblTrokut.Size = New System.Drawing.Size(41, 13)
        Me.lblTrokut.TabIndex = 57
        Me.lblTrokut.Text = "lblTrokut"
        '
        'txtTrokut
        '
        Me.txtTrokut.EnterMoveNextControl = True
        Me.txtTrokut.Location = New System.Drawing.Point(351, 34)
        Me.txtTrokut.Name = "txtTrokut"
        Me.txtTrokut.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrokut.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrokut.Properties.MaxLength = 10
        Me.txtTrokut.Size = New System.Drawing.Size(92, 20)
        Me.txtTrokut.TabIndex = 57
        '
        'lblKapaKotaca
        '
        Me.lblKapaKotaca.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblKapaKotaca.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblKapaKotaca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKapaKotaca.Location = New System.Drawing.Point(18, 167)
        Me.lblKapaKotaca.Name = "lblKapaKotaca"
        Me.lblKapaKotaca.Size = New System.Drawing.Size(67, 13)
        Me.lblKapaKotaca.TabIndex = 16
        Me.lblKapaKotaca.Text = "lblKapaKotaca"
        '
        'txtKapaKotaca
        '
        Me.txtKapaKotaca.EnterMoveNextControl = True
        Me.txtKapaKotaca.Location = New System.Drawing.Point(102, 164)
        Me.txtKapaKotaca.Name = "txtKapaKotaca"
        Me.txtKapaKotaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKapaKotaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKapaKotaca.Properties.MaxLength = 10
        Me.txtKapaKotaca.Size = New System.Drawing.Size(92, 20)
        Me.txtKapaKotaca.TabIndex = 56
        '
        'lblPoklHladnjak
        '
        Me.lblPoklHladnjak.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPoklHladnjak.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblPoklHladnjak.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPoklHladnjak.Location = New System.Drawing.Point(18, 141)
        Me.lblPoklHladnjak.Name = "lblPoklHladnjak"
        Me.lblPoklHladnjak.Size = New System.Drawing.Size(70, 13)
        Me.lblPoklHladnjak.TabIndex = 14
        Me.lblPoklHladnjak.Text = "lblPoklHladnjak"
        '
        'txtPoklHladnjak
        '
        Me.txtPoklHladnjak.EnterMoveNextControl = True
        Me.txtPoklHladnjak.Location = New System.Drawing.Point(102, 138)
        Me.txtPoklHladnjak.Name = "txtPoklHladnjak"
        Me.txtPoklHladnjak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPoklHladnjak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPoklHladnjak.Properties.MaxLength = 10
        Me.txtPoklHladnjak.Size = New System.Drawing.Size(92, 20)
        Me.txtPoklHladnjak.TabIndex = 55
        '
        'lblPoklRezervoar
        '
        Me.lblPoklRezervoar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPoklRezervoar.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblPoklRezervoar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPoklRezervoar.Location = New System.Drawing.Point(18, 115)
        Me.lblPoklRezervoar.Name = "lblPoklRezervoar"
        Me.lblPoklRezervoar.Size = New System.Drawing.Size(79, 13)
        Me.lblPoklRezervoar.TabIndex = 12
        Me.lblPoklRezervoar.Text = "lblPoklRezervoar"
        '
        'txtPoklRezervoar
        '
        Me.txtPoklRezervoar.EnterMoveNextControl = True
        Me.txtPoklRezervoar.Location = New System.Drawing.Point(102, 112)
        Me.txtPoklRezervoar.Name = "txtPoklRezervoar"
        Me.txtPoklRezervoar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPoklRezervoar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPoklRezervoar.Properties.MaxLength = 10
        Me.txtPoklRezervoar.Size = New System.Drawing.Size(92, 20)
        Me.txtPoklRezervoar.TabIndex = 54
        '
        'lblRezervniKotac
        '
        Me.lblRezervniKotac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblRezervniKotac.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblRezervniKotac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRezervniKotac.Location = New System.Drawing.Point(18, 89)
        Me.lblRezervniKotac.Name = "lblRezervniKotac"
        Me.lblRezervniKotac.Size = New System.Drawing.Size(79, 13)
        Me.lblRezervniKotac.TabIndex = 10
        Me.lblRezervniKotac.Text = "lblRezervniKotac"
        '
        'txtRezervniKotac
        '
        Me.txtRezervniKotac.EnterMoveNextControl = True
        Me.txtRezervniKotac.Location = New System.Drawing.Point(102, 86)
        Me.txtRezervniKotac.Name = "txtRezervniKotac"
        Me.txtRezervniKotac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRezervniKotac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRezervniKotac.Properties.MaxLength = 10
        Me.txtRezervniKotac.Size = New System.Drawing.Size(92, 20)
        Me.txtRezervniKotac.TabIndex = 53
        '
        'lblKilometraza
        '
        Me.lblKilometraza.Location = New System.Drawing.Point(18, 63)
        Me.lblKilometraza.Name = "lblKilometraza"
        Me.lblKilometraza.Size = New System.Drawing.Size(65, 13)
        Me.lblKilometraza.TabIndex = 8
        Me.lblKilometraza.Text = "lblKilometraza"
        '
        'txtKilometraza
        '
        Me.txtKilometraza.EnterMoveNextControl = True
        Me.txtKilometraza.Location = New System.Drawing.Point(102, 60)
        Me.txtKilometraza.Name = "txtKilometraza"
        Me.txtKilometraza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKilometraza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKilometraza.Properties.MaxLength = 64
        Me.txtKilometraza.Size = New System.Drawing.Size(92, 20)
        Me.txtKilometraza.TabIndex = 52
        '
        'txtRezervoar
        '
        Me.txtRezervoar.EnterMoveNextControl = True
        Me.txtRezervoar.Location = New System.Drawing.Point(102, 34)
        Me.txtRezervoar.Name = "txtRezervoar"
        Me.txtRezervoar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRezervoar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRezervoar.Properties.MaxLength = 64
        Me.txtRezervoar.Size = New System.Drawing.Size(92, 20)
        Me.txtRezervoar.TabIndex = 51
        '
        'lblRezervoar
        '
        Me.lblRezervoar.Location = New System.Drawing.Point(18, 37)
        Me.lblRezervoar.Name = "lblRezervoar"
        Me.lblRezervoar.Size = New System.Drawing.Size(60, 13)
        Me.lblRezervoar.TabIndex = 6
        Me.lblRezervoar.Text = "lblRezervoar"
        '
        'txtDiz
        '
        Me.txtDiz.EnterMoveNextControl = True
        Me.txtDiz.Location = New System.Drawing.Point(102, 102)
        Me.txtDiz.Name = "txtDiz"
        Me.txtDiz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDiz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDiz.Properties.MaxLength = 13
        Me.txtDiz.Size = New System.Drawing.Size(159, 20)
        Me.txtDiz.TabIndex = 31
        '
        'lblDiz
        '
        Me.lblDiz.Location = New System.Drawing.Point(18, 105)
        Me.lblDiz.Name = "lblDiz"
        Me.lblDiz.Size = New System.Drawing.Size(24, 13)
        Me.lblDiz.TabIndex = 32
        Me.lblDiz.Text = "lblDiz"
        '
        'SVNaloziZag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(734, 662)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SVNaloziZag"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SVNaloziZag"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtServiser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVozac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVozilo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZadnjiServis.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZadnjiServis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServKnjizica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumVraceno.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumVraceno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtNapomenaKupca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeuradjeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVatrogasni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAntifriz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRadio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDizalica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRezZarulje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOgledalo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMetliceBrisaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrvaPomoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrokut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKapaKotaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoklHladnjak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoklRezervoar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRezervniKotac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKilometraza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRezervoar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDatumVraceno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumVraceno As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnServiser3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblServiser3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServiser3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnServiser2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblServiser2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServiser2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnServiser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblServiser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServiser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVozac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVozac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnVozilo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVozilo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVozilo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deZadnjiServis As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblZadnjiServis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServKnjizica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerKnjizica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblRezervniKotac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRezervniKotac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKilometraza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKilometraza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRezervoar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRezervoar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPoklHladnjak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPoklHladnjak As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPoklRezervoar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPoklRezervoar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKapaKotaca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKapaKotaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTrokut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrokut As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVatrogasni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVatrogasni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAntifriz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAntifriz As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRadio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRadio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAlat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDizalica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDizalica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblrezZarulje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRezZarulje As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOgledalo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOgledalo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMetlicebrisaca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMetliceBrisaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPrvaPomoc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrvaPomoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNapomenaKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNeuradjeno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomenaKupca As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtNeuradjeno As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiz As DevExpress.XtraEditors.TextEdit
End Class
