' Declares an empty friend class with no members.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors




Friend Class MyDataContext

End Class
