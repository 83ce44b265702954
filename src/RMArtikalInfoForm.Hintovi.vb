' Supplies hover hints for two grids on the article info form. Each ToolTipController handler
' reacts only when the pointer is over its own grid, hit-tests the grid view under the mouse and
' builds a ToolTipControlInfo for a data cell or for a row indicator. Cell text comes from a
' per-grid helper. The helper for GControl swaps a warehouse number for its name, and the helper
' for GCNabavka swaps a partner code for its name. Every other column keeps its normal display
' text.
Partial Public Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Delegati za threads
    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)

#Region "grid tooltips"

    ''' <summary>
    ''' Starts from the grid's display text and replaces it only for the SKLADISTE column. A numeric
    ''' cell value is converted to a Short warehouse number and that warehouse's NazivSkladista
    ''' becomes the hint. A non-numeric or empty value gives a blank hint.
    ''' </summary>
    Private Function GetCellHintText(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, _
                                     ByVal rowHandle As Integer, _
                                     ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As String
        Dim vrddt As String = view.GetRowCellDisplayText(rowHandle, column)
        If column.FieldName = "SKLADISTE" Then
            If IsNumeric(CStr(view.GetRowCellValue(rowHandle, colSKLADISTE))) Then
                Dim skl As New classSklad(CShort(view.GetRowCellValue(rowHandle, colSKLADISTE)))
                vrddt = skl.NazivSkladista
                ' The lookup object is disposed as soon as its name has been read, because a new
                ' one is built on every hover over this column.
                skl.Dispose()
            Else
                vrddt = ""
            End If
        End If
        Return vrddt
    End Function

    ''' <summary>
    ''' Runs whenever the controller asks what is under the mouse. It does something only when the
    ''' pointer is on GControl and leaves e.Info untouched for other controls.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) _
                                                       Handles ToolTipController1.GetActiveObjectInfo
        If e.SelectedControl Is GControl Then
            Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing
            ' The Finally block assigns info even when the method returns early because no grid
            ' view sits at the mouse position. In that case the controller gets Nothing and shows
            ' no hint.
            Try

                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(GControl.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
                If view Is Nothing Then Return
                Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
                    If hi.InRowCell Then
                        ' The CellToolTipInfo is keyed by row handle and column, so the controller
                        ' treats a move to another cell as a new hint.
                        info = New DevExpress.Utils.ToolTipControlInfo( _
                                New DevExpress.XtraGrid.Views.Base.CellToolTipInfo(hi.RowHandle, hi.Column, "cell"), _
                                GetCellHintText(view, hi.RowHandle, hi.Column))
                    ElseIf hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator Then
                        ' The object key joins the hit-test name with the row handle, so handle 5
                        ' gives RowIndicator5. This gives each row header its own hint identity,
                        ' and the text shows the raw handle.
                        info = New DevExpress.Utils.ToolTipControlInfo( _
                                (DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator).ToString() & hi.RowHandle.ToString(), _
                                "Row Handle: " & hi.RowHandle.ToString())
                    End If
            Finally
                e.Info = info
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow as the GControl handler, but for GCNabavka, with GetCellHintText2
    ''' supplying the cell text.
    ''' </summary>
    Private Sub ToolTipController2_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) _
                Handles ToolTipController2.GetActiveObjectInfo
        If e.SelectedControl Is GCNabavka Then
            Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing
            Try

                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(GCNabavka.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
                If view Is Nothing Then Return
                Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
                If hi.InRowCell Then
                    info = New DevExpress.Utils.ToolTipControlInfo( _
                            New DevExpress.XtraGrid.Views.Base.CellToolTipInfo(hi.RowHandle, hi.Column, "cell"), _
                            GetCellHintText2(view, hi.RowHandle, hi.Column))
                ElseIf hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator Then
                    info = New DevExpress.Utils.ToolTipControlInfo( _
                            (DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator).ToString() & hi.RowHandle.ToString(), _
                            "Row Handle: " & hi.RowHandle.ToString())
                End If
            Finally
                e.Info = info
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Hint text for the supply grid. For RMZ_PARTNER it is the Naziv of the partner found by the
    ''' cell's code, blank for an empty cell. Other columns keep their display text.
    ''' </summary>
    Private Function GetCellHintText2(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, _
                                     ByVal rowHandle As Integer, _
                                     ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As String
        Dim vrddt As String = view.GetRowCellDisplayText(rowHandle, column)
        If column.FieldName = "RMZ_PARTNER" Then
            Dim partnerCode As String = NullToPrazno(view.GetRowCellValue(rowHandle, colRMZ_PARTNER))
            Dim partner As New classPartneri(partnerCode)
            vrddt = partner.Naziv
            ' Disposed right after Naziv is read, because a new partner object is created for each
            ' hover over this column.
            partner.Dispose()
        End If
        Return vrddt
    End Function


#End Region

End Class
