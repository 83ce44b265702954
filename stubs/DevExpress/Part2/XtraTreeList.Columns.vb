' Stand-in for the DevExpress namespace DevExpress.XtraTreeList.Columns: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraTreeList.Columns

    ''' <summary>
    ''' Nothing in this stub's TreeList reads these options, unlike DevExpress, where they govern
    ''' editing, focusing, sorting and resizing of the column.
    ''' </summary>
    Public Class TreeListOptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class TreeListColumn
        Inherits Component
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property MinWidth As Integer
        Public Property Width As Integer = 50
        Public Property VisibleIndex As Integer = -1
        Public Property Visible As Boolean
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)
        Public Sub AddRange(columns As TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

End Namespace
