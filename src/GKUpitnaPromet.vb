' Sets up and launches a turnover report for the source chosen by myPosiljalac: 0 accounts, 1
' customers, 2 suppliers, 3 others. On load, Resursi fills localized captions through LR and
' removes grouping options that do not fit the source, and then both radio groups and the date are
' set to their defaults. Printaj builds a subtitle from the chosen descriptions, creates a
' PrometReport with the matching report name and shows it in a ribbon preview. myPosiljalac must
' be set before the form loads, because the title, the options, the help topic and the report all
' branch on it.
Imports System.ComponentModel

Public Class GKUpitnaPromet
    Private isLoading As Boolean
    ''' <summary>
    ''' Holds the source code as text, and Select Case compares it with the numbers 0 to 3; any
    ''' other value leaves the title unchanged, removes no items and prints the accounts report.
    ''' </summary>
    Friend myPosiljalac As String
    Private Sub GKUpitnaPromet_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' Each source opens its own help topic, and any other value opens none.
        Select Case myPosiljalac
            Case 2
                HelpPoziv(110302)
            Case 0
                HelpPoziv(110502)
            Case 1
                HelpPoziv(110202)
            Case 3
                HelpPoziv(110402)
        End Select
        ' Cancelling stops the form from entering its default help mode after the topic is opened.
        e.Cancel = True
    End Sub

    Private Sub GKUpitnaPromet_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Resursi()
        ' Printaj uses EditValue both as an item index and as the report argument, so each item's
        ' value must match its position.
        RadioGroup1.EditValue = CShort(0)
        RadioGroup2.EditValue = CShort(0)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub Resursi()
        GroupControl1.Text = String.Empty
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        chkPoNazivuSort.Text = "(A - Z) " & LR(2475, -1)
        RadioGroup1.Properties.Items(0).Description = LR(253, -1) & " (A-Z)"
        RadioGroup1.Properties.Items(1).Description = LR(253, -1) & " (" & LR(485, -1) & ")"
        RadioGroup1.Properties.Items(2).Description = LR(253, -1) & " (" & LR(604, -1) & ")"
        RadioGroup1.Properties.Items(3).Description = LR(2299, -1) & " (A-Z)"
        RadioGroup1.Properties.Items(4).Description = LR(2299, -1) & " (" & LR(485, -1) & ")"
        RadioGroup1.Properties.Items(5).Description = LR(2299, -1) & " (" & LR(604, -1) & ")"
        RadioGroup1.Properties.Items(6).Description = LR(1296, -1) & " (PDV)"
        RadioGroup1.Properties.Items(7).Description = LR(1296, -1) & " (Ne PDV)"

        RadioGroup2.Properties.Items(0).Description = LR(471, -1)
        RadioGroup2.Properties.Items(1).Description = LR(2749, -1)
        RadioGroup2.Properties.Items(2).Description = LR(104, -1)
        Select Case myPosiljalac
            Case 0
                Text = LR(66, -1)
                ' Items are removed from the highest index down so the remaining indexes do not
                ' shift; for the accounts source only item 0 is left, and name sorting is hidden
                ' and cleared.
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(7))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(6))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(5))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(4))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(3))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(2))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(1))
                chkPoNazivuSort.Visible = False
                chkPoNazivuSort.Checked = False
            Case 1
                Text = LR(515, -1)
            Case 2
                Text = LR(516, -1)
                ' Suppliers and others lose the two PDV items 6 and 7, which keeps options 0 to 5.
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(7))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(6))
            Case 3
                Text = LR(517, -1)
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(7))
                RadioGroup1.Properties.Items.Remove(RadioGroup1.Properties.Items(6))
        End Select
    End Sub

    Private Sub Printaj()
        ' A cleared date is refilled with today, so the report always gets a date.
        If deDodatuma.Text = "" Then deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        ' The subtitle reads like "<grouping> - <period>", and a date is added only when period
        ' option 2 is chosen.
        Dim mySubTitle As String = RadioGroup1.Properties.Items(RadioGroup1.EditValue).Description
        mySubTitle = mySubTitle & " - " & RadioGroup2.Properties.Items(RadioGroup2.EditValue).Description

        If RadioGroup2.EditValue = CShort(2) Then
            mySubTitle = mySubTitle & " " & deDodatuma.Text
        End If

        Dim report As DevExpress.XtraReports.UI.XtraReport = Nothing
        Select Case myPosiljalac
            Case 0
                report = New PrometReport("PrometKonta", RadioGroup1.EditValue, RadioGroup2.EditValue, mySubTitle, deDodatuma.EditValue)
            Case 1
                ' When name sorting is checked, groupings 0 and 3 are shifted by 16 (0 becomes 16,
                ' 3 becomes 19), and other groupings pass through unchanged; the same mapping
                ' repeats for suppliers and others.
                Dim myGrupa As Integer = RadioGroup1.EditValue
                If chkPoNazivuSort.Checked Then
                    If myGrupa = 0 Then
                        myGrupa = myGrupa + 16
                    ElseIf myGrupa = 3 Then
                        myGrupa = myGrupa + 16
                    End If
                End If
                report = New PrometReport("PrometKupci", myGrupa, RadioGroup2.EditValue, mySubTitle, deDodatuma.EditValue)
            Case 2
                Dim myGrupa As Integer = RadioGroup1.EditValue
                If chkPoNazivuSort.Checked Then
                    If myGrupa = 0 Then
                        myGrupa = myGrupa + 16
                    ElseIf myGrupa = 3 Then
                        myGrupa = myGrupa + 16
                    End If
                End If
                report = New PrometReport("PrometDobavljaci", myGrupa, RadioGroup2.EditValue, mySubTitle, deDodatuma.EditValue)
            Case 3
                Dim myGrupa As Integer = RadioGroup1.EditValue
                If chkPoNazivuSort.Checked Then
                    If myGrupa = 0 Then
                        myGrupa = myGrupa + 16
                    ElseIf myGrupa = 3 Then
                        myGrupa = myGrupa + 16
                    End If
                End If
                report = New PrometReport("PrometOstali", myGrupa, RadioGroup2.EditValue, mySubTitle, deDodatuma.EditValue)
            Case Else
                ' Unknown sources fall back to the accounts report.
                report = New PrometReport("PrometKonta", RadioGroup1.EditValue, RadioGroup2.EditValue, mySubTitle, deDodatuma.EditValue)
        End Select

        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report, False)
        printTool.ShowRibbonPreview()
        ' Brings the preview window in front of this form.
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub ceKompletanPromet_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Enter (character code 13) is turned into a Tab so focus moves to the next control, and
        ' marking it handled keeps the Enter from being processed further.
        If CShort(Asc(e.KeyChar)) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        ' The date editor is shown only for period option 2, and its text is selected so typing
        ' replaces it; for any other option it is hidden and focus moves to the print button.
        If RadioGroup2.EditValue = CShort(2) Then
            deDodatuma.Visible = True
            deDodatuma.Focus()
            deDodatuma.SelectAll()
        Else
            deDodatuma.Visible = False
            btnPrintaj.Focus()
        End If
    End Sub
End Class
