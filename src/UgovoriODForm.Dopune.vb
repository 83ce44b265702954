' Members of UgovoriODForm that its other pieces use but none declares.

Partial Public Class UgovoriODForm

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tabs over the grid while a row is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GCC.Location
            GCC.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
        Else
            isLockedWindow = False
            GCC.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            GCC.Focus()
        End If
    End Sub

    ''' <summary>The service contracts of one year, all months (SolreRel UgovoriOD_PopulateGrid, month 0).</summary>
    Private Sub PopulateGrid(ByVal Godina As Integer)
        Dim ds As DataSet = Nothing
        Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(ws)
                                                                    Dim poruka As String = String.Empty
                                                                    ds = ws.UgovoriOD_PopulateGrid(gFirmaGUID, Godina, 0, poruka)
                                                                    Return poruka
                                                                End Function, "UgovoriODForm-PopulateGrid")
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCC.DataSource = ds.Tables(0)
        ButtonsEnabled()
    End Sub

End Class
