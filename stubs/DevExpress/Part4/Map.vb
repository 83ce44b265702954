' Stand-in for the DevExpress namespace DevExpress.Map: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Map

    ''' <summary>A point on a map; GeoPoint is the kind the map control gives.</summary>
    Public MustInherit Class CoordPoint
    End Class

End Namespace
