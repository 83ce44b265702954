' Deletes the selected rows of the GVSta grid that belong to the focused GVZag row. Before any
' deletion it checks myPRIKAZ, the user's right level, a valid row focus in both grids, the
' header's colX value and online mode, and then asks the user to confirm. Each row is deleted
' through classRMSta and then removed from dtSta. Afterwards the grid is refreshed, focus is moved
' if needed and ButtonsEnabled updates the buttons.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub BrisiStavku()
        ' When myPRIKAZ equals 1, the method does nothing.
        If (myPRIKAZ <> 1) Then
            ' A right level below 4 only shows a warning.
            If trenutnoPravo < 4 Then
                WarningMessage(LR(2181, -1))
            Else
                ' Integer.MinValue is the grid's invalid row handle and -2147483646 is its
                ' auto-filter row handle, so both must be excluded from the focus check.
                If (GVZag.FocusedRowHandle <> Integer.MinValue And GVZag.FocusedRowHandle <> -2147483646) Then
                    If (GVSta.FocusedRowHandle <> Integer.MinValue And GVSta.FocusedRowHandle <> -2147483646) Then
                        ' A nonzero colX on the focused header row blocks deletion.
                        If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
                            WarningMessage(LR(1060, -1))
                        Else
                            If gOnlineOffLine = OnlineOffLine.OffLine Then
                                OpcijaNijeDostupnaUOffLine()
                            Else

                                Dim myRowHandle As Integer = 0
                                Dim ids As String = ""
                                Dim sPoruka As String

                                Dim rowId As Integer = 0
                                Dim itemId As Integer = 0

                                ' Counts the selected rows; with none selected the method exits at
                                ' the Else branch without asking.
                                For Each myRowHandle In GVSta.GetSelectedRows
                                    rowId = rowId + 1
                                Next

                                ' A single row is named by code and name in the prompt, while
                                ' several rows get a generic message.
                                If rowId = 1 Then
                                    sPoruka = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
                                    ShowYesNo(LR(2362, -1), sPoruka, LR(21, -1), False)
                                Else
                                    If rowId > 1 Then
                                        sPoruka = LR(1469, -1)
                                        ShowYesNo(sPoruka, "", LR(21, -1), False)
                                    Else
                                        Exit Sub
                                    End If
                                End If

                                ' ShowYesNo reports the answer through the global gYesNo.
                                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                                ' Builds comma-separated id and parent-id pairs, so rows (5,1) and
                                ' (6,1) give "5,1,6,1".
                                For Each myRowHandle In GVSta.GetSelectedRows
                                    If (ids = "") Then
                                        ids = GVSta.GetRowCellValue(myRowHandle, colRMS_ID).ToString & "," & GVSta.GetRowCellValue(myRowHandle, colRMS_OTACID).ToString
                                    Else
                                        ids = ids & "," & GVSta.GetRowCellValue(myRowHandle, colRMS_ID).ToString & "," & GVSta.GetRowCellValue(myRowHandle, colRMS_OTACID).ToString
                                    End If
                                Next

                                staid = GVSta.GetFocusedRowCellValue(colRMS_ID)
                                otacStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)

                                myFasRowIndex = GVSta.FocusedRowHandle

                                ' Rows are collected first and removed afterwards, because
                                ' removing them inside the loop would shift the handles that
                                ' GetSelectedRows returned.
                                Dim delRows As New List(Of DataRow)
                                For Each myRowHandle In GVSta.GetSelectedRows
                                    itemId = GVSta.GetRowCellValue(myRowHandle, colRMS_ID)
                                    classRMSta.DeletePrijenosnicaStavka(itemId)
                                    delRows.Add(GVSta.GetDataRow(myRowHandle))
                                Next

                                For Each delRow As DataRow In delRows
                                    dtSta.Rows.Remove(delRow)
                                Next

                                GCSta.RefreshDataSource()

                                ' If the last row was focused, for example handle 4 of 5 rows, 4
                                ' rows remain and focus moves to handle 3.
                                If myFasRowIndex > 0 Then
                                    If (myFasRowIndex = dtSta.Rows.Count) Then
                                        GVSta.FocusedRowHandle = myFasRowIndex - 1
                                    End If
                                End If

                                ButtonsEnabled()
                            End If

                        End If
                    End If
                End If

            End If
        End If
    End Sub

End Class
