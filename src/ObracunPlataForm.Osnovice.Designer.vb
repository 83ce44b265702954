Partial Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ObracunPlataForm))
        '
        'lblOsnoviceIznos
        '
        Me.lblOsnoviceIznos.Size = New System.Drawing.Size(80, 13)
        Me.lblOsnoviceIznos.TabIndex = 3
        Me.lblOsnoviceIznos.Text = "lblOsnoviceIznos"
        '
        'lblOsnovice
        '
        Me.lblOsnovice.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnovice.Appearance.Options.UseFont = True
        Me.lblOsnovice.Location = New System.Drawing.Point(17, 29)
        Me.lblOsnovice.Name = "lblOsnovice"
        Me.lblOsnovice.Size = New System.Drawing.Size(64, 13)
        Me.lblOsnovice.TabIndex = 2
        Me.lblOsnovice.Text = "lblOsnovice"
        Me.lblOsnovice.Visible = False
        '
        'LookUpOsnovice
        '
        Me.LookUpOsnovice.EnterMoveNextControl = True
        Me.LookUpOsnovice.Location = New System.Drawing.Point(17, 48)
        Me.LookUpOsnovice.Name = "LookUpOsnovice"
        Me.LookUpOsnovice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpOsnovice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpOsnovice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpOsnovice.Properties.DropDownRows = 10
        Me.LookUpOsnovice.Properties.ImmediatePopup = True
        Me.LookUpOsnovice.Properties.NullText = ""
        Me.LookUpOsnovice.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LookUpOsnovice.Properties.ShowFooter = False
        Me.LookUpOsnovice.Properties.ShowHeader = False
        Me.LookUpOsnovice.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpOsnovice.Size = New System.Drawing.Size(282, 20)
        Me.LookUpOsnovice.TabIndex = 1
        '
        'ObracunPlataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(915, 584)
        Me.Controls.Add(Me.GroupControlOsnovice)
        Me.Controls.Add(Me.GroupControlImportXML)
        Me.Controls.Add(Me.pnlZAG)
        Me.Controls.Add(Me.GroupControlFinNalog)
        Me.Controls.Add(Me.GroupControlDatumIsplate)
        Me.Controls.Add(Me.GCDodavanjeRadnika)
        Me.Controls.Add(Me.GroupControlNaknade)
        Me.Controls.Add(Me.scGlavni)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("ObracunPlataForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(858, 542)
        Me.Name = "ObracunPlataForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "obračun placa"
        CType(Me.scGlavni.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scGlavni.Panel1.ResumeLayout(False)
        CType(Me.scGlavni.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scGlavni.Panel2.ResumeLayout(False)
        CType(Me.scGlavni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scGlavni.ResumeLayout(False)
        CType(Me.rgChecks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcObracuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVObracuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_Sta.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZAG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZAG.ResumeLayout(False)
        Me.pnlZAG.PerformLayout()
        CType(Me.chkBezObustava.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSnimiSamoZaglavlje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cePLZ_SUME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_TURISTICKE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_DOBIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_KOM_IZNOS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_KOM_IZNOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_INVAL_IZNOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_DJER_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaIsplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_POREZV_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_POREZN_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_POREZ_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_NEZF_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPLZ_DATUMISPLATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_NEZR_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_PIOF_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_ZDRR_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_PIOR_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_ZDRF_POSTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPLZ_GODINA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_LICNI_ODBITAK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_OSNOV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_FOND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePLZ_DIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgEntiteti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupPLZ_MJESEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcKnjizenje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcKnjizenje.ResumeLayout(False)
        Me.pcKnjizenje.PerformLayout()
        CType(Me.txtTrosakKomore2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaKomore2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakKomore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaKomore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakInvalidi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaInvalidi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakDJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaDJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNEZR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakZDRR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakPIOR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakVODA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaVODA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNEPOG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNEPOG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakPOREZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaPOREZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNEZF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakZDRF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakPIOF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaOBUST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNETO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNETO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoRadiku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDodajRadnike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDodajRadnike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCDodavanjeRadnika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCDodavanjeRadnika.ResumeLayout(False)
        CType(Me.GroupControlFinNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlFinNalog.ResumeLayout(False)
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlNaknade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlNaknade.ResumeLayout(False)
        Me.GroupControlNaknade.PerformLayout()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgNaknadeVrste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosNaknade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpNaknade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlDatumIsplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlDatumIsplate.ResumeLayout(False)
        Me.GroupControlDatumIsplate.PerformLayout()
        CType(Me.deDatumIsplate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIsplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlImportXML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlImportXML.ResumeLayout(False)
        Me.GroupControlImportXML.PerformLayout()
        CType(Me.rgIzborImportXML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportXML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlOsnovice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlOsnovice.ResumeLayout(False)
        Me.GroupControlOsnovice.PerformLayout()
        CType(Me.rgOsnoviceVrste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosOsnovice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpOsnovice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
