''' <summary>
''' Lists either norm templates or transfer documents, chosen by MyPosiljalac, and creates entries
''' from the selected grid row. On load it sets the captions and fills the grid through the matching
''' classServisiVozila call. Create then passes the focused row, MyZagID, MyVS and the delete
''' checkbox to the matching create call. Callers must set these fields before the form loads,
''' because Load reads them.
''' </summary>
Public Class SVNaloziIzNormi
    Inherits DevExpress.XtraEditors.XtraForm

    Friend MyCallBack As RefreshDelegat = Nothing
    Friend MyZagID As Integer = 0
    Friend MyVS As Short = 0
    ''' <summary>
    ''' Only "Norme" and "Prijenosnice" are handled. Any other value leaves the captions unset and
    ''' the grid empty.
    ''' </summary>
    Friend MyPosiljalac As String = "Norme"

    Private Sub SVNaloziIzNormi_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Resursi()
        PopulateGRID()
    End Sub

    Private Sub SVNaloziIzNormi_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2307)
        ' Cancelling stops the form's default help-cursor mode once the help topic is shown.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Select Case MyPosiljalac
            Case "Norme"
                Me.Text = LR(1365)
                colID.Caption = ""
                colTEM_NAZIV.Caption = LR(1365)
            Case "Prijenosnice"
                Me.Text = LR(1307)
                colID.Caption = ""
                colTEM_NAZIV.Caption = LR(81)
        End Select

        btnIzlaz.Text = LR(56)
        btnKreiraj.Text = LR(508)
        chkObrisi.Text = LR(159) + " " + LR(1447)
    End Sub
    Private Sub PopulateGRID()
        Dim DS As DataSet = Nothing

        Select Case MyPosiljalac
            Case "Norme"
                DS = classServisiVozila.Nalozi_IzNormativa_PopulateGRID()
            Case "Prijenosnice"
                DS = classServisiVozila.Nalozi_IzPrijenosnica_PopulateGRID(MyVS)
        End Select

        ' A missing DataSet and a DataSet with no tables both clear the grid.
        If Not (DS Is Nothing) Then
            If DS.Tables.Count > 0 Then
                GControl.DataSource = DS.Tables(0)
            Else
                GControl.DataSource = Nothing
            End If
        Else
            GControl.DataSource = Nothing
        End If
        If Not (DS Is Nothing) Then DS.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreiraj.Click
        Kreiraj()
    End Sub

    Private Sub Kreiraj()
        Dim Auto_GID As String = ""
        ' The name cell decides whether anything happens: an empty or null value means no row is
        ' focused, so nothing is created.
        Auto_GID = NullToPrazno(GView.GetFocusedRowCellValue(colTEM_NAZIV))
        Dim PrijenID As Integer = 0
        ' The ID text is converted implicitly to Integer, and PrijenID stays 0 when the cell is
        ' empty.
        If (MyPosiljalac = "Prijenosnice") AndAlso NullToPrazno(GView.GetFocusedRowCellValue(colID)) <> "" Then PrijenID = NullToPrazno(GView.GetFocusedRowCellValue(colID))

        If Auto_GID <> "" Then
            Select Case MyPosiljalac
                Case "Norme"
                    classServisiVozila.Nalozi_IzNormativa_Kreiraj(Auto_GID, MyZagID, MyVS, chkObrisi.Checked)
                Case "Prijenosnice"
                    classServisiVozila.Nalozi_IzPrijenosnica_Kreiraj(PrijenID, MyZagID, MyVS, chkObrisi.Checked)
            End Select
            ' The refresh runs and the form closes only when a callback was supplied. Otherwise
            ' the form stays open after creating.
            If Not (MyCallBack Is Nothing) Then
                MyCallBack.Invoke()
                Me.Close()
            End If
        End If
    End Sub
End Class
