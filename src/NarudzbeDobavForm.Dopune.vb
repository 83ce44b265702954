' Members of NarudzbeDobavForm that its other pieces use but none declares.

Partial Public Class NarudzbeDobavForm

    ''' <summary>
    ''' True moves the line grid into the line panel, so the lines stay visible while one is
    ''' edited; False moves it back under the headers. The focused line stays focused.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim aktivniRed As Integer = GVSta.FocusedRowHandle
        If aktivniRed < 0 Then
            aktivniRed = 0
        End If

        If Ulaz = True Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
        End If
        GCSta.Anchor = AnchorStyles.None
        GCSta.Dock = DockStyle.Fill
        GVSta.SelectRow(aktivniRed)
        GVSta.FocusedRowHandle = aktivniRed
    End Sub

End Class
