' Prepares and tears down a document form whose behaviour depends on the document type, user
' rights, licensing and firm settings. Load raises isLoading, merges an offline cache when
' offline, fills the lookup lists, and then applies rights-based column and field visibility. It
' resumes LayoutStavki only after all of these steps. Closing raises isLoading again and releases
' the data tables. The help button opens a help chapter chosen by document type.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository

Partial Public Class FaktureForm
	Inherits DevExpress.XtraEditors.XtraForm

	Private Sub FaktureForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		isLoading = True

		' Each table is checked for Nothing because it may never have been created; priDT is
		' disposed without first being cleared, unlike the others.
		If priDT IsNot Nothing Then
			priDT.Dispose()
		End If
		If serBrDT IsNot Nothing Then
			serBrDT.Clear()
			serBrDT.Dispose()
		End If
		If dtTenderi IsNot Nothing Then
			dtTenderi.Clear()
			dtTenderi.Dispose()
		End If

		If dtZag IsNot Nothing Then
			dtZag.Clear()
			dtZag.Dispose()
		End If
		If dtSta IsNot Nothing Then
			dtSta.Clear()
			dtSta.Dispose()
		End If
		If dtTLV IsNot Nothing Then
			dtTLV.Clear()
			dtTLV.Dispose()
		End If

	End Sub

	''' <summary>
	''' Document types not listed open no help, but the event is still cancelled.
	''' </summary>
	Private Sub FaktureForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
		Select Case Me.vrstaDokumenta
			Case VrsteDokumenata.VeleprodajneFakture
				HelpPoziv(PoglavljeHelpa.Veleprodaja_Fakture)
			Case VrsteDokumenata.MaloprodajneFakture
				HelpPoziv(PoglavljeHelpa.Maloprodaja_Fakture)
			Case VrsteDokumenata.ProizvodneFakture
				HelpPoziv(PoglavljeHelpa.Proizvodnja_Fakture)
			Case VrsteDokumenata.VeleprodajniPredracuni
				HelpPoziv(PoglavljeHelpa.Veleprodaja_Predracuni)
			Case VrsteDokumenata.MaloprodajniPredracuni
				HelpPoziv(PoglavljeHelpa.Maloprodaja_Predracuni)
			Case VrsteDokumenata.ProizvodniPredracuni
				HelpPoziv(PoglavljeHelpa.Proizvodnja_Predracuni)
		End Select
		' Cancelling stops WinForms from entering its default context-help cursor mode.
		e.Cancel = True
	End Sub

	Private Sub FaktureForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		isLoading = True
		If gOnlineOffLine = OnlineOffLine.OffLine Then
			Try
				' Any failure while merging the cached copy is swallowed, so the form still loads
				' without that cache.
				LineWin.classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy)
			Catch ex As Exception

			End Try
		End If

		' Only a zero mnuReal value clears isRealEstate; any other value sets it.
		If GetUser.UserRights(gFirmaGUID).mnuReal = 0 Then
			isRealEstate = False
		Else
			isRealEstate = True
		End If


		myPRIKAZ = 0
		PopulateCboGodina()
		PopulateTLV()
		Resursi()
		PopulateSvihComboBoxova()
		' Below 1, six profit columns are hidden and removed from the customization form, so the
		' user cannot restore them; otherwise only four regain customization and none are forced
		' visible.
		If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
			colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
			colRMS_NC.Visible = False
			colRMS_NC.VisibleIndex = -1
			colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
			colRMS_MARZA.Visible = False
			colRMS_MARZA.VisibleIndex = -1
			colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = False
			colRMS_IZLAZNV.Visible = False
			colRMS_IZLAZNV.VisibleIndex = -1
			colRMS_IZLAZMARZAV.OptionsColumn.ShowInCustomizationForm = False
			colRMS_IZLAZMARZAV.Visible = False
			colRMS_IZLAZMARZAV.VisibleIndex = -1
			colMARZA_POS.OptionsColumn.ShowInCustomizationForm = False
			colMARZA_POS2.OptionsColumn.ShowInCustomizationForm = False
			colMARZA_POS.Visible = False
			colMARZA_POS.VisibleIndex = -1
			colMARZA_POS2.Visible = False
			colMARZA_POS2.VisibleIndex = -1
		Else
			colRMS_NC.OptionsColumn.ShowInCustomizationForm = True
			colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = True
			colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = True
			colRMS_IZLAZMARZAV.OptionsColumn.ShowInCustomizationForm = True
		End If

		' For other warehouse types, the discount editor keeps its designer ReadOnly setting.
		If VrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste Then
			ceVPCPopust.Properties.ReadOnly = False
		End If

		PravaKorisnika_VidljivostPolja()


		'NEMA LICENCU ZA ELEK FAKTURE SAKRIVAMO OPCIJU Slanje pomocu eMaila kao Pomoćno platno dok korisnik ne kupi licencu
		If ImaLicencuElektronskeFakture() = False Then
			Me.cm_eMail_CC_EL.Visible = False
		End If

		' A FEFO setting of 3 locks deRokTrajanja only for the three invoice types; predracun
		' types stay editable.
		If GetFirma.PracenjeFEFO = 3 Then
			If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
				deRokTrajanja.ReadOnly = True
			End If
		End If
		' This runs last, after every visibility change; False resumes layout without forcing an
		' immediate layout pass.
		LayoutStavki.ResumeLayout(False)

	End Sub

End Class
