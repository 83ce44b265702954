Partial Class DS_Reports
    Partial Class RAD1GDataTable

    End Class

End Class
