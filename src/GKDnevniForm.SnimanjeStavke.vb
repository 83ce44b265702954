' Saves a general-ledger journal row and keeps the grids and the balance panel in step with the
' data. When online, a save object writes the row. When offline, the row is written into an
' in-memory cached table, which is then synced to XML, and the grid is refocused on that row. The
' file also checks a tree row's order date against a given date, switches the tree between two
' display modes, and totals the grid into the balance panel.
Imports DevExpress.XtraEditors

Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>
    ''' Returns the save object's result when online, but forces it to 0 if that call reports any
    ''' message in s. The offline branch always returns 0.
    ''' </summary>
    Friend Function SnimiStavkuSync(ByVal isNew As Boolean, _
                                    ByVal drow As DataRow) As Integer
        Dim result As Integer = 0

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim rowIndeksa As Integer = GView.LocateByValue(0, colGKM_ID, drow("GKM_ID"))
            Dim classSnimiSync As classSnimiGKDnevni

            classSnimiSync = New classSnimiGKDnevni(isNew, Drow_DS(drow, False))
            Dim s As String = String.Empty

            result = classSnimiSync.SnimiStakvuSync(s)

            If String.IsNullOrEmpty(s) = False Then
                result = 0
            End If
        Else
            Dim myRow As DataRow

            ' New rows are imported into the cache. Existing rows are found through the cache's
            ' primary key on GKM_ID, so drow must contain every cache column.
            If isNew = True Then
                classGKDnevni.cachoGKMaster.ImportRow(drow)
            Else
                myRow = classGKDnevni.cachoGKMaster.Rows.Find(drow("GKM_ID"))

                For i = 0 To (myRow.Table.Columns.Count - 1)
                    myRow(myRow.Table.Columns(i).ColumnName) = drow(myRow.Table.Columns(i).ColumnName)
                Next i
            End If

            ' The grid is located only after the XML sync, so the focus lands on the row as it now
            ' stands.
            XML_Sync("tblGKMaster")
            Dim rowIndeksa As Integer = GView.LocateByValue(0, colGKM_ID, drow("GKM_ID"))

            GView.UnselectRow(GView.FocusedRowHandle)
            GView.SelectRow(rowIndeksa)
            GView.FocusedRowHandle = rowIndeksa
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns True only when the row is found and its order date differs. A row that is not found
    ''' returns False.
    ''' </summary>
    Friend Function ProvjeraDatumaNalogaIzSingle(ByVal zaLokalniID As String, _
                                                    ByVal prosljedjeniDatum As Date) As Boolean

        Dim result As Boolean = False
        Dim rowIndeksa As Integer = GViewTree.LocateByValue(0, collLokalniID, zaLokalniID)

        ' LocateByValue gives Integer.MinValue when no row matches.
        If rowIndeksa <> Integer.MinValue Then
            If CDate(GViewTree.GetRowCellValue(rowIndeksa, collGKM_DATNALOG)) = prosljedjeniDatum Then
                ' sve uredu
            Else
                result = True
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' "Dnevnik" selects mode 0 with default colours, and any other year selects mode 1 in
    ''' LemonChiffon.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGodina.EditValueChanged

        If isLoading = True Then
            Exit Sub
        End If

        If cboGodina.EditValue = "Dnevnik" Then
            GViewTree.Appearance.Empty.BackColor = DefColor
            GViewTree.Appearance.Row.BackColor = DefColor

            pnlSaldo.Appearance.BackColor = DefColor

            myPRIKAZ = 0
        Else
            GViewTree.Appearance.Empty.BackColor = Color.LemonChiffon
            GViewTree.Appearance.Row.BackColor = Color.LemonChiffon

            pnlSaldo.Appearance.BackColor = Color.LemonChiffon

            myPRIKAZ = 1
        End If

        ' isLoading stays True during repopulation, so change events raised meanwhile exit early.
        isLoading = True
        PopulateTLV()
        PopulateGrid()
        isLoading = False

        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Adds debit, credit and balance over handles 0 to RowCount-1. For example, debits of 100 and
    ''' 50.5 show as 150.50.
    ''' </summary>
    Private Sub PreracunPanelaSaldo()
        If GView.RowCount = 0 Then
            lbnDuguje.Text = FormatNumber(0D, 2)
            lbnPotrazuje.Text = FormatNumber(0D, 2)
            lbnSaldo.Text = FormatNumber(0D, 2)

            Exit Sub
        End If

        Dim konSaldo As Decimal = 0.0
        Dim Duguje As Decimal = 0.0
        Dim potrazuje As Decimal = 0.0

        For i = 0 To GView.RowCount - 1
            Duguje += GView.GetRowCellValue(i, colGKM_DUGUJE)
            potrazuje += GView.GetRowCellValue(i, colGKM_POTRAZUJE)
            konSaldo += GView.GetRowCellValue(i, colGKM_SALDO)
        Next

        lbnDuguje.Text = FormatNumber(Duguje, 2)
        lbnPotrazuje.Text = FormatNumber(potrazuje, 2)
        lbnSaldo.Text = FormatNumber(konSaldo, 2)
    End Sub
End Class
