<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CirkularnaPismaForm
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
        Me.txtTrazi = New DevExpress.XtraEditors.TextEdit()
        Me.btnTrazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREDMET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtBROJ = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDATUM = New DevExpress.XtraEditors.DateEdit()
        Me.lblPredmet = New DevExpress.XtraEditors.LabelControl()
        Me.txtPREDMET = New DevExpress.XtraEditors.TextEdit()
        Me.meTEKST = New DevExpress.XtraEditors.MemoEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBROJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDATUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPREDMET.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meTEKST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTrazi
        '
        Me.txtTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTrazi.Location = New System.Drawing.Point(12, 12)
        Me.txtTrazi.Name = "txtTrazi"
        Me.txtTrazi.Size = New System.Drawing.Size(250, 20)
        Me.txtTrazi.TabIndex = 0
        '
        'btnTrazi
        '
        Me.btnTrazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTrazi.Location = New System.Drawing.Point(268, 10)
        Me.btnTrazi.Name = "btnTrazi"
        Me.btnTrazi.Size = New System.Drawing.Size(85, 23)
        Me.btnTrazi.TabIndex = 1
        Me.btnTrazi.Text = "Traži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(340, 474)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBROJ, Me.colDATUM, Me.colPREDMET, Me.colID})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colBROJ
        '
        Me.colBROJ.Caption = "Broj"
        Me.colBROJ.FieldName = "BROJ"
        Me.colBROJ.Name = "colBROJ"
        Me.colBROJ.Visible = True
        Me.colBROJ.VisibleIndex = 0
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "Datum"
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 1
        '
        'colPREDMET
        '
        Me.colPREDMET.Caption = "Predmet"
        Me.colPREDMET.FieldName = "PREDMET"
        Me.colPREDMET.Name = "colPREDMET"
        Me.colPREDMET.Visible = True
        Me.colPREDMET.VisibleIndex = 2
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'lblBroj
        '
        Me.lblBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBroj.Location = New System.Drawing.Point(364, 15)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(60, 13)
        Me.lblBroj.TabIndex = 3
        Me.lblBroj.Text = "Broj"
        '
        'txtBROJ
        '
        Me.txtBROJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBROJ.Location = New System.Drawing.Point(430, 12)
        Me.txtBROJ.Name = "txtBROJ"
        Me.txtBROJ.Size = New System.Drawing.Size(120, 20)
        Me.txtBROJ.TabIndex = 4
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.Location = New System.Drawing.Point(564, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 13)
        Me.lblDatum.TabIndex = 5
        Me.lblDatum.Text = "Datum"
        '
        'deDATUM
        '
        Me.deDATUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDATUM.Location = New System.Drawing.Point(620, 12)
        Me.deDATUM.Name = "deDATUM"
        Me.deDATUM.Size = New System.Drawing.Size(110, 20)
        Me.deDATUM.TabIndex = 6
        '
        'lblPredmet
        '
        Me.lblPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPredmet.Location = New System.Drawing.Point(364, 41)
        Me.lblPredmet.Name = "lblPredmet"
        Me.lblPredmet.Size = New System.Drawing.Size(60, 13)
        Me.lblPredmet.TabIndex = 7
        Me.lblPredmet.Text = "Predmet"
        '
        'txtPREDMET
        '
        Me.txtPREDMET.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPREDMET.Location = New System.Drawing.Point(430, 38)
        Me.txtPREDMET.Name = "txtPREDMET"
        Me.txtPREDMET.Size = New System.Drawing.Size(418, 20)
        Me.txtPREDMET.TabIndex = 8
        '
        'meTEKST
        '
        Me.meTEKST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meTEKST.Location = New System.Drawing.Point(364, 66)
        Me.meTEKST.Name = "meTEKST"
        Me.meTEKST.Size = New System.Drawing.Size(484, 448)
        Me.meTEKST.TabIndex = 9
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(12, 526)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(85, 23)
        Me.btnNovi.TabIndex = 10
        Me.btnNovi.Text = "Novo"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(103, 526)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 11
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(194, 526)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(85, 23)
        Me.btnBrisi.TabIndex = 12
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(285, 526)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintaj.TabIndex = 13
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnEmail
        '
        Me.btnEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEmail.Location = New System.Drawing.Point(376, 526)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(85, 23)
        Me.btnEmail.TabIndex = 14
        Me.btnEmail.Text = "E-mail"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(763, 526)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "Izlaz"
        '
        'CirkularnaPismaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 560)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnEmail)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.meTEKST)
        Me.Controls.Add(Me.txtPREDMET)
        Me.Controls.Add(Me.lblPredmet)
        Me.Controls.Add(Me.deDATUM)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtBROJ)
        Me.Controls.Add(Me.lblBroj)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnTrazi)
        Me.Controls.Add(Me.txtTrazi)
        Me.Name = "CirkularnaPismaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cirkularna pisma"
        CType(Me.txtTrazi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBROJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDATUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPREDMET.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meTEKST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtTrazi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnTrazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPREDMET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBROJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDATUM As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPredmet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPREDMET As DevExpress.XtraEditors.TextEdit
    Friend WithEvents meTEKST As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
