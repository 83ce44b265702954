' Saves and recalculates article prices in two editing panels: one over the supplier price-list
' grid gvCjeneDobavljaca, and one over the local price list gvCijene, whose supplier rows for the
' article appear in gvCjenDobav2. Checkbox states become a status bitmask (1, 2, 4). The save
' handlers write it to the database through classCjenovnik and mirror it into the grids and cached
' DataTables. PreracunStavke and PreracunStavkeNasCjenovnik rebuild NC, margin, VPC and MPC after
' one of them is edited, and a radio group picks whether VPC or MPC drives the other. Handlers
' return early while isLoading is set.
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid


Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DevExpress.Images.ImageResourceCache
Imports LineWin.classNadjiKodArtikla.cacheArtikli
Imports LineWin.modPomocneFunkcije
Imports DevExpress.CodeParser


Imports LineWin.classPrijenos


Partial Public Class CjenDobavBeldeliaForm

#Region "Cjenovnik -> Cjenovnici dobavljača (komanda) setovanje artikala"
	''' <summary>
	''' Saves the local price-list panel: rewrites the status and code of every supplier row of the
	''' article, then updates the article's cached price row and either moves it to the inactive
	''' list or refreshes the gvCijene grid.
	''' </summary>
	Private Sub btnSnimiCjen_Click(sender As Object, e As EventArgs) Handles btnSnimiCjen.Click
		Dim vStatus As Integer
		Dim vDefStatus As Byte = 0
		Dim x As Integer = 0
		Dim gv As ColumnView = CType(GControl.FocusedView, ColumnView)
		' Bits add up independently, e.g. agreed plus fixed selling price gives 1 + 4 = 5.
		If chkDogovorenaCijenaCjen.Checked Then vDefStatus += 1
		If chkReferentnaCijenaCjen.Checked Then vDefStatus += 2
		If chkProdajnaCijenaFiksiranaCjen.Checked Then vDefStatus += 4
		' Without a real focused data row there is no SKC_SIFRA to look up in cacheSkladCijene
		' later, so the handler stops before touching anything.
		If gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
			modPomocneFunkcije.WarningMessage("Nešto nije u redu sa artiklom u lokalnom cjenovniku! Molimo zatvorite prozor izmjena pa pokušajte ponovo snimiti izmjene na ovom artiklu.")
			Exit Sub
		End If
		' The row whose CD_ID equals lblReferentniID takes the panel's bitmask; every other row
		' keeps its own status.
		For i As Integer = 0 To gvCjenDobav2.RowCount - 1
			vStatus = CInt(gvCjenDobav2.GetRowCellValue(i, colCD_FIKSNANC2))
			Dim CD_ID As Integer = CInt(gvCjenDobav2.GetRowCellValue(i, colCD_ID2))
			If gvCjenDobav2.GetRowCellValue(i, colCD_ID2) <> CInt(lblReferentniID.Text) Then
				' For statuses 0–7, these four values are the ones with bit 2 set, so subtracting
				' 2 clears only the reference flag, e.g. 6 becomes 4 and 5 stays 5.
				If vStatus = 2 Or vStatus = 3 Or vStatus = 6 Or vStatus = 7 Then
					vStatus -= 2
				End If
			Else
				vStatus = vDefStatus
			End If
			' Mirrors the new status into the focused grid view; a failed lookup or write is
			' swallowed, so the database update below still runs.
			gv.BeginUpdate()
			x = 0
			Try
				x = gv.LocateByValue(x, colCD_ID, CD_ID)
				If (x <> DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
					Dim source_row_idx As Integer = gv.GetDataSourceRowIndex(x)
					gvCjeneDobavljaca.SetRowCellValue(x, colCD_FIKSNANC, vStatus)
					If CD_ID = CInt(lblReferentniID.Text) Then
						' The row handle stored in lblRowHandleCjenDobav2 is used as-is for the
						' code, not the handle located by CD_ID.
						gvCjeneDobavljaca.SetRowCellValue(CInt(lblRowHandleCjenDobav2.Text), colCD_SIFRA, lbnSifraCjen.Text)
					End If
				End If
			Catch
			End Try
			gv.EndUpdate()
			' Rows.Find relies on CD_ID being the table's primary key.
			If puniCjenovnikDobavljacaDT IsNot Nothing Then
				Dim row As DataRow = puniCjenovnikDobavljacaDT.Rows.Find(CD_ID)
				row("CD_FIKSNANC") = vStatus
				If CD_ID = CInt(lblReferentniID.Text) Then
					row("CD_SIFRA") = lbnSifraCjen.Text
				End If
			End If
			' The reference row is saved with the code from lbnSifraCjen; other rows are saved
			' with the code already in their own grid cell.
			If CD_ID = CInt(lblReferentniID.Text) Then
				If chkPrenesiDogovorenuuCjenDobav.Checked Then
					' NC from ceNCCjen is written only when the transfer checkbox is on and this
					' row is the one focused in gvCjenDobav2; otherwise only code and status are
					' saved.
					If gvCjenDobav2.GetFocusedRowCellValue(colCD_ID2) = CD_ID Then
						classCjenovnik.CD_AzurirajJedanArtikal_SifraNCStatus(CD_ID, lbnSifraCjen.Text, CShort(vStatus), CDec(ceNCCjen.EditValue))
						gvCjenDobav2.SetFocusedRowCellValue(colCD_NCNETO2, ceNCCjen.EditValue)
					Else
						classCjenovnik.CD_AzurirajSamoSifru_i_Status(CD_ID, lbnSifraCjen.Text, CShort(vStatus))
					End If
				Else
					classCjenovnik.CD_AzurirajSamoSifru_i_Status(CD_ID, lbnSifraCjen.Text, CShort(vStatus))
				End If
				gvCjenDobav2.SetRowCellValue(i, colCD_SIFRA2, lbnSifraCjen.Text)
			Else
				If chkPrenesiDogovorenuuCjenDobav.Checked Then
					If gvCjenDobav2.GetFocusedRowCellValue(colCD_ID2) = CD_ID Then
						classCjenovnik.CD_AzurirajJedanArtikal_SifraNCStatus(CD_ID, gvCjenDobav2.GetRowCellValue(i, colCD_SIFRA2), CShort(vStatus), CDec(ceNCCjen.EditValue))
						gvCjenDobav2.SetFocusedRowCellValue(colCD_NCNETO2, ceNCCjen.EditValue)
					Else
						classCjenovnik.CD_AzurirajSamoSifru_i_Status(CD_ID, gvCjenDobav2.GetRowCellValue(i, colCD_SIFRA2), CShort(vStatus))
					End If
				Else
					classCjenovnik.CD_AzurirajSamoSifru_i_Status(CD_ID, gvCjenDobav2.GetRowCellValue(i, colCD_SIFRA2), CShort(vStatus))
				End If
			End If
			' Writes the final status back to gvCjenDobav2, so reopening the panel shows the
			' cleared reference bits.
			gvCjenDobav2.SetRowCellValue(i, colCD_FIKSNANC2, vStatus)
		Next
		' Commits the in-memory edits made to the cached supplier table in the loop.
		If puniCjenovnikDobavljacaDT IsNot Nothing Then puniCjenovnikDobavljacaDT.AcceptChanges()
		' cacheSkladCijene is keyed by storage and article code, taken here from the focused
		' gvCijene row.
		Dim row3 As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find({SkladisteCijena, gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)})
		If row3 IsNot Nothing Then
			' Marks the row unchanged before the new values are assigned, so afterwards its
			' modified state holds only these assignments.
			row3.AcceptChanges()
			row3("SKC_NC") = ceNCCjen.EditValue
			row3("SKC_CIJENABEZ") = ceVPCCjen.EditValue
			row3("SKC_CIJENASA") = ceMPCCjen.EditValue
			row3("SKC_STANJE") = vDefStatus
			row3("SKC_AKTIVNO") = chkAktivan.Checked
			' If the save returns False, nothing else changes and the panel stays open.
			If classCjenovnik.SnimiBezWriteXML(row3) = True Then
				gCIJENENISUOSVJEZENE = True
				' An article saved as inactive is copied into the inactive table, or into
				' tmpNeaktivniDT when that table is not loaded. It is then removed from both the
				' grid's source table and the cache.
				If chkAktivan.Checked = False Then
					Dim row4 As DataRow = gvCijene.GetFocusedDataRow()
					If neaktivniArtikliDT IsNot Nothing Then
						neaktivniArtikliDT.ImportRow(row4)
					Else
						tmpNeaktivniDT.ImportRow(row4)
					End If
					' Removal uses the data source index, not the grid handle, because sorting or
					' filtering makes the two differ.
					CType(GCCijene.DataSource, DataTable).Rows.RemoveAt(gvCijene.GetFocusedDataSourceRowIndex())
					classCjenovnik.cacheSkladCijene.Rows.Remove(row3)
					' Tab captions show the current row counts of the active and inactive lists.
					xTP1.Text = $"{LR(3093, -1)} ({CType(GCCijene.DataSource, DataTable).Rows.Count}) "
					If neaktivniArtikliDT IsNot Nothing Then
						xTP3.Text = $"{LR(3222, -1)} ({neaktivniArtikliDT.Rows.Count}) "
					End If
				Else
					' Grid values use the same precisions as the editors: gNC for NC, gZ for VPC,
					' 2 for MPC, gZ + 1 for the margin.
					gvCijene.SetFocusedRowCellValue(colSKC_NC, FMDec(CDec(ceNCCjen.EditValue), gNC))
					gvCijene.SetFocusedRowCellValue(colSKC_CIJENABEZ, FMDec(CDec(ceVPCCjen.EditValue), gZ))
					gvCijene.SetFocusedRowCellValue(colSKC_CIJENASA, FMDec(CDec(ceMPCCjen.EditValue), 2))
					gvCijene.SetFocusedRowCellValue(colSKC_MARZA, FMDec(CDec(ceMarzaPosCjen.EditValue), gZ + 1))
					gvCijene.SetFocusedRowCellValue(colSKC_STANJE, vDefStatus)
					gvCijene.SetFocusedRowCellValue(colSKC_AKTIVNO, chkAktivan.Checked)
				End If
				gcSetovanjeArtiklaCjen.Visible = False
			End If
		Else
			' Reached only when the article has no row in cacheSkladCijene.
			ErrorMessage("Izmjene se nisu snimile u bazu! Molimo zatvorite prozor izmjene pa pokušajte ponovo.")
		End If
	End Sub

	Private Sub btnOtkaziSetovanje_Click(sender As Object, e As EventArgs) Handles btnOtkaziSetovanje.Click
		gcSetovanjeArtikla.Visible = False
	End Sub
#End Region

#Region "Cjenovnik -> cijene dobavljača (prozor)"
	''' <summary>
	''' Saves the supplier-row panel for the row focused in gvCjeneDobavljaca, then copies the
	''' rounded editor values into that row.
	''' </summary>
	Private Sub btnSnimiSetovanje_Click(sender As Object, e As EventArgs) Handles btnSnimiSetovanje.Click
		Dim vDefStatus As Byte = 0 ' 1= Defaultna cijena, 2 = ReferentnaCijena, 4 = Prod. Fiksna cijena
		If chkDogovorenaCijena.Checked Then vDefStatus += 1
		If chkReferentnaCijena.Checked Then vDefStatus += 2
		If chkProdajnaCijenaFiksirana.Checked Then vDefStatus += 4
		classCjenovnik.CD_AzurirajSamoJedanArtikalCjenovnika(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_ID), gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_SIFRA), gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_NAZIV),
										  CDec(ceNC.EditValue), CDec(cePopust.EditValue), CDec(ceMarza.EditValue), CDec(ceVPC.EditValue), CDec(ceMPC.EditValue), vDefStatus)
		' NCNETO is updated in the grid from ceNCNeto, though it is not among the values passed to
		' the save call.
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_NC, FMDec(CDec(ceNC.EditValue), gNC))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_POPUSTPOS, FMDec(CDec(cePopust.EditValue), gZ + 1))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_NCNETO, FMDec(CDec(ceNCNeto.EditValue), gNC))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_MARZAPOS, FMDec(CDec(ceMarza.EditValue), gZ + 1))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_CIJENABEZ, FMDec(CDec(ceVPC.EditValue), gZ))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_CIJENASA, FMDec(CDec(ceMPC.EditValue), 2))
		gvCjeneDobavljaca.SetFocusedRowCellValue(colCD_FIKSNANC, vDefStatus)
		gcSetovanjeArtikla.Visible = False
	End Sub
#End Region

#Region "Cjenovnik -> Cjenovnici dobavljača (prozor)"
	''' <summary>
	''' NC can be edited only while the agreed-price box is checked.
	''' </summary>
	Private Sub chkDogovorenaCijena_CheckedChanged(sender As Object, e As EventArgs) Handles chkDogovorenaCijena.CheckedChanged
		If isLoading Then Return
		ceNC.Enabled = chkDogovorenaCijena.Checked

		' Unchecking the box restores the loaded NC, discount, net NC and margin, then
		' recalculates as if NC had been edited.
		If Not chkDogovorenaCijena.Checked AndAlso ceNC.EditValue <> ucitanaNC Then
			ceNC.EditValue = FMDec(ucitanaNC, gNC)
			cePopust.EditValue = FMDec(ucitaniPopust, gZ + 1)
			ceNCNeto.EditValue = FMDec(ucitanaNCNeto, gNC)
			ceMarza.EditValue = FMDec(ucitanaMarza, gZ + 1)
			PreracunStavke(ceNC)
		End If
	End Sub

	''' <summary>
	''' Same as the supplier-panel handler, for the local price-list panel.
	''' </summary>
	Private Sub chkDogovorenaCijenaCjen_CheckedChanged(sender As Object, e As EventArgs) Handles chkDogovorenaCijenaCjen.CheckedChanged
		If isLoading Then Return
		ceNCCjen.Enabled = chkDogovorenaCijenaCjen.Checked

		If Not chkDogovorenaCijenaCjen.Checked AndAlso ceNCCjen.EditValue <> ucitanaNC Then
			ceNCCjen.EditValue = FMDec(ucitanaNC, gNC)
			cePopustPosCjen.EditValue = FMDec(ucitaniPopust, gZ + 1)
			ceNCNetoCjen.EditValue = FMDec(ucitanaNCNeto, gNC)
			ceMarzaPosCjen.EditValue = FMDec(ucitanaMarza, gZ + 1)
			PreracunStavkeNasCjenovnik(ceNCCjen)
		End If
		' The transfer option is enabled only with an agreed price; unchecking it here stops
		' btnSnimiCjen_Click from writing ceNCCjen into the supplier list.
		If chkDogovorenaCijenaCjen.Checked = True Then
			chkPrenesiDogovorenuuCjenDobav.Enabled = True
		Else
			chkPrenesiDogovorenuuCjenDobav.Enabled = False
			chkPrenesiDogovorenuuCjenDobav.Checked = False
		End If
	End Sub

	Private Sub chkReferentnaCijenaCjen_CheckedChanged(sender As Object, e As EventArgs) Handles chkReferentnaCijenaCjen.CheckedChanged
	End Sub


#End Region

#Region "Nas Cjenovnik -> cijene dobavljača (prozor) "

	''' <summary>
	''' Index 0 means VPC is entered and MPC derived; otherwise MPC is entered. Tab order follows
	''' the editable field.
	''' </summary>
	Private Sub rgNacinCijenaCjen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgNacinCijenaCjen.SelectedIndexChanged
		If isLoading Then Return
		If rgNacinCijenaCjen.SelectedIndex = 0 Then
			ceVPCCjen.TabStop = True
			ceMPCCjen.TabStop = False
		Else
			ceVPCCjen.TabStop = False
			ceMPCCjen.TabStop = True
		End If
	End Sub
#End Region

#Region "Cjenovnik -> cijene dobavljača (prozor) "

	Private Sub rgNacinCijena_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgNacinCijena.SelectedIndexChanged
		If isLoading Then Return
		If rgNacinCijena.SelectedIndex = 0 Then
			ceVPC.TabStop = True
			ceMPC.TabStop = False
		Else
			ceVPC.TabStop = False
			ceMPC.TabStop = True
		End If
	End Sub
#End Region

#Region "Funkcije"

	''' <summary>
	''' Recalculates the local price-list editors after one changes. The switch handles the edited
	''' field, and the block after it always re-derives the dependent price and the margin from the
	''' price that drives the current mode.
	''' </summary>
	Private Sub PreracunStavkeNasCjenovnik(sender As Object)
		Dim _NC As Decimal = CDec(ceNCCjen.EditValue) 'na sa popustom
		Dim _Popust As Decimal = 0
		Dim _Marza As Decimal = CDec(ceMarzaPosCjen.EditValue)
		Dim _PorezMarza As Decimal = 0
		Dim _VPC As Decimal = CDec(ceVPCCjen.EditValue)
		Dim _MPC As Decimal = CDec(ceMPCCjen.EditValue)
		Dim _stopaPPMarza As Decimal = 0
		Dim _PorezMarzaUkl As Decimal = 0

		' Any nonzero tariff in lblTarifaCjen applies a 17 percent rate; zero applies none.
		If CInt(lblTarifaCjen.Text) = 0 Then
			_stopaPPMarza = 0
		Else
			_stopaPPMarza = 17
		End If

		' Dispatches on the sender's control name, so the caller must pass one of the four
		' editors.
		Select Case LCase(sender.name)
			Case "cenccjen"
				' With a fixed selling price, VPC stays put and only the margin follows NC, e.g.
				' NC 80 and VPC 100 give (100 − 80) / 80 × 100 = 25.
				If chkProdajnaCijenaFiksiranaCjen.Checked = True Then
					'Ako je prodajna cijena fiksirana
					If _NC = 0 Then
						_Marza = FMDec(0, gZ + 1)
					Else
						_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
					End If
				Else
					' A non-empty article group replaces the entered margin with the group's
					' AGP_MARZA.
					If lblGrupaArtikla.Text <> "" Then
						_Marza = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(lblGrupaArtikla.Text).Item("AGP_MARZA")
					End If
					_Popust = 0
					' VPC = NC plus margin percent, e.g. NC 100 and margin 20 give VPC 120.00 with
					' gZ = 2.
					_PorezMarza = _NC * _Marza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_VPC = _NC + _PorezMarza
					_VPC = FMDec(_VPC, gZ)
					'Po defaultu, MPC = VPC + PP
					If rgNacinCijenaCjen.SelectedIndex = 1 Then
						'Ako sam kroz MPC, izracunaj PP i VPC
						_PorezMarza = _VPC * _stopaPPMarza / 100
						_PorezMarza = FMDec(_PorezMarza, gZ)
						_MPC = _VPC + _PorezMarza
						_MPC = FMDec(_MPC, 2)
					End If
				End If
			Case "cemarzaposcjen"
				_PorezMarza = _NC * _Marza / 100
				_PorezMarza = FMDec(_PorezMarza, gZ)
				_VPC = _NC + _PorezMarza
				_VPC = FMDec(_VPC, gZ)
				'Po defaultu, MPC = VPC + PP
				If rgNacinCijenaCjen.SelectedIndex = 1 Then
					'Ako sam kroz MPC, izracunaj PP i VPC
					_PorezMarza = _VPC * _stopaPPMarza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_MPC = _VPC + _PorezMarza
					_MPC = FMDec(_MPC, 2)
				End If
			Case "cevpccjen"
				'Po defaultu, MPC = VPC + PP
				If rgNacinCijenaCjen.SelectedIndex = 1 Then
					'Ako sam kroz MPC, izracunaj PP i VPC
					_PorezMarza = _VPC * _stopaPPMarza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_MPC = _VPC + _PorezMarza
					_MPC = FMDec(_MPC, 2)
				End If
			' In VPC mode an entered MPC is reduced to VPC by removing the rate, e.g. 117 × 17 /
			' 117 = 17, leaving VPC 100. The −100 check only guards the division.
			Case "cempccjen"
				'ako sam kroz MPC, izracunaj PP i VPC
				If rgNacinCijenaCjen.SelectedIndex <> 1 Then
					If _stopaPPMarza = -100 Then
						_PorezMarza = 0
					Else
						_PorezMarza = _MPC * _stopaPPMarza / (_stopaPPMarza + 100)
					End If
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_VPC = _MPC - _PorezMarza
					_VPC = FMDec(_VPC, gZ)
				End If
		End Select

		' MPC mode: MPC is rounded with Zaokruzi and VPC recomputed from it, e.g. MPC 117 at 17
		' percent gives VPC 100.00, and with NC 80 the margin is 25.
		If rgNacinCijenaCjen.SelectedIndex = 1 Then
			_MPC = classServisiRM.Zaokruzi(_MPC, 2, "")
			_VPC = FMDec(_MPC / (1 + _stopaPPMarza / 100), gZ)
			If _NC = 0 Then
				_Marza = FMDec(0, gZ + 1)
			Else
				_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
			End If
		Else
			' VPC mode: MPC is always rebuilt from VPC, e.g. VPC 120 gives 120 + 20.4 = 140.40, so
			' an MPC entered in this mode ends up re-derived.
			_PorezMarzaUkl = _VPC * _stopaPPMarza / 100
			_PorezMarzaUkl = FMDec(_PorezMarzaUkl, 10)

			_MPC = _VPC + _PorezMarzaUkl
			_MPC = FMDec(_MPC, 2)
			If _NC = 0 Then
				_Marza = FMDec(0, gZ + 1)
			Else
				_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
			End If
		End If

		' NC is written back with gZ decimals here, while the restore handlers use gNC.
		ceNCCjen.EditValue = FMDec(_NC, gZ)
		ceMarzaPosCjen.EditValue = FMDec(_Marza, gZ + 1)
		ceVPCCjen.EditValue = FMDec(_VPC, gZ)
		ceMPCCjen.EditValue = FMDec(_MPC, 2)
	End Sub


	''' <summary>
	''' Same calculation for the supplier-row panel. The rate is 17 percent only when lblTarifa is
	''' "E", and no group margin is looked up.
	''' </summary>
	Private Sub PreracunStavke(sender As Object)
		Dim _NC As Decimal = CDec(ceNC.EditValue) 'na sa popustom
		Dim _Popust As Decimal = 0
		Dim _Marza As Decimal = CDec(ceMarza.EditValue)
		Dim _PorezMarza As Decimal = 0
		Dim _VPC As Decimal = CDec(ceVPC.EditValue)
		Dim _MPC As Decimal = CDec(ceMPC.EditValue)
		Dim _stopaPPMarza As Decimal = 0
		Dim _PorezMarzaUkl As Decimal = 0

		If lblTarifa.Text = "E" Then
			_stopaPPMarza = 17
		Else
			_stopaPPMarza = 0
		End If
		' Case names match the supplier-panel editors; the MPC-mode and VPC-mode tail below works
		' as in PreracunStavkeNasCjenovnik.
		Select Case LCase(sender.name)
			Case "cenc"
				If chkProdajnaCijenaFiksirana.Checked = True Then
					'Ako je prodajna cijena fiksirana
					If _NC = 0 Then
						_Marza = FMDec(0, gZ + 1)
					Else
						_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
					End If
				Else
					_Popust = 0
					_PorezMarza = _NC * _Marza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_VPC = _NC + _PorezMarza
					_VPC = FMDec(_VPC, gZ)
					'Po defaultu, MPC = VPC + PP
					If rgNacinCijena.SelectedIndex = 1 Then
						'Ako sam kroz MPC, izracunaj PP i VPC
						_PorezMarza = _VPC * _stopaPPMarza / 100
						_PorezMarza = FMDec(_PorezMarza, gZ)
						_MPC = _VPC + _PorezMarza
						_MPC = FMDec(_MPC, 2)
					End If
				End If
			Case "cemarza"
				_PorezMarza = _NC * _Marza / 100
				_PorezMarza = FMDec(_PorezMarza, gZ)
				_VPC = _NC + _PorezMarza
				_VPC = FMDec(_VPC, gZ)
				'Po defaultu, MPC = VPC + PP
				If rgNacinCijena.SelectedIndex = 1 Then
					'Ako sam kroz MPC, izracunaj PP i VPC
					_PorezMarza = _VPC * _stopaPPMarza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_MPC = _VPC + _PorezMarza
					_MPC = FMDec(_MPC, 2)
				End If
			Case "cevpc"
				'Po defaultu, MPC = VPC + PP
				If rgNacinCijena.SelectedIndex = 1 Then
					'Ako sam kroz MPC, izracunaj PP i VPC
					_PorezMarza = _VPC * _stopaPPMarza / 100
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_MPC = _VPC + _PorezMarza
					_MPC = FMDec(_MPC, 2)
				End If
			Case "cempc"
				'ako sam kroz MPC, izracunaj PP i VPC
				If rgNacinCijena.SelectedIndex <> 1 Then
					If _stopaPPMarza = -100 Then
						_PorezMarza = 0
					Else
						_PorezMarza = _MPC * _stopaPPMarza / (_stopaPPMarza + 100)
					End If
					_PorezMarza = FMDec(_PorezMarza, gZ)
					_VPC = _MPC - _PorezMarza
					_VPC = FMDec(_VPC, gZ)
				End If
		End Select

		' MPC mode re-derives VPC from the rounded MPC; otherwise MPC is rebuilt from VPC.
		If rgNacinCijena.SelectedIndex = 1 Then
			_MPC = classServisiRM.Zaokruzi(_MPC, 2, "")
			_VPC = FMDec(_MPC / (1 + _stopaPPMarza / 100), gZ)
			If _NC = 0 Then
				_Marza = FMDec(0, gZ + 1)
			Else
				_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
			End If
		Else
			_PorezMarzaUkl = _VPC * _stopaPPMarza / 100
			_PorezMarzaUkl = FMDec(_PorezMarzaUkl, 10)

			_MPC = _VPC + _PorezMarzaUkl
			_MPC = FMDec(_MPC, 2)
			If _NC = 0 Then
				_Marza = FMDec(0, gZ + 1)
			Else
				_Marza = FMDec(((_VPC - _NC) / _NC * 100), gZ + 1)
			End If
		End If

		' Editors receive the same precisions the save handler later writes to the grid.
		ceNC.EditValue = FMDec(_NC, gZ)
		ceMarza.EditValue = FMDec(_Marza, gZ + 1)
		ceVPC.EditValue = FMDec(_VPC, gZ)
		ceMPC.EditValue = FMDec(_MPC, 2)
	End Sub
#End Region

End Class
