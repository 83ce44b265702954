' Stand-in for the DevExpress namespace DevExpress.XtraMap: only the types and members that LineWin uses, on Windows Forms.
' There are no map tiles or geocoding here: MapControl draws its vector layers' items as dots on a
' plain Web Mercator plane around CenterPoint, and the tile and geocode providers only keep their settings.
Imports DevExpress.Map

Namespace DevExpress.XtraMap

    Public Enum FieldValueType
        [String]
        [DateTime]
    End Enum

    Public Class GeoPoint
        Inherits CoordPoint

        Public Sub New(latitude As Double, longitude As Double)
            Me.Latitude = latitude
            Me.Longitude = longitude
        End Sub

        Public ReadOnly Property Latitude As Double
        Public ReadOnly Property Longitude As Double
    End Class

#Region "Data"

    Public Interface IMapDataAdapter
    End Interface

    Public Class MapItemAttributeMapping
        Public Property Member As String
        Public Property Name As String
        Public Property ValueType As FieldValueType
    End Class

    Public Class MapItemAttribute
        Friend Sub New(value As Object)
            Me.Value = value
        End Sub

        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>One data item placed on the map, with its mapped attributes.</summary>
    Public Class MapItem
        Friend ReadOnly Location As GeoPoint
        Friend ReadOnly Values As New Dictionary(Of String, Object)

        Friend Sub New(location As GeoPoint)
            Me.Location = location
        End Sub

        Public ReadOnly Property Attributes(name As String) As MapItemAttribute
            Get
                Dim v As Object = Nothing
                Values.TryGetValue(name, v)
                Return New MapItemAttribute(v)
            End Get
        End Property
    End Class

    ''' <summary>Makes map items of a list's objects: coordinates and attributes from the mapped members.</summary>
    Public Class ListSourceDataAdapter
        Implements IMapDataAdapter, IDisposable

        Public Property DataSource As Object
        Public ReadOnly Property Mappings As New CoordinateMappings
        Public ReadOnly Property AttributeMappings As New List(Of MapItemAttributeMapping)

        Public Class CoordinateMappings
            Public Property Latitude As String
            Public Property Longitude As String
        End Class

        Friend Function Items() As List(Of MapItem)
            Dim result As New List(Of MapItem)
            Dim list As IEnumerable = TryCast(If(TypeOf DataSource Is IListSource, DirectCast(DataSource, IListSource).GetList(), DataSource), IEnumerable)
            If list Is Nothing Then Return result
            For Each o As Object In list
                Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(o)
                Dim lat = props.Find(Mappings.Latitude, True), lon = props.Find(Mappings.Longitude, True)
                If lat Is Nothing OrElse lon Is Nothing Then Continue For
                Dim latValue As Double, lonValue As Double
                If Not Double.TryParse(Convert.ToString(lat.GetValue(o), Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, latValue) Then Continue For
                If Not Double.TryParse(Convert.ToString(lon.GetValue(o), Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, lonValue) Then Continue For
                Dim item As New MapItem(New GeoPoint(latValue, lonValue))
                For Each m In AttributeMappings
                    Dim p = props.Find(m.Member, True)
                    If p IsNot Nothing Then item.Values(m.Name) = p.GetValue(o)
                Next
                result.Add(item)
            Next
            Return result
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            DataSource = Nothing
        End Sub
    End Class

    Public Class MapColorizer
    End Class

    Public Class ArgumentItemKeyProvider
    End Class

    Public Class ColorizerKeyItem
        Public Property Key As String
        Public Property Name As String
    End Class

    Public Class KeyColorColorizer
        Inherits MapColorizer

        Public ReadOnly Property Colors As New List(Of Color)
        Public ReadOnly Property Keys As New List(Of ColorizerKeyItem)
        Public Property ItemKeyProvider As ArgumentItemKeyProvider
    End Class

#End Region

#Region "Layers and providers"

    Public MustInherit Class MapLayerBase
        Implements IDisposable

        Public Property Name As String

        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class VectorItemsLayer
        Inherits MapLayerBase

        Public Property Visible As Boolean = True
        Public Property Colorizer As MapColorizer
        Public Property Data As IMapDataAdapter
        Public Property ItemImageIndex As Integer
        Public Property ToolTipPattern As String
        Public Property ZIndex As Integer
        ''' <summary>
        ''' Highlighting and its style are only kept in this stub, whereas DevExpress repaints the
        ''' item under the mouse in the highlighted style.
        ''' </summary>
        Public Property EnableHighlighting As Boolean
        Public ReadOnly Property ItemStyle As New ItemStyleSettings
        Public ReadOnly Property HighlightedItemStyle As New ItemStyleSettings

        Public Class ItemStyleSettings
            Public Property Fill As Color
            Public Property Stroke As Color
        End Class

        Friend Function Items() As List(Of MapItem)
            Dim adapter As ListSourceDataAdapter = TryCast(Data, ListSourceDataAdapter)
            Return If(adapter Is Nothing, New List(Of MapItem), adapter.Items())
        End Function

        ''' <summary>The colorizer's first colour, else the item style's fill, else a default.</summary>
        Friend Function ItemColor() As Color
            Dim keyed As KeyColorColorizer = TryCast(Colorizer, KeyColorColorizer)
            ' Every item of the layer gets this one colour here, whereas the DevExpress
            ' KeyColorColorizer colours each item by its key.
            If keyed IsNot Nothing AndAlso keyed.Colors.Count > 0 Then Return keyed.Colors(0)
            If ItemStyle.Fill.A > 0 Then Return ItemStyle.Fill
            Return Color.RoyalBlue
        End Function

        ''' <summary>ToolTipPattern with each {Name} replaced by the item's attribute.</summary>
        Friend Function ToolTipOf(item As MapItem) As String
            Dim text As String = If(ToolTipPattern, "")
            For Each kv In item.Values
                text = text.Replace("{" & kv.Key & "}", Convert.ToString(kv.Value))
            Next
            Return text
        End Function
    End Class

    Public Class CacheSettings
        Public Property DiskExpireTime As TimeSpan
        Public Property DiskFolder As String
        Public Property DiskLimit As Long
        Public Property MemoryLimit As Long
    End Class

    Public Class BingMapDataProvider
        Public Property BingKey As String
        Public Property TileSource As Object
        Public ReadOnly Property CacheOptions As New CacheSettings
    End Class

    Public Class ImageTilesLayer
        Inherits MapLayerBase

        Public Property DataProvider As BingMapDataProvider
    End Class

    Public Class BingGeocodeDataProvider
        Public Property BingKey As String
        Public Property MaxVisibleResultCount As Integer
    End Class

    Public Class InformationLayer
        Inherits MapLayerBase

        Public Property DataProvider As BingGeocodeDataProvider
    End Class

    Public Class ColorListLegend
        Public Property Layer As VectorItemsLayer
    End Class

#End Region

    ''' <summary>A plain map: grid lines, the vector layers' items as dots with their tooltip text, the legends as a list.</summary>
    Public Class MapControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tip As New ToolTip()
        Private tipItem As MapItem

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.FromArgb(230, 236, 240)
        End Sub

        Public ReadOnly Property Layers As New LayerCollection(Me)
        Public ReadOnly Property Legends As New List(Of ColorListLegend)
        Public Property CenterPoint As CoordPoint = New GeoPoint(0, 0)
        Public Property ZoomLevel As Double = 1
        Public Property ImageList As DevExpress.Utils.ImageCollection
        ''' <summary>
        ''' The tooltip controller is only stored, and this stub shows tips through its own Windows
        ''' Forms ToolTip instead.
        ''' </summary>
        Public Property ToolTipController As DevExpress.Utils.ToolTipController

        Public Class LayerCollection
            Inherits List(Of MapLayerBase)

            Private ReadOnly owner As MapControl

            Friend Sub New(owner As MapControl)
                Me.owner = owner
            End Sub

            Public Shadows Sub Add(layer As MapLayerBase)
                MyBase.Add(layer)
                owner.Invalidate()
            End Sub

            Public Shadows Sub Remove(layer As MapLayerBase)
                MyBase.Remove(layer)
                owner.Invalidate()
            End Sub
        End Class

        Public Function ScreenPointToCoordPoint(point As Point) As CoordPoint
            Dim world As Double = WorldSize()
            Dim c As PointF = Project(Center())
            Dim x As Double = c.X + point.X - Width / 2.0, y As Double = c.Y + point.Y - Height / 2.0
            Dim lon As Double = x / world * 360.0 - 180.0
            Dim n As Double = Math.PI - 2.0 * Math.PI * y / world
            Dim lat As Double = 180.0 / Math.PI * Math.Atan(Math.Sinh(n))
            Return New GeoPoint(lat, lon)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function Center() As GeoPoint
            Return If(TryCast(CenterPoint, GeoPoint), New GeoPoint(0, 0))
        End Function

        Private Function WorldSize() As Double
            Return 256.0 * Math.Pow(2.0, Math.Max(ZoomLevel, 0))
        End Function

        Private Function Project(p As GeoPoint) As PointF
            Dim world As Double = WorldSize()
            Dim lat As Double = Math.Max(-85.0, Math.Min(85.0, p.Latitude)) * Math.PI / 180.0
            Dim x As Double = (p.Longitude + 180.0) / 360.0 * world
            Dim y As Double = (1.0 - Math.Log(Math.Tan(lat) + 1.0 / Math.Cos(lat)) / Math.PI) / 2.0 * world
            Return New PointF(CSng(x), CSng(y))
        End Function

        Private Function ToScreen(p As GeoPoint) As PointF
            Dim c As PointF = Project(Center()), q As PointF = Project(p)
            Return New PointF(q.X - c.X + Width / 2.0F, q.Y - c.Y + Height / 2.0F)
        End Function

        Private Function VisibleLayers() As IEnumerable(Of VectorItemsLayer)
            Return Layers.OfType(Of VectorItemsLayer)().Where(Function(l) l.Visible).OrderBy(Function(l) l.ZIndex)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each layer In VisibleLayers()
                Using b As New SolidBrush(layer.ItemColor())
                    For Each item In layer.Items()
                        Dim p As PointF = ToScreen(item.Location)
                        g.FillEllipse(b, p.X - 5, p.Y - 5, 10, 10)
                        g.DrawEllipse(Pens.Black, p.X - 5, p.Y - 5, 10, 10)
                    Next
                End Using
            Next
            Dim y As Integer = 4
            For Each legend In Legends.Where(Function(l) l.Layer IsNot Nothing AndAlso l.Layer.Visible)
                Dim keyed As KeyColorColorizer = TryCast(legend.Layer.Colorizer, KeyColorColorizer)
                ' This stub draws one swatch per legend, captioned with the first key's name,
                ' whereas a DevExpress ColorListLegend lists every key with its colour.
                Dim caption As String = If(keyed Is Nothing OrElse keyed.Keys.Count = 0, legend.Layer.Name, keyed.Keys(0).Name)
                Using b As New SolidBrush(legend.Layer.ItemColor())
                    g.FillRectangle(b, 4, y + 2, 10, 10)
                End Using
                TextRenderer.DrawText(g, caption, Font, New Point(18, y), ForeColor)
                y += 16
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            For Each layer In VisibleLayers().Reverse()
                For Each item In layer.Items()
                    Dim p As PointF = ToScreen(item.Location)
                    If Math.Abs(p.X - e.X) <= 6 AndAlso Math.Abs(p.Y - e.Y) <= 6 Then
                        If tipItem Is Nothing OrElse tipItem.Location.Latitude <> item.Location.Latitude OrElse tipItem.Location.Longitude <> item.Location.Longitude Then
                            tipItem = item
                            tip.Show(layer.ToolTipOf(item), Me, e.X + 12, e.Y + 12)
                        End If
                        Return
                    End If
                Next
            Next
            If tipItem IsNot Nothing Then
                tipItem = Nothing
                tip.Hide(Me)
            End If
        End Sub
    End Class

End Namespace
