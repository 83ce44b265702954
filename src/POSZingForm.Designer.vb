<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSZingForm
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
        Dim QRCodeGenerator1 As DevExpress.XtraPrinting.BarCode.QRCodeGenerator = New DevExpress.XtraPrinting.BarCode.QRCodeGenerator()
        Me.QRKontrola = New DevExpress.XtraEditors.BarCodeControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lblProgress = New DevExpress.XtraEditors.LabelControl()
        Me.lblSat = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.aaaLabla = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QRKontrola
        '
        Me.QRKontrola.AutoModule = True
        Me.QRKontrola.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.QRKontrola.HorizontalAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.QRKontrola.Location = New System.Drawing.Point(18, 82)
        Me.QRKontrola.Name = "QRKontrola"
        Me.QRKontrola.Padding = New System.Windows.Forms.Padding(10, 2, 10, 0)
        Me.QRKontrola.ShowText = False
        Me.QRKontrola.Size = New System.Drawing.Size(340, 340)
        QRCodeGenerator1.CompactionMode = DevExpress.XtraPrinting.BarCode.QRCodeCompactionMode.Byte
        QRCodeGenerator1.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version06
        Me.QRKontrola.Symbology = QRCodeGenerator1
        Me.QRKontrola.TabIndex = 0
        Me.QRKontrola.Text = "HwghFdMtvZxizEPYcSK6GmA9rUDTHT4pmNErgbRfcQ47SeKgzhhx01nvp01jgZnP7xBjQIal8T7EDi0" &
    "u5hS7LQ"
        Me.QRKontrola.VerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.QRKontrola.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(337, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 41)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "V 5"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnOtkazi
        '
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(116, 429)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(124, 36)
        Me.btnOtkazi.TabIndex = 2
        Me.btnOtkazi.Text = "otkazii"
        '
        'lblTip
        '
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(12, 8)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(362, 40)
        Me.lblTip.TabIndex = 3
        Me.lblTip.Text = "lblTip"
        '
        'lblProgress
        '
        Me.lblProgress.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProgress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProgress.Location = New System.Drawing.Point(12, 50)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(362, 24)
        Me.lblProgress.TabIndex = 4
        Me.lblProgress.Text = "lblProgress"
        Me.lblProgress.Visible = False
        '
        'lblSat
        '
        Me.lblSat.Location = New System.Drawing.Point(25, 439)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(37, 13)
        Me.lblSat.TabIndex = 5
        Me.lblSat.Text = "120 sec"
        Me.lblSat.Visible = False
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        '
        'aaaLabla
        '
        Me.aaaLabla.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.aaaLabla.Location = New System.Drawing.Point(269, 439)
        Me.aaaLabla.Name = "aaaLabla"
        Me.aaaLabla.Size = New System.Drawing.Size(43, 13)
        Me.aaaLabla.TabIndex = 6
        Me.aaaLabla.Text = "120 sec"
        Me.aaaLabla.Visible = False
        '
        'POSZingForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(378, 477)
        Me.Controls.Add(Me.aaaLabla)
        Me.Controls.Add(Me.lblSat)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.QRKontrola)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSZingForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZING"
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents QRKontrola As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProgress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents aaaLabla As DevExpress.XtraEditors.LabelControl
End Class
