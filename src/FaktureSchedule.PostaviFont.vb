' Switches the item-entry editors and their caption items between three font sizes, and adds
' custom painting and focus handling for the GVSta, GVSta2 and GVZag grids, the TLV tree and the
' exit button. PostaviFont keeps state between calls in TrenutnaVelicinaFonta. It reads that field
' to work out how far five editors and their captions must widen or narrow, then stores the new
' size there for the next call. The cell-draw handlers colour a code cell red when the same row's
' ID is negative, and the indicator handlers paint a red overlay on the indicator cell that has no
' row. Focusing a GVZag row calls PostaviPravo and then refills the items grid through
' PopulateGridStavke, unless isLoading is True.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils


Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

#Region "PostaviFont"
    ''' <summary>
    ''' Handles only 8, 10 and 12; any other value matches no Case, so no control changes and
    ''' TrenutnaVelicinaFonta keeps its old value. Fonts and heights are set to fixed numbers for
    ''' each size, so repeating a call with the same size gives the same heights. Five editors
    ''' (ceMPC, ceMarzaPos, ceVPC, cePopustPos, ceIznosBez) and their caption items change width by
    ''' a difference worked out from the previous size. TrenutnaVelicinaFonta must therefore match
    ''' the size actually on screen, or those widths end up off by the wrong delta.
    ''' </summary>
    Private Sub PostaviFont(ByVal velicina As Single)
        ' Width change for the five relative editors. It stays 0 when the requested size equals
        ' TrenutnaVelicinaFonta, or when that field holds anything other than the sizes each If
        ' tests for, so in those cases widths are left exactly as they are.
        Dim VelicinaPovecanjaSirina As Single = 0
        ' Second delta, added to both Size.Width and TextSize.Width of lblMPC, lblMarza, lblVPC,
        ' lblPopustPos and lblIznosBez. No height anywhere in this method uses it; all heights are
        ' absolute values.
        Dim VelicinaPovecanjaVisina As Single = 0
        ' Each case first picks both deltas from the size being left, then sets fonts and sizes,
        ' and stores the new size only as its last step. If that store were moved above the If,
        ' the If would compare against the new size, and both deltas would stay 0.
        Select Case velicina
            ' Going down to 8. From 10 the editors shrink by 12 and their captions by 14. From 12
            ' they shrink by 22 and 26, which is the 12→10 step (10, 12) plus the 10→8 step (12,
            ' 14). Reaching 8 directly or in two steps therefore ends at the same widths.
            Case 8
                If TrenutnaVelicinaFonta = 10 Then
                    VelicinaPovecanjaSirina = -12
                    VelicinaPovecanjaVisina = -14
                ElseIf TrenutnaVelicinaFonta = 12 Then
                    VelicinaPovecanjaSirina = -22
                    VelicinaPovecanjaVisina = -26
                End If

                ' 8.25 pt Tahoma Regular, with the same character-set byte as every font built in
                ' this method. The UseFont flag on the next line makes the editor apply this
                ' appearance font rather than the one it would otherwise take from its parent
                ' appearance.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSifra.Properties.Appearance.Options.UseFont = True
                ' At size 8 every editor is 20 pixels high. Its width is read back unchanged, so
                ' only the height moves for all editors outside the five relative ones.
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 20)
                ' The caption item gets the same font, an outer height of 24 (four more than its
                ' editor) and a caption text height of 13. All three numbers are replaced with
                ' 26/16 at size 10 and 30/19 at size 12.
                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 24)
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 13)

                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 20)
                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 24)
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 13)

                ' chkKolicinalbl only has its height changed: 23 here, 24 at size 10 and 27 at
                ' size 12. No font is assigned to it in any case.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 23)
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                ' The check box itself is 19 high at size 8, 20 at 10 and 23 at 12, always four or
                ' fewer pixels below chkKolicinalbl.
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 19)

                ceNC.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 20)
                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 24)
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 13)

                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' First of the five relative editors: its new width is the current width plus
                ' VelicinaPovecanjaSirina. For example, ceMPC at 150 wide under size 12, switched
                ' to 8, becomes 150 − 22 = 128; switching back to 12 adds 22 and restores 150.
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + VelicinaPovecanjaSirina, 20)
                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                ' The caption item beside ceMPC gets the second delta on both its outer width and
                ' its text width, while its height is fixed at 24. A caption 90 wide at size 12
                ' becomes 90 − 26 = 64 at size 8.
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + VelicinaPovecanjaVisina, 24)
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + VelicinaPovecanjaVisina, 13)

                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 20)
                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 24)
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 13)

                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' ceMarzaPos is the second relative editor. Together with ceMPC, ceVPC,
                ' cePopustPos, ceIznosBez and their five caption items, these are the only
                ' controls whose width this method changes.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + VelicinaPovecanjaSirina, 20)
                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                ' lblMarza follows the same rule as lblMPC: the second delta goes on both widths,
                ' and the fixed height matches the size being set.
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + VelicinaPovecanjaVisina, 24)
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + VelicinaPovecanjaVisina, 13)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 20)
                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 24)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 13)

                ' ceMarza keeps its current width, unlike ceMarzaPos above, so only its font and
                ' its 20-pixel height change here.
                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 20)
                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 24)
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 13)

                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ' ceVPC is the third relative editor: it shrinks by 12 when coming from 10 and by
                ' 22 when coming from 12.
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + VelicinaPovecanjaSirina, 20)
                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                ' The caption beside ceVPC takes the second delta (−14 from 10, −26 from 12) on
                ' both Size.Width and TextSize.Width.
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + VelicinaPovecanjaVisina, 24)
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + VelicinaPovecanjaVisina, 13)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 20)
                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 24)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 13)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 20)
                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 24)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 13)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 20)
                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 24)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 13)

                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' cePopustPos is the fourth relative editor. Its caption item below narrows
                ' together with it by the second delta.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + VelicinaPovecanjaSirina, 20)
                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + VelicinaPovecanjaVisina, 24)
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + VelicinaPovecanjaVisina, 13)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 20)
                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 24)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 13)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ' ceIznosBez is the last relative editor. When the previous size is 8 or an
                ' untested value, both deltas are 0 and this line leaves the width as it was.
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + VelicinaPovecanjaSirina, 20)
                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + VelicinaPovecanjaVisina, 24)
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + VelicinaPovecanjaVisina, 13)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 20)
                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 24)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 13)

                ' txtSerBr and the blocks after it keep their widths. Each gets the 8.25 pt font,
                ' a 20-pixel editor height and a 24/13 caption height.
                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 20)
                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 24)
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 13)

                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 20)
                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 24)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 13)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 20)
                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 24)
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 13)

                ' deRokTrajanja is resized like the text editors: font, width kept, height 20.
                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 20)
                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 24)
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 13)
                ' Stored only after every control has been resized, so the deltas above came from
                ' the previous size. The next call reads 8 from here when choosing its own deltas.
                TrenutnaVelicinaFonta = 8
            ' Going to 10. From 8 the five editors widen by 12 and their captions by 14; from 12
            ' they narrow by 10 and 12. From 10 itself both deltas stay 0, and only fonts and
            ' heights are reapplied.
            Case 10
                If TrenutnaVelicinaFonta = 8 Then
                    VelicinaPovecanjaSirina = 12
                    VelicinaPovecanjaVisina = 14
                ElseIf TrenutnaVelicinaFonta = 12 Then
                    VelicinaPovecanjaSirina = -10
                    VelicinaPovecanjaVisina = -12
                End If

                ' 9.75 pt at this size. Editors become 22 high, caption items 26 and caption text
                ' 16.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSifra.Properties.Appearance.Options.UseFont = True
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 22)
                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 26)
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 16)

                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 22)
                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 26)
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 16)

                ' chkKolicinalbl is 24 high at this size, and the check box below it is 20.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 24)
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 20)

                ceNC.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 22)
                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 26)
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 16)

                ' ceMPCPopust keeps its width and only takes the size-10 font and the 22-pixel
                ' height.
                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 22)
                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 26)
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 16)

                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' Trace 8→10 with ceMPC at 128 wide: 128 + 12 = 140. A later 10→12 call adds 10
                ' for 150, the same width a direct 8→12 call reaches with +22.
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + VelicinaPovecanjaSirina, 22)
                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                ' Continuing the trace for its caption: 64 + 14 = 78 at size 10, then 78 + 12 = 90
                ' at size 12, matching 64 + 26 from a direct 8→12 switch.
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + VelicinaPovecanjaVisina, 26)
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + VelicinaPovecanjaVisina, 16)

                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' ceMarzaPos widens or narrows by the same delta as ceMPC, so the two stay the
                ' same distance apart in width.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + VelicinaPovecanjaSirina, 22)
                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + VelicinaPovecanjaVisina, 26)
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + VelicinaPovecanjaVisina, 16)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 22)
                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 26)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 16)

                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 22)
                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 26)
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 16)

                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ' ceVPC applies the size-10 delta, so it reaches the same width whether it comes
                ' from 8 or from 12.
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + VelicinaPovecanjaSirina, 22)
                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + VelicinaPovecanjaVisina, 26)
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + VelicinaPovecanjaVisina, 16)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 22)
                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 26)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 16)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 22)
                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 26)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 16)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 22)
                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 26)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 16)

                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' cePopustPos and, two blocks below, ceIznosBez are the remaining relative editors
                ' in this case.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + VelicinaPovecanjaSirina, 22)
                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + VelicinaPovecanjaVisina, 26)
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + VelicinaPovecanjaVisina, 16)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 22)
                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 26)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 16)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + VelicinaPovecanjaSirina, 22)
                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                ' lblIznosBez moves by the second delta on both widths, while its height is fixed
                ' at 26.
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + VelicinaPovecanjaVisina, 26)
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + VelicinaPovecanjaVisina, 16)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 22)
                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 26)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 16)

                ' The remaining editors from here to the end of the case keep their widths and
                ' only take the 9.75 pt font and the 22/26/16 heights.
                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 22)
                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 26)
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 16)

                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 22)
                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 26)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 16)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 22)
                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 26)
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 16)

                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 22)
                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 9.75, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 26)
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 16)
                ' Recorded last, for the same reason as in the size-8 case.
                TrenutnaVelicinaFonta = 10
            ' Going to 12, the largest size. From 8 the deltas are 22 and 26, and from 10 they are
            ' 10 and 12, the exact negatives of the 12→8 and 12→10 values. Any round trip through
            ' the three sizes therefore returns the five editors and their captions to their
            ' starting widths.
            Case 12
                If TrenutnaVelicinaFonta = 8 Then
                    VelicinaPovecanjaSirina = 22
                    VelicinaPovecanjaVisina = 26
                ElseIf TrenutnaVelicinaFonta = 10 Then
                    VelicinaPovecanjaSirina = 10
                    VelicinaPovecanjaVisina = 12
                End If

                ' 12 pt font. Editors become 26 high, caption items 30 and caption text 19.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSifra.Properties.Appearance.Options.UseFont = True
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 26)
                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 30)
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 19)


                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 26)
                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 30)
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 19)

                ' chkKolicinalbl is 27 high at this size, and chkKolicina is 23.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 27)
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 23)

                ceNC.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 26)
                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 30)
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 19)

                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' Relative width again, e.g. 128 at size 8 becomes 150, and 140 at size 10 becomes
                ' 150.
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + VelicinaPovecanjaSirina, 26)
                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + VelicinaPovecanjaVisina, 30)
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + VelicinaPovecanjaVisina, 19)

                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 26)
                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 30)
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 19)

                ' ceMarza is fixed-width here as in the other cases; it appears before
                ' ceMarzaPosPopust and ceMarzaPos in this case, but the same values are assigned.
                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 26)
                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 30)
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 19)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 26)
                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 30)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 19)

                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' ceMarzaPos takes the +22 or +10 width delta like ceMPC.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + VelicinaPovecanjaSirina, 26)
                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + VelicinaPovecanjaVisina, 30)
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + VelicinaPovecanjaVisina, 19)

                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + VelicinaPovecanjaSirina, 26)
                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + VelicinaPovecanjaVisina, 30)
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + VelicinaPovecanjaVisina, 19)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 26)
                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 30)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 19)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 26)
                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 30)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 19)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 26)
                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 30)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 19)

                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' cePopustPos and its caption lblPopustPos take the deltas exactly as in the two
                ' smaller cases.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + VelicinaPovecanjaSirina, 26)
                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + VelicinaPovecanjaVisina, 30)
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + VelicinaPovecanjaVisina, 19)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 26)
                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 30)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 19)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ' ceIznosBez is the fifth relative editor in this case too.
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + VelicinaPovecanjaSirina, 26)
                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + VelicinaPovecanjaVisina, 30)
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + VelicinaPovecanjaVisina, 19)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 26)
                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 30)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 19)

                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 26)
                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 30)
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 19)

                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 26)
                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 30)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 19)

                ' deRokTrajanja comes before txtRokIsporuke in this case, but both receive the
                ' same font and heights as the other fixed-width editors.
                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 26)
                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 30)
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 19)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 26)
                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 30)
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 19)
                ' Stored last, so a later call to 8 or 10 picks the deltas that undo this
                ' widening.
                TrenutnaVelicinaFonta = 12
        End Select

    End Sub
#End Region

    ''' <summary>
    ''' Colours the RMS_SIFRA cell of a GVSta row red when that row's colRMS_ID is negative; all
    ''' other cells and rows are drawn normally.
    ''' </summary>
    Private Sub GVSta_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" Then
            ' Negative row handles belong to rows that are not data rows, such as group rows. This
            ' check keeps the ID lookup to real data rows.
            If e.RowHandle >= 0 Then
                ' CInt parses the display text of colRMS_ID, so that text must be a number. For
                ' example, "-15" paints the code red, while "15" leaves the default colour.
                If CInt(GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ID)) < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' For GVSta, paints a red overlay on the indicator cell that belongs to no row and numbers the
    ''' indicator of each data row from 1.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        ' InvalidRowHandle identifies the indicator cell that belongs to no row. Only that cell
        ' gets the red overlay.
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Handled stops the grid from painting this cell itself. Because of that, the default
            ' look is drawn explicitly on the next line before the overlay goes on top.
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            ' An alpha of 100 out of 255 lets the default drawing show through the red fill. Using
            ' disposes the brush once the fill is done.
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using

            ' The outline is drawn from x to x+Width inclusive. Without this one-pixel shrink, the
            ' right and bottom edges would fall just outside Bounds.
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)

        End If
        ' Data rows show a 1-based number: handle 0 shows "1" and handle 41 shows "42". Handled is
        ' not set on this path, so the grid still draws the cell itself, using the new text.
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Same red-code rule as GVSta_CustomDrawCell, applied to GVSta2 and read from colRMS_ID2.
    ''' AndAlso checks the column first, so the handle is only tested for RMS_SIFRA cells.
    ''' </summary>
    Private Sub GVSta2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta2.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVSta2.GetRowCellDisplayText(e.RowHandle, colRMS_ID2)) < 0 Then
                ' Only the RMS_SIFRA cell turns red; the rest of the row keeps its normal colours.
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the red rule to GVZag: the RMZ_DOK cell is coloured when colRMZ_ID parses to a
    ''' negative number. As with the other grids, the ID display text must be numeric for CInt.
    ''' </summary>
    Private Sub GVZag_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        If e.Column.FieldName = "RMZ_DOK" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVZag.GetRowCellDisplayText(e.RowHandle, colRMZ_ID)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the same translucent red overlay and outline as the GVSta handler. There is no
    ''' numbering branch, so GVZag data rows keep their default indicator content.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            ' The same one-pixel shrink keeps the outline inside Bounds.
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the items grid in step with the focused GVZag row: sets access through PostaviPravo
    ''' and reloads GCSta for that row's ID.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        ' While isLoading is True, focus changes leave PostaviPravo uncalled and GCSta untouched.
        If isLoading = True Then
            Exit Sub
        End If
        ' Zero or more means a data row is focused. A negative handle, for example when nothing is
        ' focused or a group row is focused, has no ID to load, so GCSta is emptied instead.
        If GVZag.FocusedRowHandle >= 0 Then
            ' PostaviPravo receives the raw RMZ_SKLADISTE cell value as returned by
            ' GetRowCellValue, and runs before the items are reloaded.
            PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))
            ' The RMZ_ID cell value must convert to Integer for CInt. That number is the only
            ' input PopulateGridStavke gets here.
            PopulateGridStavke(CInt(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID)))
        Else
            ' Clearing DataSource leaves GCSta empty, so no items from a previous header stay
            ' visible when no data row is focused.
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Paints the focused TLV node's cells in the system highlight colours. Cells of all other
    ''' nodes are left to the tree's own drawing.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            ' Fills the whole cell with the highlight colour, then draws the cell text in the
            ' highlight text colour with the cell's own font and string format.
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            ' Handled stops the default drawing, which would otherwise paint over the highlight.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the select image for each TLV node: 0 for top-level nodes, and 1 or 2 for child nodes
    ''' depending on focus.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
        ' Nodes without a parent are top-level and always get image 0, whether focused or not.
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            ' A focused child node shows image 2 and any other child shows image 1. The image
            ' changes as focus moves between child nodes.
            If e.FocusedNode = True Then
                e.NodeImageIndex = 2
            Else
                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the form after calling Sviraj with "IZLAZ".
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Sviraj runs before Close, so it is called while the form is still open.
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
