' Partial class of the calculation-document form: the constructor, closing cleanup, the help
' button and keyboard shortcuts. The constructor takes the document type and warehouse type, makes
' sure the classRMOffLine structure exists, and builds the three layout file paths before
' LoadUserSettings runs. It then sets display, edit and mask formats on grid columns and editors
' from the precision values gK, gNC and gZ, and hides or emphasises fields by license and
' warehouse type. FormClosing raises isLoading and releases the form's tables. KeyDown handles
' Ctrl+P everywhere; F9, F8 and F12 work only while the item panel pnlSta is visible.
Imports DevExpress.Data.Filtering
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports ICSharpCode.SharpZipLib
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraTreeList

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Four labels, each made of two LR results joined by a hyphen; the first two lowercase the
    ''' second part, and the trailing comments show the text each entry yields.
    ''' </summary>
    Private nizComboInfoFakt() As String = {
        LR(1142, -1) & "-" & LR(596, -1).ToLower, '"Otpremnica-vp"
        LR(1143, -1) & "-" & LR(596, -1).ToLower, '"Ponuda-vp"
        LR(1142, -1) & "-" & LR(2177, -1), '"Otpremnica-mp"
        LR(1143, -1) & "-" & LR(2177, -1) '"Ponuda-mp"
    }
    ''' <summary>
    ''' Starts True and is set back to True in FormClosing before the tables are disposed.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' All three paths are filled in the constructor, under the user's Documents folder.
    ''' </summary>
    Private putDoXMLZag As String = "" 'veličina kolona (zaglavlje)
    Private putDoXMLSta As String = "" 'veličina kolona (stavke)
    Private putDoLayoutStavki As String = ""
    Private bMijenjaoLayoutStavki As Boolean = False
    Dim dtZag As New DataTable
    Dim dtSta As New DataTable
    Dim myPRIKAZ As Short = 0
    Private trenutnoPravo As Short = 2
    Private dtTLV As New DataTable
    Private _Konto As Short = 0
    Dim dtTenderi As New DataTable
    Private myBarKodMultiplikator As Integer = 1
    Private myOldSifra As String = String.Empty
    Private myUneseniBarKod As String = String.Empty

    Private xDTGodine As New DataTable("Godine")
    Private bDodaoGodineKol As Boolean = False

    Private _TrenutnaGrupnaMarza As Decimal = 0
    Private _TrenutnaMinMarzaCjenovnika As Decimal = 0
    Private bMozeClickKurs_i_Zavisni As Boolean = False
    Private trenutniDelegatKonta As String = ""
    Private trenutnidelegatPartner As String = ""
    Private partnerKnjigaKIF As Short = 0
    Private partnerKnjigaKUF As Short = 0
    Private partnerPorukaUpozorenja As String = ""
    Private partnerTipPartnera As String = ""
    Private myOldVrijednost As Decimal = 0
    Private jesamPlus As Boolean = False

    ''' <summary>
    ''' The order matters: the designer controls must exist, and the document and warehouse types
    ''' must be stored, before the formatting and appearance steps that use them.
    ''' </summary>
    Public Sub New(_vd As WLib.VrsteDokumenata, _vs As WLib.VrsteSkladista)
        ' Ovaj poziv je potreban designeru.
        InitializeComponent()

        ' The structure is created only when cachoRM_Created is False, so later forms reuse what
        ' an earlier one created.
        If Not classRMOffLine.cachoRM_Created Then
            classRMOffLine.CreateStructure()
        End If

        vrstaDokumenta = _vd
        VrstaSkladista = _vs
        ' Initial input mode comes from the user's setting; F9 in KeyDown toggles it for this form
        ' only.
        bUnosPoKataloskom = modMain.GetUser.UnosPoKataloskom
        ' The paths are assigned before LoadUserSettings is called, so they are already set when
        ' it runs.
        putDoXMLZag = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KalkZag.xml"
        putDoXMLSta = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KalkSta.xml"
        putDoLayoutStavki = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KalkLayout.xml"
        LoadUserSettings()

        ' The row colour of TLV is captured before anything changes it, so the default can be
        ' restored later.
        _DefBGColor = TLV.Appearance.Row.BackColor

        'ovo je samo da bi u Designeru bolje vidjeo ostatak forme (visina je 100%).
        TableLayout.Dock = DockStyle.Fill
        ' Both panels get the same origin and the full client size, so they overlap; KeyDown uses
        ' pnlSta.Visible to tell which one is active.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)
        pnlSta.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)

        ' Each format is "n" plus a digit count: quantities use gK, prices gNC and amounts gZ.
        ' With gZ = 2, the tax column gets "n" & 5 = "n5", while the discount percentage stays
        ' fixed at "n4".
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK.ToString
        colRMS_FC.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_MARZA.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_POPUSTPOS.DisplayFormat.FormatString = "n4"
        colRMS_POPUSTV.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_POREZ.DisplayFormat.FormatString = "n" & (gZ + 3).ToString

        ' The second column set gets exactly the same formats, so both grids show values with
        ' matching decimals.
        colRMS_ULAZ2.DisplayFormat.FormatString = "n" & gK.ToString
        colRMS_FC2.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_ZAVISNI_NIV2.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_NC2.DisplayFormat.FormatString = "n" & gNC.ToString
        colRMS_MARZA2.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_VPC2.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_POPUSTPOS2.DisplayFormat.FormatString = "n4"
        colRMS_POPUSTV2.DisplayFormat.FormatString = "n" & gZ.ToString
        colRMS_POREZ2.DisplayFormat.FormatString = "n" & (gZ + 3).ToString

        ' Each editor gets the same digit count in DisplayFormat, EditFormat, Mask and Precision,
        ' so a value keeps its decimals when shown, when edited and when typed. If one of these is
        ' changed alone, they stop matching.
        ceKolicinaA.Properties.DisplayFormat.FormatString = "n" & gK.ToString
        ceKolicinaA.Properties.EditFormat.FormatString = "n" & gK.ToString
        CType(ceKolicinaA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gK.ToString
        ceKolicinaA.Properties.Precision = gK

        ' The coefficient uses a fixed three decimals and does not depend on the global precision
        ' values.
        ceKoeficijentKolicineA.Properties.DisplayFormat.FormatString = "n3"
        ceKoeficijentKolicineA.Properties.EditFormat.FormatString = "n3"
        CType(ceKoeficijentKolicineA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n3"
        ceKoeficijentKolicineA.Properties.Precision = 3


        ceFCA.Properties.DisplayFormat.FormatString = "n" & gNC.ToString
        ceFCA.Properties.EditFormat.FormatString = "n" & gNC.ToString
        CType(ceFCA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gNC.ToString
        ceFCA.Properties.Precision = gNC

        cePopustPosA.Properties.DisplayFormat.FormatString = "n4"
        cePopustPosA.Properties.EditFormat.FormatString = "n4"
        CType(cePopustPosA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n4"
        cePopustPosA.Properties.Precision = 4

        cePopustA.Properties.DisplayFormat.FormatString = "n" & gZ.ToString
        cePopustA.Properties.EditFormat.FormatString = "n" & gZ.ToString
        CType(cePopustA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ.ToString
        cePopustA.Properties.Precision = gZ

        ceNetoFCA.Properties.DisplayFormat.FormatString = "n" & gNC.ToString
        ceNetoFCA.Properties.EditFormat.FormatString = "n" & gNC.ToString
        CType(ceNetoFCA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gNC.ToString
        ceNetoFCA.Properties.Precision = gNC

        ceNetoFCKMA.Properties.DisplayFormat.FormatString = "n" & gNC.ToString
        ceNetoFCKMA.Properties.EditFormat.FormatString = "n" & gNC.ToString
        CType(ceNetoFCKMA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gNC.ToString
        ceNetoFCKMA.Properties.Precision = gNC

        ceZavisniPosA.Properties.DisplayFormat.FormatString = "n4"
        ceZavisniPosA.Properties.EditFormat.FormatString = "n4"
        CType(ceZavisniPosA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n4"
        ceZavisniPosA.Properties.Precision = 4

        ceZavisniA.Properties.DisplayFormat.FormatString = "n" & gNC.ToString
        ceZavisniA.Properties.EditFormat.FormatString = "n" & gNC.ToString
        CType(ceZavisniA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gNC.ToString
        ceZavisniA.Properties.Precision = gNC

        ceNCA.Properties.DisplayFormat.FormatString = "n" & gNC.ToString
        ceNCA.Properties.EditFormat.FormatString = "n" & gNC.ToString
        CType(ceNCA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gNC.ToString
        ceNCA.Properties.Precision = gNC

        ' The margin percentage gets one more decimal than gZ; for example, gZ = 2 gives "n3" and
        ' Precision 3.
        ceMarzaPosA.Properties.DisplayFormat.FormatString = "n" & (gZ + 1).ToString
        ceMarzaPosA.Properties.EditFormat.FormatString = "n" & (gZ + 1).ToString
        CType(ceMarzaPosA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & (gZ + 1).ToString
        ceMarzaPosA.Properties.Precision = (gZ + 1)

        ceMarzaA.Properties.DisplayFormat.FormatString = "n" & gZ.ToString
        ceMarzaA.Properties.EditFormat.FormatString = "n" & gZ.ToString
        CType(ceMarzaA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ.ToString
        ceMarzaA.Properties.Precision = gZ

        ceVPCA.Properties.DisplayFormat.FormatString = "n" & gZ.ToString
        ceVPCA.Properties.EditFormat.FormatString = "n" & gZ.ToString
        CType(ceVPCA.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ.ToString
        ceVPCA.Properties.Precision = gZ

        ' Only the display and edit formats are set here, fixed at two decimals; no mask or
        ' precision is applied to this field.
        txtPorezA.Properties.DisplayFormat.FormatString = "n" & 2.ToString
        txtPorezA.Properties.EditFormat.FormatString = "n" & 2.ToString

        ' Without the license, the coefficient editor is hidden and its layout item is set to
        ' Never, so it also takes no space in the layout.
        If Not ImaLicencuLomPoslova() Then
            ceKoeficijentKolicineA.Visible = False
            layKoeficijentKolicine.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        ' The quantity editor's starting back colour is saved before any highlighting changes it.
        originalBackColor = ceKolicinaA.Properties.Appearance.BackColor

        ' In a retail warehouse the MPC caption and fields are shown in bold; otherwise the NC
        ' fields are.
        If VrstaSkladista = WLib.VrsteSkladista.MaloprodajnoSkladiste Then
            layMPC.AppearanceItemCaption.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            ceMPCA.Properties.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            ceMPCA.Properties.Appearance.Options.UseFont = True

            MPCStavka.Properties.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            MPCStavka.Properties.Appearance.Options.UseFont = True
        Else
            ' The NC fields get the bold font in the disabled and read-only appearances too, so
            ' the emphasis holds when they cannot be edited. Each Options.UseFont flag is set so
            ' the assigned font actually takes effect.
            layNC.AppearanceItemCaptionDisabled.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            layNC.AppearanceItemCaption.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)

            ceNCA.Properties.AppearanceDisabled.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            ceNCA.Properties.AppearanceDisabled.Options.UseFont = True
            ceNCA.Properties.AppearanceDisabled.Options.UseForeColor = True
            ceNCA.Properties.AppearanceReadOnly.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            ceNCA.Properties.AppearanceReadOnly.Options.UseFont = True

            NCStavka.Properties.AppearanceDisabled.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            NCStavka.Properties.AppearanceDisabled.Options.UseFont = True
            NCStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
            NCStavka.Properties.AppearanceReadOnly.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, 238)
            NCStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        End If
    End Sub

    ''' <summary>
    ''' isLoading is raised first. Then each table is checked for Nothing, cleared and disposed, so
    ''' a table that was never created is skipped.
    ''' </summary>
    Private Sub KalkulacijeForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isLoading = True

        If dtZag IsNot Nothing Then
            dtZag.Clear()
            dtZag.Dispose()
        End If

        If dtSta IsNot Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If

        If serBrDT IsNot Nothing Then
            serBrDT.Clear()
            serBrDT.Dispose()
        End If

        If dtTLV IsNot Nothing Then
            dtTLV.Clear()
            dtTLV.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each of the three calculation types maps to its own help topic; any other document type
    ''' opens no help.
    ''' </summary>
    Private Sub KalkulacijeForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case vrstaDokumenta
            Case WLib.VrsteDokumenata.VeleprodajneKalkulacije
                HelpPoziv(1203)
            Case WLib.VrsteDokumenata.MaloprodajneKalkulacije
                HelpPoziv(1304)
            Case WLib.VrsteDokumenata.ProizvodneKalkulacije
                HelpPoziv(1403)
        End Select

        ' Cancelling the event stops the default help-button behaviour, so only the HelpPoziv call
        ' takes effect.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Control combinations are checked first, so Ctrl with F8, F9 or F12 does nothing. Without
    ''' Control, the shortcuts work only while the item panel is visible.
    ''' </summary>
    Private Sub KalkulacijeForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            If e.KeyCode = Keys.P Then  'ctrl + P
                Printaj(True, 0, False, False, False)
            End If
        ElseIf pnlSta.Visible Then
            If e.KeyCode = Keys.F9 Then
                ' The label names the mode F9 will switch to, and laySifra shows the current input
                ' field. For example, if catalogue entry is on, pressing F9 turns it off, the
                ' caption becomes the LR(181) text and the label offers catalogue-number entry.
                If bUnosPoKataloskom Then
                    lblPrebaciUnos.Text = "Prebaci unos po kataloškom broj (F9)"
                    bUnosPoKataloskom = False
                    laySifra.Text = LR(181, -1) '"Sifra"
                Else
                    lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
                    bUnosPoKataloskom = True
                    laySifra.Text = LR(340, -1) '"Kat. broj"
                End If
            End If

            ' F8 and F12 are separate checks, but a single key press can match only one of them.
            If e.KeyCode = Keys.F8 Then
                KalkMPC()
            End If

            If e.KeyCode = Keys.F12 Then
                SNIMI_STAVKU_MASTER()
            End If
        End If
    End Sub

End Class
