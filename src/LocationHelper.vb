''' <summary>
''' Distances between two points of the map (the CRM visit and its partner): the great-circle
''' distance on a sphere of the Earth's mean radius, and its text in metres or kilometres.
''' </summary>
Friend Class LocationHelper

    Private Const PoluprecnikZemljeKm As Double = 6371.0

    ''' <summary>The distance between the points in kilometres (haversine formula).</summary>
    Friend Shared Function GetDistance(ByVal Tacka1 As DevExpress.XtraMap.GeoPoint, ByVal Tacka2 As DevExpress.XtraMap.GeoPoint) As Double
        Dim lat1 As Double = UStepene(Tacka1.Latitude), lat2 As Double = UStepene(Tacka2.Latitude)
        Dim dLat As Double = lat2 - lat1
        Dim dLon As Double = UStepene(Tacka2.Longitude - Tacka1.Longitude)
        Dim a As Double = Math.Sin(dLat / 2) ^ 2 + Math.Cos(lat1) * Math.Cos(lat2) * Math.Sin(dLon / 2) ^ 2
        Return PoluprecnikZemljeKm * 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
    End Function

    ''' <summary>A distance in metres as text: "850 m" below a kilometre, else "1,25 km".</summary>
    Friend Shared Function formatDistanceBetween(ByVal Metri As Double) As String
        If Metri < 1000 Then Return FormatNumber(Metri, 0) & " m"
        Return FormatNumber(Metri / 1000, 2) & " km"
    End Function

    Private Shared Function UStepene(ByVal Stepeni As Double) As Double
        Return Stepeni * Math.PI / 180
    End Function

End Class
