' Edits five SMTP values (host, port, user name, password, sender) held in the shared
' FirmaSettings collection, keyed by the FirmaSettingsEnum member names. On load, LoadDefaults
' copies each stored Value1 into its text box. Saving first runs ErrorBuilder and stops if any
' editor is empty. It then updates or creates each entry and calls SnimiPromjeneFirmaSettings with
' mode 0 for that key. Reset calls the same routine with mode 1 for all five keys after a yes/no
' confirmation.
Imports DevExpress.XtraEditors

Public Class SMTPSettingsForm

    Private Sub SMTPSettingsForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LoadDefaults()
        btnCancel.Text = LR(15, 0)
        btnSnimi.Text = LR(508, 0)
        ' Selects the host text that LoadDefaults has just filled, so typing replaces it.
        txtSMTPHost.SelectAll()
    End Sub

    ''' <summary>
    ''' Returns True when an empty editor blocks the save, after warning the user and focusing an
    ''' offending editor. Only direct children of the form are scanned, and types are matched by
    ''' exact runtime type name.
    ''' </summary>
    Private Function ErrorBuilder() As Boolean
        Dim objControl As Control
        Dim sbPoruka As New Text.StringBuilder
        Dim ctrBack As Control = Nothing
        For Each objControl In Me.Controls
            If objControl.GetType.Name = "TextEdit" OrElse objControl.GetType.Name = "DateEdit" OrElse objControl.GetType.Name = "LookUpEdit" Then
                If objControl.Text = "" Then
                    ' The matching label's name is the editor's name with its first three
                    ' characters swapped for "lbl", e.g. txtSMTPHost to lblSMTPHost, so each
                    ' editor name needs at least three characters.
                    Dim ctl() As Control = Me.Controls.Find("lbl" & objControl.Name.Substring(3), False)
                    For Each lbl As Control In ctl
                        lbl = CType(lbl, LabelControl)
                        sbPoruka.AppendLine(" - " & lbl.Text)
                        ' Only the first matching label is used. An empty editor with no such
                        ' label adds no line, so if it is the only empty one, no warning is shown
                        ' and the method returns False.
                        Exit For
                    Next
                    ' Overwritten for each empty editor, so the last one in Controls order gets
                    ' the focus.
                    ctrBack = objControl
                End If
            End If
        Next
        If sbPoruka.Length > 0 Then
            ' A localized header goes before the list of label captions and a localized footer
            ' after it.
            sbPoruka.Insert(0, LR(176, -1) & vbCrLf & vbCrLf)
            WarningMessage(sbPoruka.ToString & vbCrLf & LR(352, -1))
            sbPoruka.Clear()
            ctrBack.Focus()
            Return True
        End If
        Return False
    End Function

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimi.Click
        ' Validation failure leaves FirmaSettings untouched and keeps the form open.
        If ErrorBuilder() Then Exit Sub
        SetHourGlass(True)
        'SMTP Host
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPHost.ToString) Then
            ' Existing entries are flagged with uBazi 1 and new ones with uBazi 0 and an empty
            ' Value2, before SnimiPromjeneFirmaSettings(0, key) runs. The port, user name,
            ' password and sender blocks below repeat this pattern, and the port is stored as raw
            ' text with no numeric check.
            FirmaSettings(FirmaSettingsEnum.SMTPHost.ToString).Value1 = txtSMTPHost.Text
            FirmaSettings(FirmaSettingsEnum.SMTPHost.ToString).uBazi = 1
        Else
            Dim sett As New classFirmaSettings
            With sett
                .Naziv = FirmaSettingsEnum.SMTPHost.ToString
                .Value1 = txtSMTPHost.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(sett, FirmaSettingsEnum.SMTPHost.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SMTPHost.ToString)
        'SMTP Port
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPPort.ToString) Then
            FirmaSettings(FirmaSettingsEnum.SMTPPort.ToString).Value1 = txtSMTPPort.Text
            FirmaSettings(FirmaSettingsEnum.SMTPPort.ToString).uBazi = 1
        Else
            Dim sett As New classFirmaSettings
            With sett
                .Naziv = FirmaSettingsEnum.SMTPPort.ToString
                .Value1 = txtSMTPPort.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(sett, FirmaSettingsEnum.SMTPPort.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SMTPPort.ToString)
        'SMTP UserName
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPUserName.ToString) Then
            FirmaSettings(FirmaSettingsEnum.SMTPUserName.ToString).Value1 = txtSMTPUserName.Text
            FirmaSettings(FirmaSettingsEnum.SMTPUserName.ToString).uBazi = 1
        Else
            Dim sett As New classFirmaSettings
            With sett
                .Naziv = FirmaSettingsEnum.SMTPUserName.ToString
                .Value1 = txtSMTPUserName.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(sett, FirmaSettingsEnum.SMTPUserName.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SMTPUserName.ToString)
        'SMTP Password
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPPassword.ToString) Then
            FirmaSettings(FirmaSettingsEnum.SMTPPassword.ToString).Value1 = txtSMTPPassword.Text
            FirmaSettings(FirmaSettingsEnum.SMTPPassword.ToString).uBazi = 1
        Else
            Dim sett As New classFirmaSettings
            With sett
                .Naziv = FirmaSettingsEnum.SMTPPassword.ToString
                .Value1 = txtSMTPPassword.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(sett, FirmaSettingsEnum.SMTPPassword.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SMTPPassword.ToString)
        'SMTP From
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPFrom.ToString) Then
            FirmaSettings(FirmaSettingsEnum.SMTPFrom.ToString).Value1 = txtSMTPFrom.Text
            FirmaSettings(FirmaSettingsEnum.SMTPFrom.ToString).uBazi = 1
        Else
            Dim sett As New classFirmaSettings
            With sett
                .Naziv = FirmaSettingsEnum.SMTPFrom.ToString
                .Value1 = txtSMTPFrom.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(sett, FirmaSettingsEnum.SMTPFrom.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SMTPFrom.ToString)

        ' The form closes only after all five keys have been passed to SnimiPromjeneFirmaSettings.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A key missing from FirmaSettings leaves its text box as designed. Stored values pass through
    ''' NullToPrazno and Trim, so surrounding whitespace is not shown.
    ''' </summary>
    Private Sub LoadDefaults()
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPHost.ToString) Then
            txtSMTPHost.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.SMTPHost.ToString).Value1).Trim
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPPort.ToString) Then
            txtSMTPPort.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.SMTPPort.ToString).Value1).Trim
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPUserName.ToString) Then
            txtSMTPUserName.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.SMTPUserName.ToString).Value1).Trim
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPPassword.ToString) Then
            txtSMTPPassword.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.SMTPPassword.ToString).Value1).Trim
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.SMTPFrom.ToString) Then
            txtSMTPFrom.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.SMTPFrom.ToString).Value1).Trim
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' The answer is read from the global gYesNo that ShowYesNo sets, not from a return value.
        ShowYesNo("Resetuj postavke na default?", "", LR(21, -1), False)
        If gYesNo = False Then Exit Sub
        ' Mode 1 is passed for every key. The text boxes are not changed here, and the form closes
        ' right after the five calls.
        SnimiPromjeneFirmaSettings(1, FirmaSettingsEnum.SMTPHost.ToString)
        SnimiPromjeneFirmaSettings(1, FirmaSettingsEnum.SMTPPort.ToString)
        SnimiPromjeneFirmaSettings(1, FirmaSettingsEnum.SMTPUserName.ToString)
        SnimiPromjeneFirmaSettings(1, FirmaSettingsEnum.SMTPPassword.ToString)
        SnimiPromjeneFirmaSettings(1, FirmaSettingsEnum.SMTPFrom.ToString)
        Me.Close()
    End Sub

End Class
