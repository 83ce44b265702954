' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Menu: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Menu

    ' The menu of a grid view.
    Public Class GridViewMenu
        Inherits BaseEditorContainerMenu(Of GridStringId)

        Public Sub New(view As GridView)
            Me.View = view
        End Sub

        Public ReadOnly Property View As GridView
    End Class

    ' The menu of a column header: Init(hitInfo) fills it for the column under the click
    ' (sorting, grouping, hiding, the column chooser), Show opens it.
    Public Class GridViewColumnMenu
        Inherits GridViewMenu

        Public Sub New(view As GridView)
            MyBase.New(view)
        End Sub

        ''' <summary>
        ''' This stub builds only sort, group, hide and column-chooser items, with fixed English
        ''' captions. The DevExpress column menu has more items, such as best fit and the filter
        ''' editor, and takes its captions from the localizer.
        ''' </summary>
        Public Overrides Sub Init(info As Object)
            Items.Clear()
            Dim hi = TryCast(info, GridHitInfo)
            Dim col As GridColumn = If(hi Is Nothing, Nothing, hi.Column)
            If col IsNot Nothing Then
                If col.OptionsColumn.AllowSort <> DevExpress.Utils.DefaultBoolean.False Then
                    Items.Add(New DXMenuItem("Sort Ascending", Sub(s, e) SortBy(col, DevExpress.Data.ColumnSortOrder.Ascending)))
                    Items.Add(New DXMenuItem("Sort Descending", Sub(s, e) SortBy(col, DevExpress.Data.ColumnSortOrder.Descending)))
                    Items.Add(New DXMenuItem("Clear Sorting", Sub(s, e) View.ClearSorting()))
                End If
                If col.OptionsColumn.AllowGroup <> DevExpress.Utils.DefaultBoolean.False Then
                    Dim grupa As DXMenuItem
                    If col.GroupIndex >= 0 Then
                        grupa = New DXMenuItem("Ungroup", Sub(s, e) col.GroupIndex = -1)
                    Else
                        grupa = New DXMenuItem("Group By This Column", Sub(s, e) col.GroupIndex = View.Columns.Cast(Of GridColumn)().Count(Function(c) c.GroupIndex >= 0))
                    End If
                    grupa.BeginGroup = True
                    Items.Add(grupa)
                End If
                If col.OptionsColumn.AllowShowHide Then
                    Items.Add(New DXMenuItem("Hide This Column", Sub(s, e) col.Visible = False) With {.BeginGroup = True})
                End If
            End If
            Items.Add(New DXMenuItem("Column Chooser", Sub(s, e) View.ColumnsCustomization(Cursor.Position)) With {.BeginGroup = col IsNot Nothing})
        End Sub

        Private Sub SortBy(col As GridColumn, order As DevExpress.Data.ColumnSortOrder)
            View.ClearSorting()
            col.SortOrder = order
        End Sub
    End Class

End Namespace
