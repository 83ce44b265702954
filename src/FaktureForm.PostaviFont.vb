' Switches the item entry fields of FaktureForm between three font sizes, 8, 10 and 12, and all of
' the work is done in PostaviFont. For each listed editor and its caption item, the method assigns
' a new Tahoma font, turns UseFont on and sets a fixed height for the chosen size. Widths are left
' as they are, except for five editors and their captions, which move by a delta chosen from the
' pair of old and new sizes. Apart from the controls themselves, TrenutnaVelicinaFonta is the only
' state carried from one call to the next. Each case reads it to choose the deltas and writes the
' new size at the end, so every size change has to go through this method for later widths to come
' out right.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.LineWinDBDataSet1TableAdapters
Imports DevExpress.Utils.Gesture
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports Microsoft.PointOfService
Imports LineWin.BarkodDataSet1TableAdapters
Imports LineWin.LineWinDBDataSet
Imports LineWin.DDVDataSet1TableAdapters
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Data.Utils.ServiceModel


Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Switches the item entry fields to one of three nominal sizes: 8, 10 or 12. Heights are set
    ''' to fixed values for each size. The five price columns and their captions instead change
    ''' width by a delta that depends on the size currently shown, so TrenutnaVelicinaFonta must
    ''' always match the size the controls are actually drawn at.
    ''' </summary>
    Private Sub PostaviFont(ByVal velicina As Single)
        ' Width delta for the five price editors ceMPC, ceMarzaPos, ceVPC, cePopustPos and
        ' ceIznosBez. It stays 0 when the requested size equals the current one, or when
        ' TrenutnaVelicinaFonta holds none of 8, 10 or 12. In those cases the widths are left as
        ' they are, so repeating a call with the same size is harmless.
        Dim sirinaPostavi As Single = 0
        ' Width delta for the captions of those five editors, applied to both the item Size and
        ' its TextSize. Its magnitude is always larger than the editor delta for the same step: by
        ' 2 pixels for single steps and by 4 for the jump between 8 and 12.
        Dim sirinaTextLabel As Single = 0


        ' velicina is compared exactly against 8, 10 and 12. Any other value matches no case,
        ' including the point sizes 8.25 and 9.75 used for the fonts. The method then changes
        ' nothing, not even TrenutnaVelicinaFonta.
        Select Case velicina
            ' Example: if TrenutnaVelicinaFonta holds 0 when PostaviFont(8) runs, both deltas stay
            ' 0 and every width stays as drawn. The case then records 8, so those widths become
            ' the size-8 baseline from which later steps to 10 and 12 are counted.
            Case 8
                ' Deltas are the differences between the column widths used at each size. Going
                ' from 10 to 8 takes back the 12/14 added from 8 to 10. Going from 12 takes back
                ' the full 22/26 that 8 to 12 adds. Keep the three cases mirrored so any round
                ' trip returns the columns to their starting width.
                If TrenutnaVelicinaFonta = 10 Then
                    ' The deltas are whole numbers held in Single. Adding one to an Integer Width
                    ' gives a Single, which is narrowed back to Integer for the Size constructor,
                    ' so a value like 12 passes through exactly and no rounding occurs.
                    sirinaPostavi = -12
                    ' Example from size 10: a ceVPC 102 pixels wide becomes 90, and a caption item
                    ' 74 pixels wide becomes 60.
                    sirinaTextLabel = -14
                Else
                    ' This branch runs only when the current size is not 10. A current size of 8,
                    ' or any other value, also fails this test, so both deltas keep their starting
                    ' 0.
                    If TrenutnaVelicinaFonta = 12 Then
                        ' Exact reverse of the 8 to 12 step in the last case, and equal to the sum
                        ' of the two single steps (10 + 12, 12 + 14).
                        sirinaPostavi = -22
                        ' Example: a caption item 86 pixels wide at size 12 becomes 60 (86 − 26),
                        ' the same width it would reach by going from 12 to 10 and then from 10 to
                        ' 8.
                        sirinaTextLabel = -26
                    End If
                End If

                ' Size 8 uses 8.25 point Tahoma. The last argument is the GDI character set, and
                ' it is the same byte in every font this method creates.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ' The appearance uses its Font only while UseFont is True, so the flag is set
                ' after each new font. Otherwise the editor could keep drawing with the inherited
                ' font.
                txtSifra.Properties.Appearance.Options.UseFont = True
                ' Only the height changes for this field, because its own width is passed back
                ' unchanged. Fields outside the five price columns keep their width at every size.
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 20)

                ' Caption items are 4 pixels taller than their editors at every size: 24 over 20
                ' here, 26 over 22 at size 10, and 30 over 26 at size 12.
                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ' Caption items take their font through AppearanceItemCaption, not through
                ' Properties.Appearance as the editors do, and they need their own UseFont flag.
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                ' The width is read back from lblSifra itself, so only the height of 24 is forced.
                ' lblSifra is not one of the five captions whose width shifts.
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 24)
                ' Height of the caption text area for size 8; sizes 10 and 12 use 16 and 19.
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 13)

                ' ceKolicina gets the same 8.25 point font as txtSifra. Each assignment in this
                ' method builds a separate Font object, so no two controls share one instance.
                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ' Every plain editor is 20 pixels high at size 8, 22 at size 10 and 26 at size 12.
                ' Only the five shifted editors ever have their width changed.
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 20)

                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 24)
                ' TextSize height 13 goes with item height 24, so every caption row has the same
                ' shape at size 8. The width part of TextSize is read from the item's own current
                ' TextSize.
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 13)

                ' The item holding the quantity check box gets only a new height, never a font. It
                ' stays 4 pixels taller than chkKolicina at every size: 23 over 19 here.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 23)


                ' chkKolicina gets a font like the editors, while its holder item chkKolicinalbl
                ' above only received a height.
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                ' The check box is 19, 20 and 23 pixels high at sizes 8, 10 and 12. That is 1, 2
                ' and 3 pixels less than the plain editors at the same sizes.
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 19)

                ' ceNC keeps its width at every size, unlike ceMPC and ceVPC; only its font and
                ' height follow the chosen size.
                ceNC.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ' ceNC is 20 pixels high here. It and its caption lblNC keep their current widths
                ' in all three cases.
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 20)

                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 24)
                ' lblNC keeps the same caption shape as lblSifra: item height 24 and text height
                ' 13, with both widths left as they were.
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 13)
                ' ceMPC is the first of the five shifted editors. Its font and UseFont steps are
                ' the same as for any other field; only its Size line differs.
                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' Price editors change width relative to their current width, not to a fixed
                ' value. Example: a ceMPC 122 pixels wide at size 12 becomes 100 here (122 − 22);
                ' one 112 wide at size 10 also becomes 100 (112 − 12).
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + sirinaPostavi, 20)

                ' lblMPC is the caption of a shifted editor, so its font is set like any other
                ' caption, but its widths below take the caption delta.
                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                ' The same delta goes to the layout item and to its TextSize, so the item and the
                ' caption area inside it shrink together. Shifting only one would leave the
                ' caption area out of step with the item after a few switches.
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + sirinaTextLabel, 24)
                ' Example: a TextSize 80 pixels wide at size 12 becomes 54 here (80 − 26), and one
                ' 68 wide at size 10 also becomes 54 (68 − 14).
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + sirinaTextLabel, 13)

                ' ceMPCPopust and lblMPCPopust follow the plain pattern: new font, UseFont on,
                ' fixed height, widths kept.
                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ' The discount field next to ceMPC keeps its width; only ceMPC itself is resized.
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 20)

                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 24)
                ' lblMPCPopust sits beside lblMPC but takes no caption delta, so only its heights,
                ' 24 and 13, change.
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 13)

                ' ceMarzaPos is shifted, while ceMarzaPosPopust and ceMarza below keep their
                ' widths. lblMarza is the caption that moves with ceMarzaPos.
                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' Same editor delta as ceMPC. All five price columns must get it in every case, or
                ' their widths drift apart after repeated size switches.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + sirinaPostavi, 20)

                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                ' Caption delta, paired with the ceMarzaPos delta above; both Size and TextSize
                ' move by it.
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + sirinaTextLabel, 24)
                ' Example from size 10: an lblMarza TextSize 68 pixels wide becomes 54 (68 − 14),
                ' with its height set to 13.
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + sirinaTextLabel, 13)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ' The width passed here is read straight from ceMarzaPosPopust, so whatever width
                ' the layout gave it carries over unchanged.
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 20)

                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 24)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 13)

                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ' ceMarza and its caption lblMarzaIznos keep their widths. No delta is applied to
                ' them in any of the three cases.
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 20)

                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 24)
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 13)

                ' ceVPC gets its font here. Its width moves by the editor delta on the Size line
                ' that follows.
                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ' Third price column; same relative width change as ceMPC and ceMarzaPos.
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + sirinaPostavi, 20)

                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + sirinaTextLabel, 24)
                ' lblVPC's TextSize moves by the same caption delta as lblVPC.Size. When both
                ' deltas are 0, this line only resets the text height to 13.
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + sirinaTextLabel, 13)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ' ceVPCPopust, next to ceVPC, is 20 pixels high and keeps its width.
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 20)

                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 24)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 13)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                ' txtPopustRacunica and txtPopustOpis below are plain editors; only their font and
                ' height change.
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 20)

                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 24)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 13)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                ' txtPopustOpis keeps its width; like the other plain fields, it is identical
                ' after any sequence of calls that ends at size 8.
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 20)

                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 24)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 13)

                ' cePopustPos is the fourth shifted editor, and ceIznosBez further down is the
                ' fifth.
                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' Fourth price column; same delta as the other price editors.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + sirinaPostavi, 20)

                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + sirinaTextLabel, 24)
                ' Example from size 12: an lblPopustPos TextSize 90 pixels wide becomes 64 (90 −
                ' 26), and its item width shrinks by the same 26.
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + sirinaTextLabel, 13)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                ' cePopust, next to cePopustPos, keeps its width.
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 20)

                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 24)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 13)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ' Fifth price column; same delta, with the caption below shifted by the caption
                ' delta.
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + sirinaPostavi, 20)

                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + sirinaTextLabel, 24)
                ' lblIznosBez is the last caption shifted in this case. After it, no line reads
                ' either delta.
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + sirinaTextLabel, 13)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ' ceIznos and lblIznos are not shifted, although ceIznosBez beside them is.
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 20)

                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 24)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 13)

                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                ' txtSerBr, txtGarancija, txtRokIsporuke and deRokTrajanja end the case with the
                ' same plain pattern of font, UseFont and height.
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 20)

                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 24)
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 13)

                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 20)

                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 24)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 13)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 20)

                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 24)
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 13)

                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                ' deRokTrajanja takes its font through Properties.Appearance like the text
                ' editors, so the same two font steps apply to it.
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 20)

                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 24)
                ' This is the last control in the size 8 case. Every height above is a fixed
                ' value, so calling PostaviFont(8) twice gives the same heights and, with deltas
                ' of 0 on the second call, the same widths.
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 13)

                ' Updated only after every width was adjusted from the old size. The deltas in
                ' this case were chosen from the previous value, and the next call will choose its
                ' deltas from this one. If this line is moved, skipped or run for a size whose
                ' controls were not changed, later widths are off by a whole step.
                TrenutnaVelicinaFonta = 8 ' Postavljanje trenutne veličine fonta na Font 8
            ' Size 10 is the middle size. It widens the price columns when coming from 8 and
            ' narrows them when coming from 12.
            Case 10
                ' From 8 the columns grow by 12/14 pixels. From 12 they shrink by 10/12, the
                ' reverse of the 10 to 12 step.
                If TrenutnaVelicinaFonta = 8 Then
                    ' Example: ceIznosBez at 100 pixels after size 8 becomes 112, and its caption
                    ' item at 60 becomes 74.
                    sirinaPostavi = 12
                    sirinaTextLabel = 14
                Else
                    ' This branch runs only when the current size is not 8. A current size of 10,
                    ' or any other value, also fails this test, so both deltas stay 0.
                    If TrenutnaVelicinaFonta = 12 Then
                        ' Example: a ceMPC 122 pixels wide becomes 112. The 10 is the 22 of the 8
                        ' to 12 step minus the 12 of the 8 to 10 step.
                        sirinaPostavi = -10
                        ' The caption shrink of 12 is 26 − 14, found the same way as the editor
                        ' delta above.
                        sirinaTextLabel = -12
                    End If
                End If

                ' 9.75 point for size 10. Editors are 22 pixels high, caption items 26, and
                ' caption text 16.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ' UseFont is set again even if an earlier call already set it. The flag does not
                ' depend on the size, so setting it again changes nothing.
                txtSifra.Properties.Appearance.Options.UseFont = True
                ' 22 pixels is the height of every plain editor at size 10.
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 22)

                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 26)
                ' The caption text is 16 high at size 10, between 13 at size 8 and 19 at size 12.
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 16)

                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 22)

                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 26)
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 16)

                ' 24 here, again 4 pixels over the 20-pixel check box.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 24)

                ' The check box is set after its holder item. Both heights are fixed values, so
                ' these two steps could run in either order.
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 20)

                ceNC.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ' ceNC is 22 pixels high, the same as the other plain editors at size 10, and
                ' keeps its width.
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 22)

                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 26)
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 16)

                ' Order within this case differs from the size 8 case (ceMPCPopust before ceMPC).
                ' It has no effect, because each line reads and writes only its own control's
                ' width.
                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ' ceMPCPopust keeps its width here, as it does at the other sizes.
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 22)

                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 26)
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 16)

                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' Example: a ceMPC 100 pixels wide at size 8 becomes 112 here. Coming from size
                ' 12, a 122-pixel ceMPC becomes 112 as well, so the width at size 10 is the same
                ' from either side.
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + sirinaPostavi, 22)

                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                ' Caption example: a 60-pixel caption item at size 8 becomes 74 (60 + 14). From
                ' size 12, an 86-pixel one becomes 74 (86 − 12).
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + sirinaTextLabel, 26)
                ' TextSize shifts along with lblMPC.Size. Example: a TextSize 54 pixels wide at
                ' size 8 becomes 68 (54 + 14).
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + sirinaTextLabel, 16)

                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' ceMarzaPos takes the same delta as ceMPC. Example from size 8: a width of 90
                ' becomes 102.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + sirinaPostavi, 22)

                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + sirinaTextLabel, 26)
                ' Example from size 12: an lblMarza item 86 pixels wide becomes 74, and a TextSize
                ' 80 wide becomes 68.
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + sirinaTextLabel, 16)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 22)

                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 26)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 16)

                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ' ceMarza keeps its width at size 10 as well; only the height of 22 is new.
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 22)

                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 26)
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 16)

                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ' ceVPC is shifted by the same delta. From size 12, a width of 112 becomes 102.
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + sirinaPostavi, 22)

                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + sirinaTextLabel, 26)
                ' lblVPC item and TextSize both take the caption delta, +14 from size 8 or −12
                ' from size 12.
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + sirinaTextLabel, 16)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 22)

                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 26)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 16)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 22)

                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 26)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 16)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 22)

                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 26)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 16)

                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' cePopustPos is shifted. From size 8, a 100-pixel editor becomes 112.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + sirinaPostavi, 22)

                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + sirinaTextLabel, 26)
                ' lblPopustPos moves by the caption delta. Example from size 12: a TextSize 90
                ' pixels wide becomes 78 (90 − 12).
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + sirinaTextLabel, 16)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 22)

                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 26)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 16)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ' ceIznosBez is the fifth shifted editor. Once it and lblIznosBez are done, every
                ' width for size 10 is in place.
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + sirinaPostavi, 22)

                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + sirinaTextLabel, 26)
                ' This is the final use of the caption delta in the size 10 case.
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + sirinaTextLabel, 16)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 22)

                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 26)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 16)

                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 22)

                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 26)
                ' lblSerijskiBrojevi keeps its widths and takes the size 10 caption heights of 26
                ' and 16.
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 16)

                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 22)

                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 26)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 16)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 22)

                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 26)
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 16)

                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 22)

                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 26)
                ' This is the last height change for size 10. The only step left is to record the
                ' new size.
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 16)

                ' Records size 10 as current, after all widths have been moved from the previous
                ' size.
                TrenutnaVelicinaFonta = 10 ' Postavljanje trenutne veličine fonta na Font 10
            ' Largest size: 12 point font, editors 26 pixels high, caption items 30, and caption
            ' text 19.
            Case 12
                ' 22/26 from 8 equals the 8→10 step plus the 10→12 step. A direct jump therefore
                ' lands on the same width as going through size 10.
                If TrenutnaVelicinaFonta = 8 Then
                    ' Example: ceVPC at 90 after size 8 becomes 112, the same as 90 + 12 + 10 when
                    ' going through size 10.
                    sirinaPostavi = 22
                    ' Example from size 8: a caption item 60 pixels wide becomes 86, and a
                    ' TextSize 54 wide becomes 80.
                    sirinaTextLabel = 26
                Else
                    ' This branch runs only when the current size is not 8. A current size of 12,
                    ' or any other value, also fails this test, so both deltas stay 0 and the
                    ' widths stay.
                    If TrenutnaVelicinaFonta = 10 Then
                        ' From 10 only the last step remains, the reverse of the 12 to 10 deltas.
                        sirinaPostavi = 10
                        ' Example: an lblMPC item 74 pixels wide becomes 86, and a TextSize 68
                        ' wide becomes 80.
                        sirinaTextLabel = 12
                    End If
                End If

                ' Every control at this size gets 12.0 point Tahoma with the same style, unit and
                ' character set as the smaller sizes.
                txtSifra.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtSifra.Properties.Appearance.Options.UseFont = True
                ' Plain editors are 26 pixels high, 4 more than at size 10 and 6 more than at size
                ' 8.
                txtSifra.Size = New System.Drawing.Size(txtSifra.Width, 26)

                lblSifra.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblSifra.AppearanceItemCaption.Options.UseFont = True
                lblSifra.Size = New System.Drawing.Size(lblSifra.Size.Width, 30)
                ' Caption text is 19 high at size 12, 6 more than the 13 used at size 8.
                lblSifra.TextSize = New System.Drawing.Size(lblSifra.TextSize.Width, 19)

                ceKolicina.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceKolicina.Properties.Appearance.Options.UseFont = True
                ceKolicina.Size = New System.Drawing.Size(ceKolicina.Width, 26)

                lblKolicina.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblKolicina.AppearanceItemCaption.Options.UseFont = True
                lblKolicina.Size = New System.Drawing.Size(lblKolicina.Size.Width, 30)
                lblKolicina.TextSize = New System.Drawing.Size(lblKolicina.TextSize.Width, 19)

                ' 27 for the check box item, 23 for the check box, keeping the 4-pixel gap used at
                ' the other sizes.
                chkKolicinalbl.Size = New System.Drawing.Size(chkKolicinalbl.Size.Width, 27)
                chkKolicina.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                chkKolicina.Properties.Appearance.Options.UseFont = True
                ' The check box is 23 pixels high, 3 less than the editors at this size.
                chkKolicina.Size = New System.Drawing.Size(chkKolicina.Size.Width, 23)

                ceNC.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceNC.Properties.Appearance.Options.UseFont = True
                ' ceNC is 26 high and keeps its width.
                ceNC.Size = New System.Drawing.Size(ceNC.Width, 26)

                lblNC.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblNC.AppearanceItemCaption.Options.UseFont = True
                lblNC.Size = New System.Drawing.Size(lblNC.Size.Width, 30)
                lblNC.TextSize = New System.Drawing.Size(lblNC.TextSize.Width, 19)

                ceMPC.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPC.Properties.Appearance.Options.UseFont = True
                ' Example: 100 pixels at size 8 becomes 122, and 112 pixels at size 10 also
                ' becomes 122.
                ceMPC.Size = New System.Drawing.Size(ceMPC.Width + sirinaPostavi, 26)

                lblMPC.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPC.AppearanceItemCaption.Options.UseFont = True
                lblMPC.Size = New System.Drawing.Size(lblMPC.Size.Width + sirinaTextLabel, 30)
                ' Example from size 10: an lblMPC TextSize 68 pixels wide becomes 80 (68 + 12),
                ' and the item goes from 74 to 86.
                lblMPC.TextSize = New System.Drawing.Size(lblMPC.TextSize.Width + sirinaTextLabel, 19)

                ceMPCPopust.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMPCPopust.Properties.Appearance.Options.UseFont = True
                ' ceMPCPopust keeps its width at size 12 too.
                ceMPCPopust.Size = New System.Drawing.Size(ceMPCPopust.Width, 26)

                lblMPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblMPCPopust.Size = New System.Drawing.Size(lblMPCPopust.Size.Width, 30)
                lblMPCPopust.TextSize = New System.Drawing.Size(lblMPCPopust.TextSize.Width, 19)

                ceMarza.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarza.Properties.Appearance.Options.UseFont = True
                ' In this case ceMarza comes before ceMarzaPos, unlike the other cases. The order
                ' does not matter, because ceMarza keeps its width and ceMarzaPos reads only its
                ' own.
                ceMarza.Size = New System.Drawing.Size(ceMarza.Width, 26)

                lblMarzaIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaIznos.AppearanceItemCaption.Options.UseFont = True
                lblMarzaIznos.Size = New System.Drawing.Size(lblMarzaIznos.Size.Width, 30)
                ' lblMarzaIznos has no caption delta, so only its heights change to 30 and 19.
                lblMarzaIznos.TextSize = New System.Drawing.Size(lblMarzaIznos.TextSize.Width, 19)

                ceMarzaPosPopust.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPosPopust.Properties.Appearance.Options.UseFont = True
                ceMarzaPosPopust.Size = New System.Drawing.Size(ceMarzaPosPopust.Width, 26)

                lblMarzaPosPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarzaPosPopust.AppearanceItemCaption.Options.UseFont = True
                lblMarzaPosPopust.Size = New System.Drawing.Size(lblMarzaPosPopust.Size.Width, 30)
                lblMarzaPosPopust.TextSize = New System.Drawing.Size(lblMarzaPosPopust.TextSize.Width, 19)

                ceMarzaPos.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceMarzaPos.Properties.Appearance.Options.UseFont = True
                ' Price column, widened by the same editor delta as ceMPC so the five columns stay
                ' aligned.
                ceMarzaPos.Size = New System.Drawing.Size(ceMarzaPos.Width + sirinaPostavi, 26)

                lblMarza.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblMarza.AppearanceItemCaption.Options.UseFont = True
                lblMarza.Size = New System.Drawing.Size(lblMarza.Size.Width + sirinaTextLabel, 30)
                ' lblMarza, the caption of ceMarzaPos, takes the caption delta of +26 from size 8
                ' or +12 from size 10.
                lblMarza.TextSize = New System.Drawing.Size(lblMarza.TextSize.Width + sirinaTextLabel, 19)

                ceVPC.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPC.Properties.Appearance.Options.UseFont = True
                ' ceVPC is the third shifted editor. From size 8, a width of 100 becomes 122.
                ceVPC.Size = New System.Drawing.Size(ceVPC.Width + sirinaPostavi, 26)

                lblVPC.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPC.AppearanceItemCaption.Options.UseFont = True
                lblVPC.Size = New System.Drawing.Size(lblVPC.Size.Width + sirinaTextLabel, 30)
                ' Example from size 10: an lblVPC TextSize 68 pixels wide becomes 80.
                lblVPC.TextSize = New System.Drawing.Size(lblVPC.TextSize.Width + sirinaTextLabel, 19)

                ceVPCPopust.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceVPCPopust.Properties.Appearance.Options.UseFont = True
                ceVPCPopust.Size = New System.Drawing.Size(ceVPCPopust.Width, 26)

                lblVPCPopust.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblVPCPopust.AppearanceItemCaption.Options.UseFont = True
                lblVPCPopust.Size = New System.Drawing.Size(lblVPCPopust.Size.Width, 30)
                lblVPCPopust.TextSize = New System.Drawing.Size(lblVPCPopust.TextSize.Width, 19)

                txtPopustRacunica.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustRacunica.Properties.Appearance.Options.UseFont = True
                txtPopustRacunica.Size = New System.Drawing.Size(txtPopustRacunica.Width, 26)

                lblPopustRacunica.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustRacunica.AppearanceItemCaption.Options.UseFont = True
                lblPopustRacunica.Size = New System.Drawing.Size(lblPopustRacunica.Size.Width, 30)
                lblPopustRacunica.TextSize = New System.Drawing.Size(lblPopustRacunica.TextSize.Width, 19)

                txtPopustOpis.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtPopustOpis.Properties.Appearance.Options.UseFont = True
                txtPopustOpis.Size = New System.Drawing.Size(txtPopustOpis.Width, 26)

                lblPopustOpis.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustOpis.AppearanceItemCaption.Options.UseFont = True
                lblPopustOpis.Size = New System.Drawing.Size(lblPopustOpis.Size.Width, 30)
                lblPopustOpis.TextSize = New System.Drawing.Size(lblPopustOpis.TextSize.Width, 19)

                cePopustPos.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopustPos.Properties.Appearance.Options.UseFont = True
                ' Price column; the delta here must match the one given to ceMPC, ceMarzaPos,
                ' ceVPC and ceIznosBez.
                cePopustPos.Size = New System.Drawing.Size(cePopustPos.Width + sirinaPostavi, 26)

                lblPopustPos.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustPos.AppearanceItemCaption.Options.UseFont = True
                lblPopustPos.Size = New System.Drawing.Size(lblPopustPos.Size.Width + sirinaTextLabel, 30)
                ' Example from size 8: an lblPopustPos TextSize 64 pixels wide becomes 90 (64 +
                ' 26).
                lblPopustPos.TextSize = New System.Drawing.Size(lblPopustPos.TextSize.Width + sirinaTextLabel, 19)

                cePopust.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                cePopust.Properties.Appearance.Options.UseFont = True
                cePopust.Size = New System.Drawing.Size(cePopust.Width, 26)

                lblPopustIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblPopustIznos.AppearanceItemCaption.Options.UseFont = True
                lblPopustIznos.Size = New System.Drawing.Size(lblPopustIznos.Size.Width, 30)
                lblPopustIznos.TextSize = New System.Drawing.Size(lblPopustIznos.TextSize.Width, 19)

                ceIznosBez.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznosBez.Properties.Appearance.Options.UseFont = True
                ' ceIznosBez is the fifth shifted editor. Together with its caption below, all
                ' five pairs have now moved by the same deltas.
                ceIznosBez.Size = New System.Drawing.Size(ceIznosBez.Width + sirinaPostavi, 26)

                lblIznosBez.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznosBez.AppearanceItemCaption.Options.UseFont = True
                lblIznosBez.Size = New System.Drawing.Size(lblIznosBez.Size.Width + sirinaTextLabel, 30)
                ' This is the last use of the caption delta before the size is recorded.
                lblIznosBez.TextSize = New System.Drawing.Size(lblIznosBez.TextSize.Width + sirinaTextLabel, 19)

                ceIznos.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                ceIznos.Properties.Appearance.Options.UseFont = True
                ' ceIznos keeps its width; only its height of 26 changes.
                ceIznos.Size = New System.Drawing.Size(ceIznos.Width, 26)

                lblIznos.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblIznos.AppearanceItemCaption.Options.UseFont = True
                lblIznos.Size = New System.Drawing.Size(lblIznos.Size.Width, 30)
                lblIznos.TextSize = New System.Drawing.Size(lblIznos.TextSize.Width, 19)

                txtSerBr.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtSerBr.Properties.Appearance.Options.UseFont = True
                txtSerBr.Size = New System.Drawing.Size(txtSerBr.Width, 26)

                lblSerijskiBrojevi.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblSerijskiBrojevi.AppearanceItemCaption.Options.UseFont = True
                lblSerijskiBrojevi.Size = New System.Drawing.Size(lblSerijskiBrojevi.Size.Width, 30)
                lblSerijskiBrojevi.TextSize = New System.Drawing.Size(lblSerijskiBrojevi.TextSize.Width, 19)


                txtGarancija.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtGarancija.Properties.Appearance.Options.UseFont = True
                ' txtGarancija is another plain editor: 26 high, width kept.
                txtGarancija.Size = New System.Drawing.Size(txtGarancija.Width, 26)

                lblGarancija.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblGarancija.AppearanceItemCaption.Options.UseFont = True
                lblGarancija.Size = New System.Drawing.Size(lblGarancija.Size.Width, 30)
                lblGarancija.TextSize = New System.Drawing.Size(lblGarancija.TextSize.Width, 19)

                ' deRokTrajanja is set before txtRokIsporuke here, the reverse of the other cases.
                ' Neither is a price column, so only heights change and the order has no effect.
                deRokTrajanja.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                deRokTrajanja.Properties.Appearance.Options.UseFont = True
                deRokTrajanja.Size = New System.Drawing.Size(deRokTrajanja.Width, 26)

                lblRokTrajanja.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokTrajanja.AppearanceItemCaption.Options.UseFont = True
                lblRokTrajanja.Size = New System.Drawing.Size(lblRokTrajanja.Size.Width, 30)
                ' lblRokTrajanja takes the size 12 caption heights, 30 and 19, with its widths
                ' unchanged.
                lblRokTrajanja.TextSize = New System.Drawing.Size(lblRokTrajanja.TextSize.Width, 19)

                txtRokIsporuke.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                txtRokIsporuke.Properties.Appearance.Options.UseFont = True
                txtRokIsporuke.Size = New System.Drawing.Size(txtRokIsporuke.Width, 26)

                lblRokIsporuke.AppearanceItemCaption.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                lblRokIsporuke.AppearanceItemCaption.Options.UseFont = True
                lblRokIsporuke.Size = New System.Drawing.Size(lblRokIsporuke.Size.Width, 30)
                ' This is the last height change for size 12. lblRokIsporuke keeps its width, as
                ' every caption outside the five shifted ones does.
                lblRokIsporuke.TextSize = New System.Drawing.Size(lblRokIsporuke.TextSize.Width, 19)


                ' Recorded last, after the deltas chosen from the old size were applied to all
                ' five price columns and their captions.
                TrenutnaVelicinaFonta = 12 ' Postavljanje trenutne veličine fonta na Font 12
        End Select


    End Sub

End Class
