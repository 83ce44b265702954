<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Digitron
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.b7 = New DevExpress.XtraEditors.SimpleButton()
        Me.b8 = New DevExpress.XtraEditors.SimpleButton()
        Me.b9 = New DevExpress.XtraEditors.SimpleButton()
        Me.b4 = New DevExpress.XtraEditors.SimpleButton()
        Me.b5 = New DevExpress.XtraEditors.SimpleButton()
        Me.b6 = New DevExpress.XtraEditors.SimpleButton()
        Me.b1 = New DevExpress.XtraEditors.SimpleButton()
        Me.b2 = New DevExpress.XtraEditors.SimpleButton()
        Me.b3 = New DevExpress.XtraEditors.SimpleButton()
        Me.b0 = New DevExpress.XtraEditors.SimpleButton()
        Me.bDel = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.chkBtnKoristiSifru = New DevExpress.XtraEditors.CheckButton()
        Me.bMinus = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaslov
        '
        Me.lblNaslov.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNaslov.Location = New System.Drawing.Point(8, 10)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(74, 23)
        Me.lblNaslov.TabIndex = 0
        Me.lblNaslov.Text = "lblNaslov"
        '
        'b7
        '
        Me.b7.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b7.Appearance.Options.UseFont = True
        Me.b7.Location = New System.Drawing.Point(8, 44)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(64, 64)
        Me.b7.TabIndex = 0
        Me.b7.Text = "7"
        '
        'b8
        '
        Me.b8.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b8.Appearance.Options.UseFont = True
        Me.b8.Location = New System.Drawing.Point(78, 44)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(64, 64)
        Me.b8.TabIndex = 1
        Me.b8.Text = "8"
        '
        'b9
        '
        Me.b9.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b9.Appearance.Options.UseFont = True
        Me.b9.Location = New System.Drawing.Point(148, 44)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(64, 64)
        Me.b9.TabIndex = 2
        Me.b9.Text = "9"
        '
        'b4
        '
        Me.b4.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b4.Appearance.Options.UseFont = True
        Me.b4.Location = New System.Drawing.Point(8, 114)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(64, 64)
        Me.b4.TabIndex = 3
        Me.b4.Text = "4"
        '
        'b5
        '
        Me.b5.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b5.Appearance.Options.UseFont = True
        Me.b5.Location = New System.Drawing.Point(78, 114)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(64, 64)
        Me.b5.TabIndex = 4
        Me.b5.Text = "5"
        '
        'b6
        '
        Me.b6.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b6.Appearance.Options.UseFont = True
        Me.b6.Location = New System.Drawing.Point(148, 114)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(64, 64)
        Me.b6.TabIndex = 5
        Me.b6.Text = "6"
        '
        'b1
        '
        Me.b1.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b1.Appearance.Options.UseFont = True
        Me.b1.Location = New System.Drawing.Point(8, 184)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(64, 64)
        Me.b1.TabIndex = 6
        Me.b1.Text = "1"
        '
        'b2
        '
        Me.b2.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b2.Appearance.Options.UseFont = True
        Me.b2.Location = New System.Drawing.Point(78, 184)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(64, 64)
        Me.b2.TabIndex = 7
        Me.b2.Text = "2"
        '
        'b3
        '
        Me.b3.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b3.Appearance.Options.UseFont = True
        Me.b3.Location = New System.Drawing.Point(148, 184)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(64, 64)
        Me.b3.TabIndex = 8
        Me.b3.Text = "3"
        '
        'b0
        '
        Me.b0.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b0.Appearance.Options.UseFont = True
        Me.b0.Location = New System.Drawing.Point(78, 254)
        Me.b0.Name = "b0"
        Me.b0.Size = New System.Drawing.Size(64, 64)
        Me.b0.TabIndex = 9
        Me.b0.Text = "0"
        '
        'bDel
        '
        Me.bDel.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bDel.Appearance.Options.UseFont = True
        Me.bDel.Location = New System.Drawing.Point(148, 254)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(64, 64)
        Me.bDel.TabIndex = 10
        Me.bDel.Text = "DEL"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(8, 324)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.Appearance.Options.UseFont = True
        Me.txtSifra.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSifra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.txtSifra.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSifra.Size = New System.Drawing.Size(204, 32)
        Me.txtSifra.TabIndex = 12
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrihvati.Appearance.Options.UseFont = True
        Me.btnPrihvati.Location = New System.Drawing.Point(8, 362)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(204, 40)
        Me.btnPrihvati.TabIndex = 13
        Me.btnPrihvati.Text = "Prihvati"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOtkazi.Appearance.Options.UseFont = True
        Me.btnOtkazi.Location = New System.Drawing.Point(8, 408)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(204, 40)
        Me.btnOtkazi.TabIndex = 14
        Me.btnOtkazi.Text = "Otkaži"
        '
        'chkBtnKoristiSifru
        '
        Me.chkBtnKoristiSifru.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkBtnKoristiSifru.Appearance.Options.UseFont = True
        Me.chkBtnKoristiSifru.Location = New System.Drawing.Point(8, 455)
        Me.chkBtnKoristiSifru.Name = "chkBtnKoristiSifru"
        Me.chkBtnKoristiSifru.Size = New System.Drawing.Size(204, 40)
        Me.chkBtnKoristiSifru.TabIndex = 15
        Me.chkBtnKoristiSifru.Text = "Koristi šifru"
        '
        'bMinus
        '
        Me.bMinus.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bMinus.Appearance.Options.UseFont = True
        Me.bMinus.Location = New System.Drawing.Point(8, 254)
        Me.bMinus.Name = "bMinus"
        Me.bMinus.Size = New System.Drawing.Size(64, 64)
        Me.bMinus.TabIndex = 11
        Me.bMinus.Text = "-"
        '
        'Digitron
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bMinus)
        Me.Controls.Add(Me.chkBtnKoristiSifru)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.bDel)
        Me.Controls.Add(Me.b0)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.lblNaslov)
        Me.Name = "Digitron"
        Me.Size = New System.Drawing.Size(223, 504)
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNaslov As DevExpress.XtraEditors.LabelControl
    Friend WithEvents b7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkBtnKoristiSifru As DevExpress.XtraEditors.CheckButton
    Friend WithEvents bMinus As DevExpress.XtraEditors.SimpleButton
End Class
