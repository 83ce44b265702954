' Stand-in for the DevExpress namespace DevExpress.XtraMap: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraMap

    Public Class ArgumentItemKeyProvider
    End Class

    Public Class BingGeocodeDataProvider
    End Class

    Public Class BingMapDataProvider
    End Class

    Public Class ColorListLegend
    End Class

    Public Class ColorizerKeyItem
    End Class

    Public Enum FieldValueType
        [String]
        [DateTime]
    End Enum

    Public Class GeoPoint
    End Class

    Public Class IMapDataAdapter
    End Class

    Public Class ImageTilesLayer
    End Class

    Public Class InformationLayer
    End Class

    Public Class KeyColorColorizer
    End Class

    Public Class ListSourceDataAdapter
    End Class

    Public Class MapColorizer
    End Class

    Public Class MapControl
    End Class

    Public Class MapItem
    End Class

    Public Class MapItemAttributeMapping
    End Class

    Public Class VectorItemsLayer
    End Class

End Namespace
