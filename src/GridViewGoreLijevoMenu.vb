Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The menu the forms open on a right click on a column header of a GridView ("gore lijevo"):
''' the view's column menu, filled by Init(hitInfo) and shown by Show(point).
''' </summary>
Public Class GridViewGoreLijevoMenu
    Inherits DevExpress.XtraGrid.Menu.GridViewColumnMenu

    Public Sub New(ByVal view As GridView)
        MyBase.New(view)
    End Sub

End Class
