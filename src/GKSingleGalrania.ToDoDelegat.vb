' Extends the form class with a nested delegate type for any Sub that takes no arguments and
' returns nothing.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports LineWin.classGKSingle
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports LineWin.classAnalitika

Partial Public Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Varijable"
    ''' <summary>
    ''' Calling an instance runs its Sub on the calling thread, while passing it to Control.Invoke
    ''' runs it on the form's UI thread.
    ''' </summary>
    Delegate Sub ToDoDelegat()
#End Region

End Class
