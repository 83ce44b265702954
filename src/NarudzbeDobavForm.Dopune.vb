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

    ''' <summary>Shows the item's bar codes (ART_BARKOD, ART_BARKODOPIS) from the bar-code cache in GCBar.</summary>
    Private Sub PrikaziBarkodoveArtikla(ByVal Sifra As String)
        GCBar.DataSource = Nothing
        If classArtikal.cacheArtikalBarkodovi Is Nothing OrElse classArtikal.cacheArtikalBarkodovi.Rows.Count = 0 Then Exit Sub
        Dim redovi = From bar In classArtikal.cacheArtikalBarkodovi
                     Where CStr(bar("ART_SIFRA")) = CStr(Sifra)
                     Select bar
        If redovi.Any() Then
            GCBar.DataSource = redovi.CopyToDataTable()
        End If
    End Sub

End Class
