' Loads stored label layout settings for Zebra and A4 printing from the shared FirmaSettings
' collection into the form's editors when it opens, and writes the product type and label type
' back when it closes. Load first fills the font and file lookups and applies the caller's flags,
' isDirektFakture and myDT, and then reads each stored key, so stored values overwrite whatever
' the editors held. Each settings entry carries two values, Value1 and Value2, so paired settings
' such as left and right margins share one key. FormClosing updates or adds entries in the same
' collection and then calls SnimiPromjeneFirmaSettings with mode 0 for each key it touched.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing


Partial Public Class RMLabeleUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Must be set before Load runs: when True, Load selects option 6 in rgLabele and checks
    ''' ceKolicinske, and FormClosing skips saving the label type.
    ''' </summary>
    Friend isDirektFakture As Boolean '-tru ako ispisujemo etikete direktne prodaje koja je breeder bila
    ''' <summary>
    ''' Only whether this is Nothing is checked here; when it is set before Load, ceKolicinske is
    ''' turned on just as it is for isDirektFakture.
    ''' </summary>
    Friend myDT As DataTable '-za import iz packinga - datatable sa cijenama i nazivima

    Friend WithEvents A4_MarginLeft As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents A4_Vertiklano As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Filled from the two values of the A4HW key during Load.
    ''' </summary>
    Friend WithEvents A4_Horizonalno As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSarzaLot As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumProizvodnje As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboZebraFile As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnZebraSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboHTMLFile As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnHTMLSnimi As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Passes iNacin through but always targets the LabeleUpitnaTipProizvoda key; FormClosing calls
    ''' SnimiPromjeneFirmaSettings directly with mode 0 instead of going through here.
    ''' </summary>
    Private Sub SnimiIzmjene(ByVal iNacin As Int16)
        SnimiPromjeneFirmaSettings(iNacin, FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString)
    End Sub
    ''' <summary>
    ''' The lookups are populated before cboZebraFont and A4_FontName receive their stored values
    ''' further down, so those values are assigned against already filled lists.
    ''' </summary>
    Private Sub RMLabeleUpitnaForm_Load(sender As Object, e As EventArgs)
        Resursi()
        PopulateCBOZebraFont()
        PopulateA4Font()
        GetZebraFile()
        PopulateCboZebraFiles()
        GetHTMLFile()
        PopulateCboHTMLFiles()
        ' Direct sale labels force option index 6 and quantity labels regardless of what was used
        ' last time.
        If isDirektFakture = True Then
            rgLabele.SelectedIndex = 6
            ceKolicinske.Checked = True
        End If
        If myDT IsNot Nothing Then
            ceKolicinske.Checked = True
        End If
        ' If the key is absent the text box keeps its designer value; the same holds for every key
        ' checked below.
        If FirmaSettings.Contains(FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString) = True Then
            txtTipProizvoda.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString).Value1)
        End If
        If isDirektFakture = False AndAlso FirmaSettings.Contains(FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString) = True Then

            Try
                ' Convert.ToInt16 throws on non-numeric or out-of-range text, for example "abc" or
                ' "70000"; the empty Catch then leaves rgLabele unchanged, while "3" selects value
                ' 3.
                Dim ivalue As Int16 = Convert.ToInt16(NullToNula(FirmaSettings.Item(FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString).Value1))
                ' A saved label type is not applied for isDirektFakture, so the index 6 chosen
                ' above stays for direct sale labels.
                rgLabele.EditValue = ivalue

            Catch ex As Exception

            End Try
        End If
        ' Every block below follows the same rule: it runs only when the key exists, and any
        ' failure is swallowed, which also skips the later assignments in the same Try, so a bad
        ' Value1 leaves the Value2 editor unset.
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaMarginaLR.ToString) = True Then

            Try
                spinMarginLeft.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaMarginaLR.ToString).Value1)
                spinMarginRight.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaMarginaLR.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaMarginaTB.ToString) = True Then

            Try
                spinMarginTop.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaMarginaTB.ToString).Value1)
                spinMarginBottom.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaMarginaTB.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaWH.ToString) = True Then

            Try
                spinWidth.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaWH.ToString).Value1)
                spinHeight.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaWH.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaSF.ToString) = True Then

            Try
                spinFont.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.ZerbaSF.ToString).Value2)
                ' Value1 holds the font name and Value2 the size; the name falls back to "Tahoma"
                ' through NullToNesto.
                cboZebraFont.EditValue = NullToNesto(FirmaSettings.Item(FirmaSettingsEnum.ZerbaSF.ToString).Value1, "Tahoma")
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaHTML.ToString) = True Then

            Try
                txtZebraHTML.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaHTML.ToString).Value1)
                ' CInt throws on text that is not a number, so spinDuzinaNaziva keeps its old
                ' value in that case while txtZebraHTML, assigned one line earlier, keeps the
                ' loaded template.
                spinDuzinaNaziva.EditValue = CInt(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaHTML.ToString).Value2))
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaHTML2.ToString) = True Then

            Try
                ' Appended rather than assigned, so the Zebra template is stored across two keys
                ' and rebuilt in the order ZerbaHTML then ZerbaHTML2; this block must stay after
                ' the previous one.
                txtZebraHTML.Text &= NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaHTML2.ToString).Value1)
            Catch ex As Exception

            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.ZebraBC.ToString) = True Then

            '-ovo je uslov - ako je 0 izlazi description ako je 1 EAN
            '-ako je 0 ne prikazuje code128 ako je 1 prikazuje
            Try
                ' Only the exact text "0" unchecks the box; any other value, such as "1" or "2",
                ' checks it.
                If NullToPrazno(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZebraBC.ToString).Value1)) = "0" Then
                    chkZebraEAN.Checked = False
                Else
                    chkZebraEAN.Checked = True
                End If
                If NullToPrazno(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZebraBC.ToString).Value2)) = "0" Then
                    chkZerbaCode128.Checked = False
                Else
                    chkZerbaCode128.Checked = True
                End If

            Catch ex As Exception

            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaZPL.ToString) = True Then

            Try
                txtZebraZPL.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaZPL.ToString).Value1)
                ' This value is overwritten by the ZerbaBCLokacija block below whenever that key
                ' also exists, so its Value2 wins.
                txtCode128LokacijaVelicina.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaZPL.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaBCLokacija.ToString) = True Then

            Try
                txtEAN13LokacijaVelicina.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaBCLokacija.ToString).Value1)
                ' Runs after the ZerbaZPL block, so when both keys are present the Code128
                ' location and size come from here.
                txtCode128LokacijaVelicina.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.ZerbaBCLokacija.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4MarginaLR.ToString) = True Then

            Try
                A4_MarginLeft.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4MarginaLR.ToString).Value1)
                A4_MarginRight.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4MarginaLR.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4MarginaTB.ToString) = True Then

            Try
                A4_MarginTop.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4MarginaTB.ToString).Value1)
                A4_MarginBottom.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4MarginaTB.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4WH.ToString) = True Then

            Try
                A4_Width.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4WH.ToString).Value1)
                A4_Height.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4WH.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4SF.ToString) = True Then

            Try
                A4_FontName.EditValue = NullToNesto(FirmaSettings.Item(FirmaSettingsEnum.A4SF.ToString).Value1, "Tahoma")
                A4_FontSize.EditValue = NullToNula(FirmaSettings.Item(FirmaSettingsEnum.A4SF.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4HTML.ToString) = True Then

            Try
                A4_HTML.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4HTML.ToString).Value1)
                ' Same conversion as for spinDuzinaNaziva: non-numeric text throws, the A4
                ' template stays loaded and A4_MaxDuzina keeps its previous value.
                A4_MaxDuzina.EditValue = CInt(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4HTML.ToString).Value2))
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4BC.ToString) = True Then

            '-ovo je uslov - ako je 0 izlazi description ako je 1 EAN
            '-ako je 0 ne prikazuje code128 ako je 1 prikazuje
            Try
                ' Same rule as the Zebra flags: "0" unchecks, anything else checks.
                If NullToPrazno(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4BC.ToString).Value1)) = "0" Then
                    A4_EAN.Checked = False
                Else
                    A4_EAN.Checked = True
                End If
                If NullToPrazno(NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4BC.ToString).Value2)) = "0" Then
                    A4_CODE128.Checked = False
                Else
                    A4_CODE128.Checked = True
                End If

            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4HW.ToString) = True Then

            Try
                ' Value1 feeds A4_Horizonalno and Value2 feeds A4_Vertiklano; both are assigned as
                ' text to the spin editors.
                A4_Horizonalno.EditValue = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4HW.ToString).Value1)
                A4_Vertiklano.EditValue = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4HW.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.A4BCLokacija.ToString) = True Then

            Try
                A4_EANLokacijaVelicina.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4BCLokacija.ToString).Value1)
                A4_CODE128LokacijaVelicina.Text = NullToPrazno(FirmaSettings.Item(FirmaSettingsEnum.A4BCLokacija.ToString).Value2)
            Catch ex As Exception

            End Try
        End If
        ' Production date and lot are not read from settings; every open resets them to today's
        ' date and lot 1.
        Me.deDatumProizvodnje.EditValue = FMDT(Now, DateFormat.ShortDate)
        Me.txtSarzaLot.Text = 1
        ' The first tab page is hidden on every load.
        Me.XtraTabPage1.PageVisible = False

    End Sub

    ''' <summary>
    ''' Only the product type and label type keys are written here; none of the margin, size, font,
    ''' template or barcode keys loaded in Load are saved by this handler.
    ''' </summary>
    Private Sub RMLabeleUpitnaForm_FormClosing(sender As Object, e As FormClosingEventArgs)

        'modconstants-public enum FirmaSettingsEnum-LabeleUpitna
        'modIzvjestaji-Klasa rm-labele
        If FirmaSettings.Contains(FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString) = True Then
            ' An existing entry is updated in place; otherwise a new entry is created and added
            ' under its own name so that Contains finds it on the next Load.
            FirmaSettings.Item(FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString).Value1 = txtTipProizvoda.Text
        Else
            Dim aclass As New classFirmaSettings
            aclass.Naziv = FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString
            aclass.Value1 = txtTipProizvoda.Text
            aclass.Value2 = ""
            ' New entries start with an empty Value2 and uBazi set to 0 before being passed to
            ' SnimiPromjeneFirmaSettings.
            aclass.uBazi = 0
            FirmaSettings.Add(aclass, FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString)
        End If
        ' The product type is saved on every close, whether or not the form was opened for direct
        ' sale.
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.LabeleUpitnaTipProizvoda.ToString)
        '-labele
        If isDirektFakture = False Then
        ' Skipped for direct sale so that the forced option 6 is not stored over the user's usual
        ' label type, which Load would otherwise restore next time.
        If FirmaSettings.Contains(FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString) = True Then
            FirmaSettings.Item(FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString).Value1 = rgLabele.EditValue.ToString
        Else
            Dim aclass As New classFirmaSettings
            aclass.Naziv = FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString
            aclass.Value1 = rgLabele.EditValue.ToString
            aclass.Value2 = ""
            aclass.uBazi = 0
            FirmaSettings.Add(aclass, FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString)
        End If
        ' Saves the label type entry only when it was written just above.
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString)
        End If


    End Sub
End Class
